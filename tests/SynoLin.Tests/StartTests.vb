''' <summary>
''' Checks Form1's starting layout: six tab pages, three top menus and six lamp rows.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Form1OpensWithItsTabsMenusAndLampRows()
        Using form As New Form1
            form.Show()
            ' The titles are compared in order, so a tab or menu moved to another place also
            ' fails.
            Assert.Equal({"Numeri-1", "Numeri-2", "Colori", "Alfabeto", "Circuito OR", "Circuito AND"}, form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
            Assert.Equal({"&Partita", "&Portfolio", "&Info"}, form.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text))
            For Each ball As CtlBall In {form.CtlBall1, form.CtlBall2, form.CtlBall3, form.RedBall, form.GreenBall, form.BlueBall}
                ' Eight spots, each holding a lamp's unlit and lit picture.
                Dim pictures = ball.Controls.OfType(Of PictureBox)()
                Assert.Equal(16, pictures.Count())
                ' Distinct on Location counts the positions, not the pictures.
                Assert.Equal(8, pictures.Select(Function(p) p.Location).Distinct().Count())
            Next
        End Using
    End Sub
End Class
