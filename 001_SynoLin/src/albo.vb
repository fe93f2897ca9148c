''' <summary>
''' The albo: the players who earned the diploma, one a line, as diploma writes them into the file.
''' </summary>
Public Class albo
    Inherits System.Windows.Forms.Form
    Private FileName As String = ".\albo"
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Name = "ListBox1"
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "albo"
        Me.Text = "Albo"
    End Sub

    Private Sub albo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no file yet the list stays empty.
        If System.IO.File.Exists(FileName) Then
            ListBox1.Items.AddRange(System.IO.File.ReadAllLines(FileName))
        End If
    End Sub
End Class
