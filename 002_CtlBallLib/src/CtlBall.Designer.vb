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

    'Lampada n: Spento n (spenta) e Acceso n (accesa) nello stesso punto; la 7 a sinistra, la 0 a destra.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Spento0 = New System.Windows.Forms.PictureBox
        Me.Acceso0 = New System.Windows.Forms.PictureBox
        Me.Spento1 = New System.Windows.Forms.PictureBox
        Me.Acceso1 = New System.Windows.Forms.PictureBox
        Me.Spento2 = New System.Windows.Forms.PictureBox
        Me.Acceso2 = New System.Windows.Forms.PictureBox
        Me.Spento3 = New System.Windows.Forms.PictureBox
        Me.Acceso3 = New System.Windows.Forms.PictureBox
        Me.Spento4 = New System.Windows.Forms.PictureBox
        Me.Acceso4 = New System.Windows.Forms.PictureBox
        Me.Spento5 = New System.Windows.Forms.PictureBox
        Me.Acceso5 = New System.Windows.Forms.PictureBox
        Me.Spento6 = New System.Windows.Forms.PictureBox
        Me.Acceso6 = New System.Windows.Forms.PictureBox
        Me.Spento7 = New System.Windows.Forms.PictureBox
        Me.Acceso7 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Dim lampade As System.Windows.Forms.PictureBox() = {Me.Spento0, Me.Acceso0, Me.Spento1, Me.Acceso1, Me.Spento2, Me.Acceso2, Me.Spento3, Me.Acceso3, Me.Spento4, Me.Acceso4, Me.Spento5, Me.Acceso5, Me.Spento6, Me.Acceso6, Me.Spento7, Me.Acceso7}
        For n As Integer = 0 To 15
            With lampade(n)
                .Name = IIf(n Mod 2 = 0, "Spento", "Acceso") & (n \ 2)
                .BackColor = IIf(n Mod 2 = 0, System.Drawing.Color.DimGray, System.Drawing.Color.Yellow)
                .Location = New System.Drawing.Point(32 + (7 - n \ 2) * 56, 48)
                .Size = New System.Drawing.Size(40, 48)
                .TabStop = False
            End With
        Next
        Me.Controls.AddRange(lampade)
        Me.Name = "CtlBall"
        Me.Size = New System.Drawing.Size(496, 136)
        Me.ResumeLayout(False)
    End Sub

End Class
