''' <summary>
''' Drives lamp rows and pictures as a user's click does, and reads back which lamps are lit.
''' </summary>
Module Lamps
    ''' <summary>Raises the control's Click event, which its Handles clauses receive.</summary>
    Sub Clicca(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>The lit lamps of a row, after checking that each lamp shows one picture and acceso agrees.</summary>
    Function Accese(ByVal ball As CtlBall) As Integer()
        For n As Integer = 0 To 7
            Assert.NotEqual(ball.Controls("Spento" & n).Visible, ball.Controls("Acceso" & n).Visible)
            Assert.Equal(ball.Controls("Acceso" & n).Visible, ball.acceso(n))
        Next
        Return Enumerable.Range(0, 8).Where(Function(n) ball.acceso(n)).ToArray()
    End Function
End Module
