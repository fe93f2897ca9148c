''' <summary>
''' Checks that clicking a CtlBall row's lamps toggles both the lamp and NumByte, with lamp n worth
''' 2^n, while DaiByte only shows a number on the lamps. Each test opens its own Form1 and reads the
''' lamps back through Accese.
''' </summary>
Public Class CtlBallTests
    <Fact>
    Public Sub ClickingALampTogglesItAndItsValue()
        Using form As New Form1
            form.Show()
            Dim ball As CtlBall = form.CtlBall1
            Clicca(ball.Spento0)
            Clicca(ball.Spento2)
            Clicca(ball.Spento7)
            ' Lamps 0, 2 and 7 give 1 + 4 + 128 = 133.
            Assert.Equal(133S, ball.NumByte)
            Assert.Equal({0, 2, 7}, Accese(ball))
            Clicca(ball.Acceso2)
            Assert.Equal(129S, ball.NumByte)
            Assert.Equal({0, 7}, Accese(ball))
        End Using
    End Sub

    <Fact>
    Public Sub DaiByteShowsTheNumberAloneAndLeavesNumByte()
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedIndex = 1
            Dim ball As CtlBall = form.CtlBall2
            Clicca(ball.Spento0)
            ball.DaiByte(255)
            ' 255 lights every lamp first, so seeing only lamps 1 and 2 for 6 = 4 + 2 shows that
            ' DaiByte clears the row before lighting.
            ball.DaiByte(6)
            Assert.Equal({1, 2}, Accese(ball))
            Assert.Equal(1S, ball.NumByte)
        End Using
    End Sub

    <Fact>
    Public Sub DaiByteOutsideAByteOrZeroLightsNothing()
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedIndex = 1
            Dim ball As CtlBall = form.CtlBall2
            For Each num As Short In {300S, -5S, 0S}
                ball.DaiByte(255)
                ball.DaiByte(num)
                Assert.Empty(Accese(ball))
            Next
        End Using
    End Sub
End Class
