''' <summary>
''' Drives Form1 tab by tab: the registration, the two number games, the colour mixer, the letter
''' writer, the OR and AND circuits, and the menu items that reset the game and open the diploma and
''' albo. Lamps and switches are clicked through Clicca and read back through Accese and Acceso.
''' Player data is checked in the shared Nome, Cognome and Maschio.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub RegistrationStoresThePlayerAndUncoversNumeri1()
        Using form As New Form1
            form.Show()
            form.TextBox3.Text = "Mario"
            form.TextBox2.Text = "Rossi"
            ' With RadioButton4 checked, Maschio must become True and the chosen "10" must appear
            ' in Label7. The registration panel Panel5 then hides.
            form.RadioButton4.Checked = True
            form.ComboBox1.SelectedItem = "10"
            form.Button4.PerformClick()
            Assert.Equal("Mario", Nome)
            Assert.Equal("Rossi", Cognome)
            Assert.True(Maschio)
            Assert.Equal("10", form.Label7.Text)
            Assert.False(form.Panel5.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RegistrationWithNoNameKeepsTheNameBefore()
        ' Nome is set before the form exists. An empty TextBox3 must leave Nome as it was, while
        ' the surname still updates.
        Nome = "Anonimo"
        Using form As New Form1
            form.Show()
            form.TextBox2.Text = "Bianchi"
            form.RadioButton3.Checked = True
            form.Button4.PerformClick()
            Assert.Equal("Anonimo", Nome)
            Assert.Equal("Bianchi", Cognome)
            Assert.False(Maschio)
        End Using
    End Sub

    <Fact>
    Public Sub Numeri1ShowsTheValueOfTheLitLamps()
        Using form As New Form1
            form.Show()
            Clicca(form.CtlBall1.Spento0)
            Clicca(form.CtlBall1.Spento6)
            form.Button5.PerformClick()
            ' Lamps 0 and 6 are worth 1 + 64 = 65.
            Assert.Equal("65", form.NumDisp.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Numeri2ShowsTheNumberOnTheLamps()
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedIndex = 1
            form.TextBox1.Text = "13"
            form.Button3.PerformClick()
            ' 13 = 8 + 4 + 1, so lamps 3, 2 and 0 light.
            Assert.Equal({0, 2, 3}, Accese(form.CtlBall2))
        End Using
    End Sub

    <Fact>
    Public Sub Numeri2LightsNothingForTextOrANumberPastAShort()
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedIndex = 1
            ' Each text is tried after 255 has lit every lamp, so an empty row shows that the bad
            ' input cleared it. "70000" is past a Short's limit of 32767.
            For Each testo As String In {"tre", "70000"}
                form.TextBox1.Text = "255"
                form.Button3.PerformClick()
                form.TextBox1.Text = testo
                form.Button3.PerformClick()
                Assert.Empty(Accese(form.CtlBall2))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ColoriPaintsTheColourOfTheThreeRows()
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedIndex = 2
            Clicca(form.RedBall.Spento7)
            Clicca(form.RedBall.Spento6)
            Clicca(form.GreenBall.Spento0)
            Clicca(form.BlueBall.Spento1)
            form.AccendiRosso.Checked = True
            form.AccendiVerde.Checked = True
            form.AccendiBlu.Checked = True
            form.Button6.PerformClick()
            ' Red lamps 7 and 6 give 128 + 64 = 192, green lamp 0 gives 1, and blue lamp 1 gives
            ' 2.
            Assert.Equal({"192", "1", "2"}, {form.redLbl.Text, form.greenLbl.Text, form.blueLbl.Text})
            Assert.Equal(Color.FromArgb(192, 1, 2).ToArgb(), form.Pictavolozza.BackColor.ToArgb())

            ' Switching green off must drop it to 0 in the painted colour, even though its lamp
            ' stays lit.
            form.SpegniVerde.Checked = True
            form.Button6.PerformClick()
            Assert.Equal(Color.FromArgb(192, 0, 2).ToArgb(), form.Pictavolozza.BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub AlfabetoWritesTheLettersOfTheLamps()
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedIndex = 3
            Dim righe As String() = form.Prontuario.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            ' The guide lists the 26 lowercase letters with their codes, from 97 to 122.
            Assert.Equal(26, righe.Length)
            Assert.Equal({"a = 97", "z = 122"}, {righe.First(), righe.Last()})

            Clicca(form.CtlBall3.Spento6)
            Clicca(form.CtlBall3.Spento5)
            Clicca(form.CtlBall3.Spento3)
            ' Lamps 6, 5 and 3 give 64 + 32 + 8 = 104, the code of "h".
            form.Button8.PerformClick()
            Assert.Equal("h", form.CharAsci.Text)
            Assert.True(form.Display.Visible)
            ' Adding lamp 0 makes 105, which is "i", and it is appended to the display. Button9
            ' then removes the last letter and Button10 clears them all. Button9 on empty text
            ' leaves it empty.
            Clicca(form.CtlBall3.Spento0)
            form.Button8.PerformClick()
            Assert.Equal("hi", form.Display.Text)
            form.Button9.PerformClick()
            Assert.Equal("h", form.Display.Text)
            form.Button10.PerformClick()
            Assert.Equal("", form.Display.Text)
            form.Button9.PerformClick()
            Assert.Equal("", form.Display.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OrLampIsLitWhileEitherSwitchIsOn()
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedIndex = 4
            Assert.False(Acceso(form.PictureBox4, form.PictureBox3))
            ' Clicking switch 1's unlit picture turns it on, and clicking its lit picture turns it
            ' off. The OR lamp follows either switch.
            Clicca(form.Spento1)
            Assert.True(Acceso(form.Acceso1, form.Spento1))
            Assert.True(Acceso(form.PictureBox4, form.PictureBox3))
            Clicca(form.Acceso1)
            Assert.False(Acceso(form.PictureBox4, form.PictureBox3))
            Clicca(form.Spento2)
            Assert.True(Acceso(form.PictureBox4, form.PictureBox3))
        End Using
    End Sub

    <Fact>
    Public Sub AndLampIsLitOnlyWhileBothSwitchesAreOn()
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedIndex = 5
            Clicca(form.Spento3)
            Assert.True(Acceso(form.Acceso3, form.Spento3))
            ' One switch on is not enough to light the AND lamp.
            Assert.False(Acceso(form.PictureBox10, form.PictureBox9))
            Clicca(form.Spento4)
            Assert.True(Acceso(form.PictureBox10, form.PictureBox9))
        End Using
    End Sub

    <Fact>
    Public Sub NuovaShowsAnEmptyRegistrationOnTheFirstTab()
        Using form As New Form1
            form.Show()
            form.TextBox3.Text = "Mario"
            form.TextBox2.Text = "Rossi"
            form.Button4.PerformClick()
            form.TabControl1.SelectedIndex = 3
            ' MenuItem2 is clicked from the fourth tab and must bring back the visible, empty
            ' registration panel on the first tab.
            form.MenuItem2.PerformClick()
            Assert.True(form.Panel5.Visible)
            Assert.Equal({"", ""}, {form.TextBox3.Text, form.TextBox2.Text})
            Assert.Equal(0, form.TabControl1.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub PortfolioOpensTheDiplomaAndTheAlbo()
        Using cartella As New CartellaPropria, form As New Form1
            form.Show()
            form.MenuItem5.PerformClick()
            form.MenuItem8.PerformClick()
            Dim aperti = Application.OpenForms.Cast(Of Form)().ToArray()
            Assert.Single(aperti.OfType(Of diploma)())
            Assert.Single(aperti.OfType(Of albo)())
            ' Closing the extra forms keeps them out of Application.OpenForms, which the diploma
            ' tests search for their dialogs.
            For Each aperto In aperti.Where(Function(f) f IsNot form)
                aperto.Close()
            Next
        End Using
    End Sub
End Class
