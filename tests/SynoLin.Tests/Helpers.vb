''' <summary>
''' Drives the forms' pictures as a user's click does, and reads back what they show.
''' </summary>
Module Helpers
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

    ''' <summary>Whether a pair of pictures shows its lit (or on) one, after checking that it shows one picture.</summary>
    Function Acceso(ByVal lit As Control, ByVal unlit As Control) As Boolean
        Assert.NotEqual(lit.Visible, unlit.Visible)
        Return lit.Visible
    End Function
End Module

''' <summary>
''' Makes a new empty folder the current one, for a test that writes the albo file, and puts the
''' old one back on Dispose.
''' </summary>
Class CartellaPropria
    Implements IDisposable
    Private ReadOnly precedente As String = Environment.CurrentDirectory
    Public ReadOnly Percorso As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(Percorso)
        Environment.CurrentDirectory = Percorso
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = precedente
        IO.Directory.Delete(Percorso, True)
    End Sub
End Class
