Partial Class CtlBall
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Spento2 As System.Windows.Forms.PictureBox
    Friend WithEvents Spento3 As System.Windows.Forms.PictureBox
    Friend WithEvents Spento4 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso1 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso0 As System.Windows.Forms.PictureBox
    Friend WithEvents Spento0 As System.Windows.Forms.PictureBox
    Friend WithEvents Spento5 As System.Windows.Forms.PictureBox
    Friend WithEvents Spento1 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso2 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso3 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso4 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso5 As System.Windows.Forms.PictureBox
    Friend WithEvents Spento6 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso6 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso7 As System.Windows.Forms.PictureBox
    Friend WithEvents Spento7 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
