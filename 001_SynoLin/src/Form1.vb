Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control exists only after InitializeComponent returns, so setup that touches controls
    ''' belongs after that call or in Form1_Load. Form1_Load is where the switch pictures are first
    ''' synced.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer's components are freed only on an explicit dispose. That container holds
        ' Timer1 and Timer2, which were created with Me.components, so they are released before
        ' the base form disposes its child controls.
        If disposing Then
            ' components is assigned on the first line of InitializeComponent, so this check only
            ' matters if construction failed before that point.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Six pages, with tabs along the bottom. Index 0 is the Numeri-1 page, which MenuItem2
    ''' reselects.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Label16 through Label10 print the place values 128 down to 1, left to right, under the balls
    ''' of CtlBall1. Label24 through Label17 do the same under CtlBall2.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button5 reads this control's value through NumByte.
    ''' </summary>
    Friend WithEvents CtlBall1 As CtlBallLib.CtlBall
    ''' <summary>
    ''' Panel5 is the name-entry panel. Button4 hides it and MenuItem2 shows it again.
    ''' </summary>
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The list offers 5 to 15 with 8 preset. Its style allows free typing, so Label7 may receive
    ''' any text.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents NumDisp As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button3 writes a number into this control through DaiByte.
    ''' </summary>
    Friend WithEvents CtlBall2 As CtlBallLib.CtlBall
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SpegniRosso As System.Windows.Forms.RadioButton
    Friend WithEvents AccendiRosso As System.Windows.Forms.RadioButton
    Friend WithEvents Pictavolozza As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' RedBall, GreenBall and BlueBall each supply one channel of the swatch colour in
    ''' Button6_Click.
    ''' </summary>
    Friend WithEvents RedBall As CtlBallLib.CtlBall
    Friend WithEvents redLbl As System.Windows.Forms.Label
    Friend WithEvents greenLbl As System.Windows.Forms.Label
    Friend WithEvents GreenBall As CtlBallLib.CtlBall
    Friend WithEvents BlueBall As CtlBallLib.CtlBall
    Friend WithEvents blueLbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents SpegniVerde As System.Windows.Forms.RadioButton
    Friend WithEvents AccendiVerde As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents SpegniBlu As System.Windows.Forms.RadioButton
    Friend WithEvents AccendiBlu As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Prontuario is filled at load with one line per lowercase letter and its code.
    ''' </summary>
    Friend WithEvents Prontuario As System.Windows.Forms.Label
    ''' <summary>
    ''' Display starts hidden. It only becomes visible on the first Print press.
    ''' </summary>
    Friend WithEvents Display As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CharAsci As System.Windows.Forms.Label
    Friend WithEvents CtlBall3 As CtlBallLib.CtlBall
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Prop_1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox3 and PictureBox4 sit at the same spot, 370,40. Circuiti keeps exactly one of them
    ''' visible as the OR lamp.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents StraightLine7 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents StraightLine4 As LineControls.Microsoft.Samples.StraightLine
    ''' <summary>
    ''' Spento1–4 and Acceso1–4 must keep six-letter prefixes followed by one digit.
    ''' Interruttore_Click takes the switch number from the name after its sixth character, and each
    ''' Spento/Acceso pair shares one location.
    ''' </summary>
    Friend WithEvents Spento1 As System.Windows.Forms.PictureBox
    Friend WithEvents StraightLine2 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents CurvedLine1 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents StraightLine1 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents StraightLine3 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents Spento2 As System.Windows.Forms.PictureBox
    Friend WithEvents StraightLine5 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents CurvedLine2 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents CurvedLine3 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents StraightLine8 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents CurvedLine4 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents StraightLine9 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents CurvedLine5 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents Acceso2 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso1 As System.Windows.Forms.PictureBox
    Friend WithEvents StraightLine6 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents Prop_2 As System.Windows.Forms.TextBox
    Friend WithEvents Conclusione As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents StraightLine14 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents StraightLine10 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents Spento3 As System.Windows.Forms.PictureBox
    Friend WithEvents StraightLine13 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents CurvedLine6 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Spento4 As System.Windows.Forms.PictureBox
    Friend WithEvents StraightLine17 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents CurvedLine8 As LineControls.Microsoft.Samples.CurvedLine
    ''' <summary>
    ''' PictureBox9 and PictureBox10 share location 391,58 and act as the AND lamp, just as
    ''' PictureBox3 and PictureBox4 do for OR.
    ''' </summary>
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso4 As System.Windows.Forms.PictureBox
    Friend WithEvents Acceso3 As System.Windows.Forms.PictureBox
    Friend WithEvents CurvedLine9 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents CurvedLine10 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents StraightLine18 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents CurvedLine7 As LineControls.Microsoft.Samples.CurvedLine
    Friend WithEvents StraightLine11 As LineControls.Microsoft.Samples.StraightLine
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextCognome As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextNome As System.Windows.Forms.TextBox
    Friend WithEvents Spelonca As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Both timers start enabled, at 250 ms and 1000 ms.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PicLevel As System.Windows.Forms.PictureBox
    Friend WithEvents mouse As System.Windows.Forms.PictureBox
    Friend WithEvents cabinet As System.Windows.Forms.PictureBox
    Friend WithEvents monitor As System.Windows.Forms.PictureBox
    Friend WithEvents tastiera As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CtlBall1 = New CtlBallLib.CtlBall()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.NumDisp = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CtlBall2 = New CtlBallLib.CtlBall()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SpegniRosso = New System.Windows.Forms.RadioButton()
        Me.AccendiRosso = New System.Windows.Forms.RadioButton()
        Me.Pictavolozza = New System.Windows.Forms.PictureBox()
        Me.RedBall = New CtlBallLib.CtlBall()
        Me.redLbl = New System.Windows.Forms.Label()
        Me.greenLbl = New System.Windows.Forms.Label()
        Me.GreenBall = New CtlBallLib.CtlBall()
        Me.BlueBall = New CtlBallLib.CtlBall()
        Me.blueLbl = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SpegniVerde = New System.Windows.Forms.RadioButton()
        Me.AccendiVerde = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SpegniBlu = New System.Windows.Forms.RadioButton()
        Me.AccendiBlu = New System.Windows.Forms.RadioButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Prontuario = New System.Windows.Forms.Label()
        Me.Display = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.CharAsci = New System.Windows.Forms.Label()
        Me.CtlBall3 = New CtlBallLib.CtlBall()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Prop_1 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.StraightLine7 = New LineControls.Microsoft.Samples.StraightLine()
        Me.StraightLine4 = New LineControls.Microsoft.Samples.StraightLine()
        Me.Spento1 = New System.Windows.Forms.PictureBox()
        Me.StraightLine2 = New LineControls.Microsoft.Samples.StraightLine()
        Me.CurvedLine1 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.StraightLine1 = New LineControls.Microsoft.Samples.StraightLine()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.StraightLine3 = New LineControls.Microsoft.Samples.StraightLine()
        Me.Spento2 = New System.Windows.Forms.PictureBox()
        Me.StraightLine5 = New LineControls.Microsoft.Samples.StraightLine()
        Me.CurvedLine2 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.CurvedLine3 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.StraightLine8 = New LineControls.Microsoft.Samples.StraightLine()
        Me.CurvedLine4 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.StraightLine9 = New LineControls.Microsoft.Samples.StraightLine()
        Me.CurvedLine5 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.Acceso2 = New System.Windows.Forms.PictureBox()
        Me.Acceso1 = New System.Windows.Forms.PictureBox()
        Me.StraightLine6 = New LineControls.Microsoft.Samples.StraightLine()
        Me.Prop_2 = New System.Windows.Forms.TextBox()
        Me.Conclusione = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.StraightLine14 = New LineControls.Microsoft.Samples.StraightLine()
        Me.StraightLine10 = New LineControls.Microsoft.Samples.StraightLine()
        Me.Spento3 = New System.Windows.Forms.PictureBox()
        Me.StraightLine13 = New LineControls.Microsoft.Samples.StraightLine()
        Me.CurvedLine6 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Spento4 = New System.Windows.Forms.PictureBox()
        Me.StraightLine17 = New LineControls.Microsoft.Samples.StraightLine()
        Me.CurvedLine8 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Acceso4 = New System.Windows.Forms.PictureBox()
        Me.Acceso3 = New System.Windows.Forms.PictureBox()
        Me.CurvedLine9 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.CurvedLine10 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.StraightLine18 = New LineControls.Microsoft.Samples.StraightLine()
        Me.CurvedLine7 = New LineControls.Microsoft.Samples.CurvedLine()
        Me.StraightLine11 = New LineControls.Microsoft.Samples.StraightLine()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextCognome = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextNome = New System.Windows.Forms.TextBox()
        Me.Spelonca = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PicLevel = New System.Windows.Forms.PictureBox()
        Me.mouse = New System.Windows.Forms.PictureBox()
        Me.cabinet = New System.Windows.Forms.PictureBox()
        Me.monitor = New System.Windows.Forms.PictureBox()
        Me.tastiera = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage6, Me.TabPage4, Me.TabPage5})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(120, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(888, 577)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightGreen
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel4, Me.Panel5, Me.Label7, Me.Button5, Me.NumDisp})
        Me.TabPage1.ForeColor = System.Drawing.Color.Red
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(880, 548)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Numeri-1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightYellow
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.CtlBall1})
        Me.Panel4.Location = New System.Drawing.Point(24, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(528, 168)
        Me.Panel4.TabIndex = 21
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.Label3, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16})
        Me.Panel1.Location = New System.Drawing.Point(56, 128)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(456, 32)
        Me.Panel1.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(400, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(344, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(280, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(232, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 16)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "8"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(176, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 16)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "16"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(120, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 16)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "32"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(56, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 16)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "64"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(0, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 16)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "128"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtlBall1
        '
        Me.CtlBall1.Location = New System.Drawing.Point(24, 16)
        Me.CtlBall1.Name = "CtlBall1"
        Me.CtlBall1.Size = New System.Drawing.Size(496, 136)
        Me.CtlBall1.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.ComboBox1, Me.Button4, Me.GroupBox2, Me.Label4, Me.TextBox2, Me.Label6, Me.TextBox3, Me.Label5})
        Me.Panel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.ForeColor = System.Drawing.SystemColors.Control
        Me.Panel5.Location = New System.Drawing.Point(40, 200)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(448, 200)
        Me.Panel5.TabIndex = 17
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox1.Location = New System.Drawing.Point(344, 64)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(56, 24)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = "8"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.Control
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(344, 128)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 48)
        Me.Button4.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton3, Me.RadioButton4})
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Location = New System.Drawing.Point(40, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton3.Location = New System.Drawing.Point(128, 16)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(96, 16)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.Text = "femmina"
        '
        'RadioButton4
        '
        Me.RadioButton4.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton4.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(96, 16)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "maschio"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(32, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "COGNOME"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsTab = True
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(120, 80)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 22)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(40, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "NOME"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(120, 32)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 22)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(328, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "ANNI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(320, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 40)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Label7"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(136, 224)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(152, 56)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "CONFERMO"
        '
        'NumDisp
        '
        Me.NumDisp.Location = New System.Drawing.Point(48, 224)
        Me.NumDisp.Name = "NumDisp"
        Me.NumDisp.Size = New System.Drawing.Size(56, 48)
        Me.NumDisp.TabIndex = 22
        Me.NumDisp.Text = "0"
        Me.NumDisp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightCoral
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1, Me.Button3, Me.Panel3})
        Me.TabPage2.ForeColor = System.Drawing.Color.Blue
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(880, 548)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Numeri-2"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(200, 240)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 29)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(184, 280)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 64)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "CONFERMO"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.MistyRose
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel6, Me.CtlBall2})
        Me.Panel3.Location = New System.Drawing.Point(64, 64)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(520, 160)
        Me.Panel3.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24})
        Me.Panel6.Location = New System.Drawing.Point(40, 120)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(448, 32)
        Me.Panel6.TabIndex = 21
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(400, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(344, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(280, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "4"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(232, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "8"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(176, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 16)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "16"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(112, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 16)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "32"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(56, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 16)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "64"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 16)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "128"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtlBall2
        '
        Me.CtlBall2.Location = New System.Drawing.Point(16, 8)
        Me.CtlBall2.Name = "CtlBall2"
        Me.CtlBall2.Size = New System.Drawing.Size(480, 128)
        Me.CtlBall2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Gold
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button6, Me.GroupBox3, Me.Pictavolozza, Me.RedBall, Me.redLbl, Me.greenLbl, Me.GreenBall, Me.BlueBall, Me.blueLbl, Me.GroupBox4, Me.GroupBox5})
        Me.TabPage3.ForeColor = System.Drawing.Color.Blue
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(880, 548)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Colori"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(176, 456)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(152, 56)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "CONFERMO"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.SpegniRosso, Me.AccendiRosso})
        Me.GroupBox3.Location = New System.Drawing.Point(592, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 80)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rosso"
        '
        'SpegniRosso
        '
        Me.SpegniRosso.Checked = True
        Me.SpegniRosso.Location = New System.Drawing.Point(8, 40)
        Me.SpegniRosso.Name = "SpegniRosso"
        Me.SpegniRosso.TabIndex = 1
        Me.SpegniRosso.TabStop = True
        Me.SpegniRosso.Text = "Spegni"
        '
        'AccendiRosso
        '
        Me.AccendiRosso.Location = New System.Drawing.Point(8, 16)
        Me.AccendiRosso.Name = "AccendiRosso"
        Me.AccendiRosso.TabIndex = 0
        Me.AccendiRosso.Text = "Accendi"
        '
        'Pictavolozza
        '
        Me.Pictavolozza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pictavolozza.Location = New System.Drawing.Point(96, 432)
        Me.Pictavolozza.Name = "Pictavolozza"
        Me.Pictavolozza.Size = New System.Drawing.Size(304, 96)
        Me.Pictavolozza.TabIndex = 5
        Me.Pictavolozza.TabStop = False
        '
        'RedBall
        '
        Me.RedBall.Location = New System.Drawing.Point(88, 16)
        Me.RedBall.Name = "RedBall"
        Me.RedBall.Size = New System.Drawing.Size(472, 136)
        Me.RedBall.TabIndex = 3
        '
        'redLbl
        '
        Me.redLbl.AutoSize = True
        Me.redLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.redLbl.ForeColor = System.Drawing.Color.Red
        Me.redLbl.Location = New System.Drawing.Point(32, 72)
        Me.redLbl.Name = "redLbl"
        Me.redLbl.Size = New System.Drawing.Size(18, 22)
        Me.redLbl.TabIndex = 2
        Me.redLbl.Text = "0"
        Me.redLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'greenLbl
        '
        Me.greenLbl.AutoSize = True
        Me.greenLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.greenLbl.ForeColor = System.Drawing.Color.Green
        Me.greenLbl.Location = New System.Drawing.Point(32, 208)
        Me.greenLbl.Name = "greenLbl"
        Me.greenLbl.Size = New System.Drawing.Size(18, 22)
        Me.greenLbl.TabIndex = 2
        Me.greenLbl.Text = "0"
        Me.greenLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GreenBall
        '
        Me.GreenBall.Location = New System.Drawing.Point(88, 152)
        Me.GreenBall.Name = "GreenBall"
        Me.GreenBall.Size = New System.Drawing.Size(472, 136)
        Me.GreenBall.TabIndex = 3
        '
        'BlueBall
        '
        Me.BlueBall.Location = New System.Drawing.Point(88, 280)
        Me.BlueBall.Name = "BlueBall"
        Me.BlueBall.Size = New System.Drawing.Size(488, 136)
        Me.BlueBall.TabIndex = 3
        '
        'blueLbl
        '
        Me.blueLbl.AutoSize = True
        Me.blueLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blueLbl.ForeColor = System.Drawing.Color.Blue
        Me.blueLbl.Location = New System.Drawing.Point(32, 336)
        Me.blueLbl.Name = "blueLbl"
        Me.blueLbl.Size = New System.Drawing.Size(18, 22)
        Me.blueLbl.TabIndex = 2
        Me.blueLbl.Text = "0"
        Me.blueLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.SpegniVerde, Me.AccendiVerde})
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(592, 192)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 80)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Verde"
        '
        'SpegniVerde
        '
        Me.SpegniVerde.Checked = True
        Me.SpegniVerde.Location = New System.Drawing.Point(8, 40)
        Me.SpegniVerde.Name = "SpegniVerde"
        Me.SpegniVerde.TabIndex = 1
        Me.SpegniVerde.TabStop = True
        Me.SpegniVerde.Text = "Spegni"
        '
        'AccendiVerde
        '
        Me.AccendiVerde.Location = New System.Drawing.Point(8, 16)
        Me.AccendiVerde.Name = "AccendiVerde"
        Me.AccendiVerde.TabIndex = 0
        Me.AccendiVerde.Text = "Accendi"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.SpegniBlu, Me.AccendiBlu})
        Me.GroupBox5.Location = New System.Drawing.Point(592, 320)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(128, 80)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Blu"
        '
        'SpegniBlu
        '
        Me.SpegniBlu.Checked = True
        Me.SpegniBlu.Location = New System.Drawing.Point(8, 40)
        Me.SpegniBlu.Name = "SpegniBlu"
        Me.SpegniBlu.TabIndex = 1
        Me.SpegniBlu.TabStop = True
        Me.SpegniBlu.Text = "Spegni"
        '
        'AccendiBlu
        '
        Me.AccendiBlu.Location = New System.Drawing.Point(8, 16)
        Me.AccendiBlu.Name = "AccendiBlu"
        Me.AccendiBlu.TabIndex = 0
        Me.AccendiBlu.Text = "Accendi"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Violet
        Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox6, Me.Label9, Me.Prontuario, Me.Display, Me.Button9, Me.Button8, Me.CharAsci, Me.CtlBall3, Me.Button10, Me.Label8})
        Me.TabPage6.Location = New System.Drawing.Point(4, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(880, 548)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Alfabeto"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Firebrick
        Me.PictureBox6.Location = New System.Drawing.Point(80, 344)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(496, 184)
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(56, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(384, 32)
        Me.Label9.TabIndex = 8
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Prontuario
        '
        Me.Prontuario.Location = New System.Drawing.Point(584, 80)
        Me.Prontuario.Name = "Prontuario"
        Me.Prontuario.Size = New System.Drawing.Size(224, 392)
        Me.Prontuario.TabIndex = 7
        Me.Prontuario.Text = "Label9"
        '
        'Display
        '
        Me.Display.BackColor = System.Drawing.Color.White
        Me.Display.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Display.Location = New System.Drawing.Point(552, 368)
        Me.Display.Name = "Display"
        Me.Display.Size = New System.Drawing.Size(344, 160)
        Me.Display.TabIndex = 6
        Me.Display.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(368, 288)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(48, 40)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "C"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(368, 224)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 56)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Print"
        '
        'CharAsci
        '
        Me.CharAsci.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CharAsci.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CharAsci.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CharAsci.Location = New System.Drawing.Point(224, 216)
        Me.CharAsci.Name = "CharAsci"
        Me.CharAsci.Size = New System.Drawing.Size(64, 64)
        Me.CharAsci.TabIndex = 1
        Me.CharAsci.Text = "a"
        Me.CharAsci.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtlBall3
        '
        Me.CtlBall3.Location = New System.Drawing.Point(40, 80)
        Me.CtlBall3.Name = "CtlBall3"
        Me.CtlBall3.Size = New System.Drawing.Size(512, 128)
        Me.CtlBall3.TabIndex = 0
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(424, 288)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(48, 40)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "CE"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(128, 232)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 39)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "a"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.SaddleBrown
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label25, Me.Prop_1, Me.PictureBox2, Me.PictureBox3, Me.PictureBox4, Me.StraightLine7, Me.StraightLine4, Me.Spento1, Me.StraightLine2, Me.CurvedLine1, Me.StraightLine1, Me.PictureBox1, Me.StraightLine3, Me.Spento2, Me.StraightLine5, Me.CurvedLine2, Me.CurvedLine3, Me.StraightLine8, Me.CurvedLine4, Me.StraightLine9, Me.CurvedLine5, Me.Acceso2, Me.Acceso1, Me.StraightLine6, Me.Prop_2, Me.Conclusione, Me.Label26, Me.Label27})
        Me.TabPage4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(880, 548)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Circuito OR"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(72, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 32)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "SE"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Prop_1
        '
        Me.Prop_1.Location = New System.Drawing.Point(72, 200)
        Me.Prop_1.Name = "Prop_1"
        Me.Prop_1.Size = New System.Drawing.Size(184, 22)
        Me.Prop_1.TabIndex = 12
        Me.Prop_1.Text = " piove"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(376, 80)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(40, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(370, 40)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(370, 40)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 11
        Me.PictureBox4.TabStop = False
        '
        'StraightLine7
        '
        Me.StraightLine7.AntiAlias = True
        Me.StraightLine7.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine7.ForeColor = System.Drawing.Color.Red
        Me.StraightLine7.LineType = LineControls.Microsoft.Samples.StraightLineTypes.BottomRight
        Me.StraightLine7.Location = New System.Drawing.Point(432, 364)
        Me.StraightLine7.Name = "StraightLine7"
        Me.StraightLine7.Size = New System.Drawing.Size(144, 8)
        Me.StraightLine7.TabIndex = 9
        Me.StraightLine7.Text = "StraightLine7"
        Me.StraightLine7.Thickness = 3
        '
        'StraightLine4
        '
        Me.StraightLine4.AntiAlias = True
        Me.StraightLine4.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine4.ForeColor = System.Drawing.Color.Black
        Me.StraightLine4.LineType = LineControls.Microsoft.Samples.StraightLineTypes.TopRight
        Me.StraightLine4.Location = New System.Drawing.Point(24, 136)
        Me.StraightLine4.Name = "StraightLine4"
        Me.StraightLine4.Size = New System.Drawing.Size(16, 32)
        Me.StraightLine4.TabIndex = 7
        Me.StraightLine4.Text = "StraightLine4"
        Me.StraightLine4.Thickness = 3
        '
        'Spento1
        '
        Me.Spento1.Image = CType(resources.GetObject("Spento1.Image"), System.Drawing.Image)
        Me.Spento1.Location = New System.Drawing.Point(8, 168)
        Me.Spento1.Name = "Spento1"
        Me.Spento1.Size = New System.Drawing.Size(48, 80)
        Me.Spento1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Spento1.TabIndex = 5
        Me.Spento1.TabStop = False
        '
        'StraightLine2
        '
        Me.StraightLine2.AntiAlias = True
        Me.StraightLine2.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine2.ForeColor = System.Drawing.Color.Black
        Me.StraightLine2.LineType = LineControls.Microsoft.Samples.StraightLineTypes.TopRight
        Me.StraightLine2.Location = New System.Drawing.Point(24, 248)
        Me.StraightLine2.Name = "StraightLine2"
        Me.StraightLine2.Size = New System.Drawing.Size(16, 96)
        Me.StraightLine2.TabIndex = 3
        Me.StraightLine2.Text = "StraightLine2"
        Me.StraightLine2.Thickness = 3
        '
        'CurvedLine1
        '
        Me.CurvedLine1.AntiAlias = True
        Me.CurvedLine1.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine1.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.BottomRightTop
        Me.CurvedLine1.ForeColor = System.Drawing.Color.Black
        Me.CurvedLine1.Location = New System.Drawing.Point(30, 344)
        Me.CurvedLine1.Name = "CurvedLine1"
        Me.CurvedLine1.Size = New System.Drawing.Size(58, 40)
        Me.CurvedLine1.TabIndex = 2
        Me.CurvedLine1.Text = "CurvedLine1"
        Me.CurvedLine1.Thickness = 3
        '
        'StraightLine1
        '
        Me.StraightLine1.AntiAlias = True
        Me.StraightLine1.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine1.ForeColor = System.Drawing.Color.Black
        Me.StraightLine1.LineType = LineControls.Microsoft.Samples.StraightLineTypes.BottomRight
        Me.StraightLine1.Location = New System.Drawing.Point(88, 378)
        Me.StraightLine1.Name = "StraightLine1"
        Me.StraightLine1.Size = New System.Drawing.Size(216, 8)
        Me.StraightLine1.TabIndex = 1
        Me.StraightLine1.Text = "StraightLine1"
        Me.StraightLine1.Thickness = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(300, 348)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(152, 104)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'StraightLine3
        '
        Me.StraightLine3.AntiAlias = True
        Me.StraightLine3.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine3.ForeColor = System.Drawing.Color.Black
        Me.StraightLine3.LineType = LineControls.Microsoft.Samples.StraightLineTypes.TopRight
        Me.StraightLine3.Location = New System.Drawing.Point(288, 248)
        Me.StraightLine3.Name = "StraightLine3"
        Me.StraightLine3.Size = New System.Drawing.Size(16, 138)
        Me.StraightLine3.TabIndex = 3
        Me.StraightLine3.Text = "StraightLine2"
        Me.StraightLine3.Thickness = 3
        '
        'Spento2
        '
        Me.Spento2.Image = CType(resources.GetObject("Spento2.Image"), System.Drawing.Image)
        Me.Spento2.Location = New System.Drawing.Point(272, 168)
        Me.Spento2.Name = "Spento2"
        Me.Spento2.Size = New System.Drawing.Size(48, 80)
        Me.Spento2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Spento2.TabIndex = 5
        Me.Spento2.TabStop = False
        '
        'StraightLine5
        '
        Me.StraightLine5.AntiAlias = True
        Me.StraightLine5.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine5.ForeColor = System.Drawing.Color.Black
        Me.StraightLine5.LineType = LineControls.Microsoft.Samples.StraightLineTypes.TopRight
        Me.StraightLine5.Location = New System.Drawing.Point(288, 104)
        Me.StraightLine5.Name = "StraightLine5"
        Me.StraightLine5.Size = New System.Drawing.Size(16, 64)
        Me.StraightLine5.TabIndex = 7
        Me.StraightLine5.Text = "StraightLine4"
        Me.StraightLine5.Thickness = 3
        '
        'CurvedLine2
        '
        Me.CurvedLine2.AntiAlias = True
        Me.CurvedLine2.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine2.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.BottomRightBottom
        Me.CurvedLine2.ForeColor = System.Drawing.Color.Black
        Me.CurvedLine2.Location = New System.Drawing.Point(32, 96)
        Me.CurvedLine2.Name = "CurvedLine2"
        Me.CurvedLine2.Size = New System.Drawing.Size(56, 40)
        Me.CurvedLine2.TabIndex = 2
        Me.CurvedLine2.Text = "CurvedLine1"
        Me.CurvedLine2.Thickness = 3
        '
        'CurvedLine3
        '
        Me.CurvedLine3.AntiAlias = True
        Me.CurvedLine3.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine3.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.TopLeftBottom
        Me.CurvedLine3.ForeColor = System.Drawing.Color.Red
        Me.CurvedLine3.Location = New System.Drawing.Point(576, 322)
        Me.CurvedLine3.Name = "CurvedLine3"
        Me.CurvedLine3.Size = New System.Drawing.Size(56, 48)
        Me.CurvedLine3.TabIndex = 2
        Me.CurvedLine3.Text = "CurvedLine1"
        Me.CurvedLine3.Thickness = 3
        '
        'StraightLine8
        '
        Me.StraightLine8.AntiAlias = True
        Me.StraightLine8.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine8.ForeColor = System.Drawing.Color.Red
        Me.StraightLine8.LineType = LineControls.Microsoft.Samples.StraightLineTypes.TopRight
        Me.StraightLine8.Location = New System.Drawing.Point(622, 184)
        Me.StraightLine8.Name = "StraightLine8"
        Me.StraightLine8.Size = New System.Drawing.Size(16, 144)
        Me.StraightLine8.TabIndex = 3
        Me.StraightLine8.Text = "StraightLine2"
        Me.StraightLine8.Thickness = 3
        '
        'CurvedLine4
        '
        Me.CurvedLine4.AntiAlias = True
        Me.CurvedLine4.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine4.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.RightTop
        Me.CurvedLine4.ForeColor = System.Drawing.Color.Red
        Me.CurvedLine4.Location = New System.Drawing.Point(576, 132)
        Me.CurvedLine4.Name = "CurvedLine4"
        Me.CurvedLine4.Size = New System.Drawing.Size(56, 58)
        Me.CurvedLine4.TabIndex = 2
        Me.CurvedLine4.Text = "CurvedLine1"
        Me.CurvedLine4.Thickness = 3
        '
        'StraightLine9
        '
        Me.StraightLine9.AntiAlias = True
        Me.StraightLine9.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine9.ForeColor = System.Drawing.Color.Red
        Me.StraightLine9.LineType = LineControls.Microsoft.Samples.StraightLineTypes.BottomRight
        Me.StraightLine9.Location = New System.Drawing.Point(440, 130)
        Me.StraightLine9.Name = "StraightLine9"
        Me.StraightLine9.Size = New System.Drawing.Size(136, 8)
        Me.StraightLine9.TabIndex = 8
        Me.StraightLine9.Text = "StraightLine6"
        Me.StraightLine9.Thickness = 3
        '
        'CurvedLine5
        '
        Me.CurvedLine5.AntiAlias = True
        Me.CurvedLine5.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine5.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.BottomRightTop
        Me.CurvedLine5.ForeColor = System.Drawing.Color.Red
        Me.CurvedLine5.Location = New System.Drawing.Point(392, 112)
        Me.CurvedLine5.Name = "CurvedLine5"
        Me.CurvedLine5.Size = New System.Drawing.Size(48, 24)
        Me.CurvedLine5.TabIndex = 2
        Me.CurvedLine5.Text = "CurvedLine1"
        Me.CurvedLine5.Thickness = 3
        '
        'Acceso2
        '
        Me.Acceso2.Image = CType(resources.GetObject("Acceso2.Image"), System.Drawing.Image)
        Me.Acceso2.Location = New System.Drawing.Point(272, 168)
        Me.Acceso2.Name = "Acceso2"
        Me.Acceso2.Size = New System.Drawing.Size(48, 80)
        Me.Acceso2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Acceso2.TabIndex = 6
        Me.Acceso2.TabStop = False
        '
        'Acceso1
        '
        Me.Acceso1.Image = CType(resources.GetObject("Acceso1.Image"), System.Drawing.Image)
        Me.Acceso1.Location = New System.Drawing.Point(8, 168)
        Me.Acceso1.Name = "Acceso1"
        Me.Acceso1.Size = New System.Drawing.Size(48, 80)
        Me.Acceso1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Acceso1.TabIndex = 6
        Me.Acceso1.TabStop = False
        '
        'StraightLine6
        '
        Me.StraightLine6.AntiAlias = True
        Me.StraightLine6.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine6.ForeColor = System.Drawing.Color.Black
        Me.StraightLine6.LineType = LineControls.Microsoft.Samples.StraightLineTypes.BottomRight
        Me.StraightLine6.Location = New System.Drawing.Point(88, 94)
        Me.StraightLine6.Name = "StraightLine6"
        Me.StraightLine6.Size = New System.Drawing.Size(296, 8)
        Me.StraightLine6.TabIndex = 8
        Me.StraightLine6.Text = "StraightLine6"
        Me.StraightLine6.Thickness = 3
        '
        'Prop_2
        '
        Me.Prop_2.Location = New System.Drawing.Point(336, 200)
        Me.Prop_2.Name = "Prop_2"
        Me.Prop_2.Size = New System.Drawing.Size(248, 22)
        Me.Prop_2.TabIndex = 12
        Me.Prop_2.Text = " minaccia di piovere"
        '
        'Conclusione
        '
        Me.Conclusione.Location = New System.Drawing.Point(456, 56)
        Me.Conclusione.Name = "Conclusione"
        Me.Conclusione.Size = New System.Drawing.Size(176, 22)
        Me.Conclusione.TabIndex = 12
        Me.Conclusione.Text = " prendo l'ombrello."
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(336, 160)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 32)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "O"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(456, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 32)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "ALLORA"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.SteelBlue
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label28, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Label29, Me.Label30, Me.PictureBox5, Me.StraightLine14, Me.StraightLine10, Me.Spento3, Me.StraightLine13, Me.CurvedLine6, Me.PictureBox7, Me.Spento4, Me.StraightLine17, Me.CurvedLine8, Me.PictureBox9, Me.PictureBox10, Me.Acceso4, Me.Acceso3, Me.CurvedLine9, Me.CurvedLine10, Me.StraightLine18, Me.CurvedLine7, Me.StraightLine11})
        Me.TabPage5.Location = New System.Drawing.Point(4, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(880, 548)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "Circuito AND"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(144, 160)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 32)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "SE"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(136, 200)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(208, 22)
        Me.TextBox4.TabIndex = 33
        Me.TextBox4.Text = "hai fatto i compiti"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(136, 328)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(216, 22)
        Me.TextBox5.TabIndex = 31
        Me.TextBox5.Text = "c'è un programma interessante"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(464, 96)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(232, 22)
        Me.TextBox6.TabIndex = 32
        Me.TextBox6.Text = "puoi guardare la TV"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(144, 288)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 32)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "E"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(472, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(96, 32)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "ALLORA"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(396, 98)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(40, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 28
        Me.PictureBox5.TabStop = False
        '
        'StraightLine14
        '
        Me.StraightLine14.AntiAlias = True
        Me.StraightLine14.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine14.LineType = LineControls.Microsoft.Samples.StraightLineTypes.BottomRight
        Me.StraightLine14.Location = New System.Drawing.Point(152, 396)
        Me.StraightLine14.Name = "StraightLine14"
        Me.StraightLine14.Size = New System.Drawing.Size(184, 8)
        Me.StraightLine14.TabIndex = 13
        Me.StraightLine14.Text = "StraightLine14"
        Me.StraightLine14.Thickness = 3
        '
        'StraightLine10
        '
        Me.StraightLine10.AntiAlias = True
        Me.StraightLine10.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine10.ForeColor = System.Drawing.Color.Red
        Me.StraightLine10.LineType = LineControls.Microsoft.Samples.StraightLineTypes.BottomRight
        Me.StraightLine10.Location = New System.Drawing.Point(456, 378)
        Me.StraightLine10.Name = "StraightLine10"
        Me.StraightLine10.Size = New System.Drawing.Size(112, 8)
        Me.StraightLine10.TabIndex = 27
        Me.StraightLine10.Text = "StraightLine10"
        Me.StraightLine10.Thickness = 3
        '
        'Spento3
        '
        Me.Spento3.Image = CType(resources.GetObject("Spento3.Image"), System.Drawing.Image)
        Me.Spento3.Location = New System.Drawing.Point(80, 152)
        Me.Spento3.Name = "Spento3"
        Me.Spento3.Size = New System.Drawing.Size(48, 80)
        Me.Spento3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Spento3.TabIndex = 20
        Me.Spento3.TabStop = False
        '
        'StraightLine13
        '
        Me.StraightLine13.AntiAlias = True
        Me.StraightLine13.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine13.LineType = LineControls.Microsoft.Samples.StraightLineTypes.TopRight
        Me.StraightLine13.Location = New System.Drawing.Point(96, 232)
        Me.StraightLine13.Name = "StraightLine13"
        Me.StraightLine13.Size = New System.Drawing.Size(16, 48)
        Me.StraightLine13.TabIndex = 18
        Me.StraightLine13.Text = "StraightLine13"
        Me.StraightLine13.Thickness = 3
        '
        'CurvedLine6
        '
        Me.CurvedLine6.AntiAlias = True
        Me.CurvedLine6.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine6.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.BottomRightTop
        Me.CurvedLine6.Location = New System.Drawing.Point(100, 362)
        Me.CurvedLine6.Name = "CurvedLine6"
        Me.CurvedLine6.Size = New System.Drawing.Size(56, 40)
        Me.CurvedLine6.TabIndex = 14
        Me.CurvedLine6.Text = "CurvedLine6"
        Me.CurvedLine6.Thickness = 3
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(324, 362)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(152, 104)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 12
        Me.PictureBox7.TabStop = False
        '
        'Spento4
        '
        Me.Spento4.Image = CType(resources.GetObject("Spento4.Image"), System.Drawing.Image)
        Me.Spento4.Location = New System.Drawing.Point(80, 280)
        Me.Spento4.Name = "Spento4"
        Me.Spento4.Size = New System.Drawing.Size(48, 80)
        Me.Spento4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Spento4.TabIndex = 19
        Me.Spento4.TabStop = False
        '
        'StraightLine17
        '
        Me.StraightLine17.AntiAlias = True
        Me.StraightLine17.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine17.ForeColor = System.Drawing.Color.Red
        Me.StraightLine17.LineType = LineControls.Microsoft.Samples.StraightLineTypes.BottomRight
        Me.StraightLine17.Location = New System.Drawing.Point(444, 147)
        Me.StraightLine17.Name = "StraightLine17"
        Me.StraightLine17.Size = New System.Drawing.Size(124, 14)
        Me.StraightLine17.TabIndex = 25
        Me.StraightLine17.Text = "StraightLine6"
        Me.StraightLine17.Thickness = 3
        '
        'CurvedLine8
        '
        Me.CurvedLine8.AntiAlias = True
        Me.CurvedLine8.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine8.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.BottomRightTop
        Me.CurvedLine8.ForeColor = System.Drawing.Color.Red
        Me.CurvedLine8.Location = New System.Drawing.Point(412, 130)
        Me.CurvedLine8.Name = "CurvedLine8"
        Me.CurvedLine8.Size = New System.Drawing.Size(32, 26)
        Me.CurvedLine8.TabIndex = 15
        Me.CurvedLine8.Text = "CurvedLine1"
        Me.CurvedLine8.Thickness = 3
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(391, 58)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 29
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(391, 58)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 30
        Me.PictureBox10.TabStop = False
        '
        'Acceso4
        '
        Me.Acceso4.Image = CType(resources.GetObject("Acceso4.Image"), System.Drawing.Image)
        Me.Acceso4.Location = New System.Drawing.Point(80, 280)
        Me.Acceso4.Name = "Acceso4"
        Me.Acceso4.Size = New System.Drawing.Size(48, 80)
        Me.Acceso4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Acceso4.TabIndex = 22
        Me.Acceso4.TabStop = False
        '
        'Acceso3
        '
        Me.Acceso3.Image = CType(resources.GetObject("Acceso3.Image"), System.Drawing.Image)
        Me.Acceso3.Location = New System.Drawing.Point(80, 152)
        Me.Acceso3.Name = "Acceso3"
        Me.Acceso3.Size = New System.Drawing.Size(48, 80)
        Me.Acceso3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Acceso3.TabIndex = 21
        Me.Acceso3.TabStop = False
        '
        'CurvedLine9
        '
        Me.CurvedLine9.AntiAlias = True
        Me.CurvedLine9.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine9.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.RightTop
        Me.CurvedLine9.ForeColor = System.Drawing.Color.Red
        Me.CurvedLine9.Location = New System.Drawing.Point(568, 152)
        Me.CurvedLine9.Name = "CurvedLine9"
        Me.CurvedLine9.Size = New System.Drawing.Size(32, 32)
        Me.CurvedLine9.TabIndex = 15
        Me.CurvedLine9.Text = "CurvedLine1"
        Me.CurvedLine9.Thickness = 3
        '
        'CurvedLine10
        '
        Me.CurvedLine10.AntiAlias = True
        Me.CurvedLine10.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine10.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.TopLeftBottom
        Me.CurvedLine10.ForeColor = System.Drawing.Color.Red
        Me.CurvedLine10.Location = New System.Drawing.Point(568, 344)
        Me.CurvedLine10.Name = "CurvedLine10"
        Me.CurvedLine10.Size = New System.Drawing.Size(32, 40)
        Me.CurvedLine10.TabIndex = 15
        Me.CurvedLine10.Text = "CurvedLine1"
        Me.CurvedLine10.Thickness = 3
        '
        'StraightLine18
        '
        Me.StraightLine18.AntiAlias = True
        Me.StraightLine18.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine18.ForeColor = System.Drawing.Color.Red
        Me.StraightLine18.LineType = LineControls.Microsoft.Samples.StraightLineTypes.TopRight
        Me.StraightLine18.Location = New System.Drawing.Point(594, 184)
        Me.StraightLine18.Name = "StraightLine18"
        Me.StraightLine18.Size = New System.Drawing.Size(8, 160)
        Me.StraightLine18.TabIndex = 27
        Me.StraightLine18.Text = "StraightLine10"
        Me.StraightLine18.Thickness = 3
        '
        'CurvedLine7
        '
        Me.CurvedLine7.AntiAlias = True
        Me.CurvedLine7.BackColor = System.Drawing.Color.Transparent
        Me.CurvedLine7.CurveType = LineControls.Microsoft.Samples.CurvedLineTypes.BottomRightBottom
        Me.CurvedLine7.Location = New System.Drawing.Point(100, 114)
        Me.CurvedLine7.Name = "CurvedLine7"
        Me.CurvedLine7.Size = New System.Drawing.Size(56, 40)
        Me.CurvedLine7.TabIndex = 16
        Me.CurvedLine7.Text = "CurvedLine1"
        Me.CurvedLine7.Thickness = 3
        '
        'StraightLine11
        '
        Me.StraightLine11.AntiAlias = True
        Me.StraightLine11.BackColor = System.Drawing.Color.Transparent
        Me.StraightLine11.LineType = LineControls.Microsoft.Samples.StraightLineTypes.BottomRight
        Me.StraightLine11.Location = New System.Drawing.Point(156, 112)
        Me.StraightLine11.Name = "StraightLine11"
        Me.StraightLine11.Size = New System.Drawing.Size(248, 8)
        Me.StraightLine11.TabIndex = 26
        Me.StraightLine11.Text = "StraightLine11"
        Me.StraightLine11.Thickness = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.GroupBox1, Me.Label1, Me.TextCognome, Me.Label2, Me.TextNome})
        Me.Panel2.ForeColor = System.Drawing.SystemColors.Control
        Me.Panel2.Location = New System.Drawing.Point(16, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(392, 200)
        Me.Panel2.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 32)
        Me.Button1.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton2, Me.RadioButton1})
        Me.GroupBox1.Location = New System.Drawing.Point(40, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton2.Location = New System.Drawing.Point(128, 16)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(96, 16)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "femmina"
        '
        'RadioButton1
        '
        Me.RadioButton1.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton1.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(96, 16)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.Text = "maschio"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "COGNOME"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextCognome
        '
        Me.TextCognome.AcceptsTab = True
        Me.TextCognome.Location = New System.Drawing.Point(104, 88)
        Me.TextCognome.Name = "TextCognome"
        Me.TextCognome.Size = New System.Drawing.Size(160, 20)
        Me.TextCognome.TabIndex = 1
        Me.TextCognome.Text = ""
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(24, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "NOME"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextNome
        '
        Me.TextNome.Location = New System.Drawing.Point(104, 40)
        Me.TextNome.Name = "TextNome"
        Me.TextNome.Size = New System.Drawing.Size(160, 20)
        Me.TextNome.TabIndex = 0
        Me.TextNome.Text = ""
        '
        'Spelonca
        '
        Me.Spelonca.BackColor = System.Drawing.Color.Black
        Me.Spelonca.Image = CType(resources.GetObject("Spelonca.Image"), System.Drawing.Image)
        Me.Spelonca.Location = New System.Drawing.Point(8, 16)
        Me.Spelonca.Name = "Spelonca"
        Me.Spelonca.Size = New System.Drawing.Size(96, 120)
        Me.Spelonca.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Spelonca.TabIndex = 1
        Me.Spelonca.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 250
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.Location = New System.Drawing.Point(16, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 80)
        Me.Button2.TabIndex = 7
        Me.Button2.TabStop = False
        '
        'PicLevel
        '
        Me.PicLevel.BackColor = System.Drawing.Color.Transparent
        Me.PicLevel.BackgroundImage = CType(resources.GetObject("PicLevel.BackgroundImage"), System.Drawing.Image)
        Me.PicLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicLevel.Location = New System.Drawing.Point(16, 248)
        Me.PicLevel.Name = "PicLevel"
        Me.PicLevel.Size = New System.Drawing.Size(80, 80)
        Me.PicLevel.TabIndex = 8
        Me.PicLevel.TabStop = False
        '
        'mouse
        '
        Me.mouse.BackColor = System.Drawing.Color.Transparent
        Me.mouse.Image = CType(resources.GetObject("mouse.Image"), System.Drawing.Image)
        Me.mouse.Location = New System.Drawing.Point(8, 392)
        Me.mouse.Name = "mouse"
        Me.mouse.Size = New System.Drawing.Size(32, 24)
        Me.mouse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mouse.TabIndex = 13
        Me.mouse.TabStop = False
        '
        'cabinet
        '
        Me.cabinet.BackColor = System.Drawing.Color.Transparent
        Me.cabinet.Image = CType(resources.GetObject("cabinet.Image"), System.Drawing.Image)
        Me.cabinet.Location = New System.Drawing.Point(56, 368)
        Me.cabinet.Name = "cabinet"
        Me.cabinet.Size = New System.Drawing.Size(48, 88)
        Me.cabinet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cabinet.TabIndex = 14
        Me.cabinet.TabStop = False
        '
        'monitor
        '
        Me.monitor.BackColor = System.Drawing.Color.Transparent
        Me.monitor.Image = CType(resources.GetObject("monitor.Image"), System.Drawing.Image)
        Me.monitor.Location = New System.Drawing.Point(0, 448)
        Me.monitor.Name = "monitor"
        Me.monitor.Size = New System.Drawing.Size(64, 56)
        Me.monitor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.monitor.TabIndex = 15
        Me.monitor.TabStop = False
        '
        'tastiera
        '
        Me.tastiera.BackColor = System.Drawing.Color.Transparent
        Me.tastiera.Image = CType(resources.GetObject("tastiera.Image"), System.Drawing.Image)
        Me.tastiera.Location = New System.Drawing.Point(8, 336)
        Me.tastiera.Name = "tastiera"
        Me.tastiera.Size = New System.Drawing.Size(88, 32)
        Me.tastiera.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tastiera.TabIndex = 10
        Me.tastiera.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem4, Me.MenuItem9})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3})
        Me.MenuItem1.Text = "&Partita"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "&Nuova"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "&Esci"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem8})
        Me.MenuItem4.Text = "&Portfolio"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Text = "&Diploma"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.Text = "&Albo"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 2
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem10, Me.MenuItem6})
        Me.MenuItem9.Text = "&Info"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 0
        Me.MenuItem10.Text = "&Leggimi"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "&About"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Aqua
        Me.ClientSize = New System.Drawing.Size(1008, 577)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.monitor, Me.PicLevel, Me.Button2, Me.Spelonca, Me.TabControl1, Me.mouse, Me.cabinet, Me.tastiera})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "BitLandia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    'Stato degli interruttori dei circuiti: 1 e 2 per l'OR, 3 e 4 per l'AND.
    Private interruttore(4) As Boolean

    ''' <summary>
    ''' Fills the letter table, then syncs the circuit pictures. Without that sync, both pictures of
    ''' each Spento/Acceso pair and of each lamp pair would show at once as laid out.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Prontuario.Text = ""
        ' Asc("a") is 97 and Asc("z") is 122, giving 26 lines from "a = 97" to "z = 122", each
        ' ending in CR LF.
        For codice As Integer = Asc("a") To Asc("z")
            Prontuario.Text &= Chr(codice) & " = " & codice & vbCrLf
        Next
        ' All entries of interruttore are False at this point, so every switch and both lamps
        ' start off.
        Circuiti()
    End Sub

    ''' <summary>
    ''' Stores the entered identity and closes the entry panel.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' An empty TextBox3 leaves Nome at its previous value. Cognome, by contrast, is
        ' overwritten even with an empty string.
        If TextBox3.Text <> "" Then Nome = TextBox3.Text
        Cognome = TextBox2.Text
        ' If neither radio button is checked, Maschio becomes False, the same as choosing
        ' "femmina".
        Maschio = RadioButton4.Checked
        Label7.Text = ComboBox1.Text
        Panel5.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the byte currently set on CtlBall1 as text.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        NumDisp.Text = CtlBall1.NumByte
    End Sub

    ''' <summary>
    ''' Val reads the leading number of the text. "12abc" gives 12, "abc" gives 0, 300 is capped to
    ''' 256, and -5 is raised to -1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' 256 and -1 light nothing, as any number outside 0 to 255, and fit DaiByte's Short.
        CtlBall2.DaiByte(Math.Max(-1, Math.Min(Val(TextBox1.Text), 256)))
    End Sub

    ''' <summary>
    ''' The labels always show each control's byte, even for a channel switched off. Only the swatch
    ''' colour honours the Spegni buttons.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        redLbl.Text = RedBall.NumByte
        greenLbl.Text = GreenBall.NumByte
        blueLbl.Text = BlueBall.NumByte
        ' For example, red 255, green 128 with Spegni checked, and blue 64 give a swatch of (255,
        ' 0, 64).
        Pictavolozza.BackColor = Color.FromArgb(IIf(SpegniRosso.Checked, 0, RedBall.NumByte), IIf(SpegniVerde.Checked, 0, GreenBall.NumByte), IIf(SpegniBlu.Checked, 0, BlueBall.NumByte))
    End Sub

    ''' <summary>
    ''' Converts CtlBall3's byte to a character and appends it to Display. For example, 97 gives
    ''' "a", the same pairing listed in Prontuario.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        CharAsci.Text = Chr(CtlBall3.NumByte)
        ' Display lies under PictureBox6 and Prontuario until it is brought to the front.
        Display.Visible = True
        Display.BringToFront()
        Display.Text &= CharAsci.Text
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The empty check is needed because Substring with length -1 would throw on an empty
        ' Display. Each press removes one character.
        If Display.Text <> "" Then Display.Text = Display.Text.Substring(0, Display.Text.Length - 1)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Clears every typed character at once, while Button9 removes only the last one.
        Display.Text = ""
    End Sub

    ' Either picture of a pair turns its switch on or off, as CtlBall toggles a lamp.
    Private Sub Interruttore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spento1.Click, Acceso1.Click, Spento2.Click, Acceso2.Click, Spento3.Click, Acceso3.Click, Spento4.Click, Acceso4.Click
        ' Name is read late-bound from sender and converted to Integer. "Acceso3" gives 3, so
        ' Spento3 and Acceso3 flip the same switch, and entry 0 of interruttore is never used.
        Dim n As Integer = sender.Name.Substring(6)
        interruttore(n) = Not interruttore(n)
        ' Both circuits are redrawn after every toggle, so the lamps always match the current
        ' switches.
        Circuiti()
    End Sub

    ' The OR lamp is lit while switch 1 or 2 is on, the AND lamp while 3 and 4 both are.
    Private Sub Circuiti()
        ' Slot 0 is Nothing so the array index equals both the switch number and the digit in the
        ' control name. The loop starts at 1 and never touches it.
        Dim spenti As PictureBox() = {Nothing, Spento1, Spento2, Spento3, Spento4}
        Dim accesi As PictureBox() = {Nothing, Acceso1, Acceso2, Acceso3, Acceso4}
        For n As Integer = 1 To 4
            ' Each pair lies at one location, so showing exactly one picture makes the switch
            ' appear to flip.
            spenti(n).Visible = Not interruttore(n)
            accesi(n).Visible = interruttore(n)
        Next
        ' For example, switch 1 on and switch 2 off shows PictureBox4 and hides PictureBox3.
        PictureBox4.Visible = interruttore(1) Or interruttore(2)
        PictureBox3.Visible = Not (interruttore(1) Or interruttore(2))
        ' Switch 3 on and switch 4 off leaves PictureBox9 showing. Only both on shows
        ' PictureBox10.
        PictureBox10.Visible = interruttore(3) And interruttore(4)
        PictureBox9.Visible = Not (interruttore(3) And interruttore(4))
    End Sub

    ''' <summary>
    ''' Reopens the entry form on the first tab with empty name fields. Switches, Display and the
    ''' stored Nome, Cognome and Maschio are left as they were.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        TextBox3.Text = ""
        TextBox2.Text = ""
        Panel5.Visible = True
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Close goes through the normal closing sequence, and Dispose then releases the timers.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each click creates and shows a new, modeless diploma window, so repeated clicks open
    ''' several.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Dim diploma As New diploma
        diploma.Show()
    End Sub

    ''' <summary>
    ''' Like MenuItem5, each click opens another independent albo window.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim albo As New albo
        albo.Show()
    End Sub

    ''' <summary>
    ''' The relative path resolves against the current working directory, which may differ from the
    ''' executable's folder.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        MessageBox.Show(System.IO.File.ReadAllText("leggimi.txt"), Me.Text)
    End Sub

    ''' <summary>
    ''' ProductVersion comes from the assembly's version attributes and is shown after the form
    ''' title "BitLandia".
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        MessageBox.Show(Me.Text & " " & Application.ProductVersion, Me.Text)
    End Sub

End Class
