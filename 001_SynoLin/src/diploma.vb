''' <summary>
''' Congratulates the player by drawing Nome in shadowed text on the form when it loads, and adds
''' the line "Nome Cognome" to the albo file once. It also builds a one-page landscape certificate
''' through a single shared PrintDocument, which both the preview and the print menu items use. The
''' Load handler sets landscape orientation before any printing, and pdoc_PrintPage relies on that
''' flag to swap the page's width and height. Preview and print each reset the document's print
''' controller before use.
''' </summary>
Public Class diploma
    Private Const SizeToText As Int32 = 2
    Private Const AutoHide As Int32 = 4
    Private Const AutoPace As Int32 = 8
    Private Azione As Integer
    ''' <summary>
    ''' A relative path, so it resolves against the process's current working directory rather than
    ''' the executable's folder.
    ''' </summary>
    Private FileName As String = ".\albo"
    ''' <summary>
    ''' WithEvents lets the Handles clause attach pdoc_PrintPage, so previewing and printing both
    ''' render through that one handler.
    ''' </summary>
    Private WithEvents pdoc As New System.Drawing.Printing.PrintDocument

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

    Private Sub pdoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pdoc.PrintPage
        Dim bg As Graphics
        ' This Graphics belongs to the form on screen and is used only to measure the name. Clear
        ' also wipes whatever Load drew on the form.
        bg = Me.CreateGraphics()
        bg.Clear(Color.White)

        e.Graphics.DrawString("ICS di Pratofiorito (ZZ) * Anno scolastico 2003 - 2004", New Font("Garamond", 20, FontStyle.Bold), Brushes.Blue, 250, 50)
        e.Graphics.DrawString("CORSO DI INFORMATICA", New Font("Garamond", 24, FontStyle.Italic), Brushes.Blue, 380, 85)
        e.Graphics.DrawString("Livello Base", New Font("Garamond", 18, FontStyle.Bold), Brushes.Green, 520, 115)
        e.Graphics.DrawString("BitLandia", New Font("Jokerman", 75, FontStyle.Italic), Brushes.Firebrick, 200, 170)
        e.Graphics.DrawString("Si attesta che ", New Font("Garamond", 22, FontStyle.Italic), Brushes.Blue, 300, 330)

        e.Graphics.DrawString("Possiede una conoscenza di base sul funzionamento del Computer", New Font("Garamond", 22, FontStyle.Italic), Brushes.Blue, 180, 490)

        e.Graphics.DrawString("Il Dirigente Scolastico", New Font("Garamond", 14, FontStyle.Bold), Brushes.Black, 720, 620)
        e.Graphics.DrawString("Il Docente del Corso", New Font("Garamond", 14, FontStyle.Bold), Brushes.Black, 120, 620)
        e.Graphics.DrawString(Format(Now, "d/M/yyyy"), New Font("Garamond", 14, FontStyle.Bold), Brushes.Black, 450, 650)

        ' The image file is read from a relative path each time a page is rendered.
        e.Graphics.DrawImage(System.Drawing.Image.FromFile("images/peedy.jpg"), New Rectangle(850, 60, 171, 138))
        Dim TextBrush As Brush = Brushes.Red
        Dim TextBrush1 As Brush = Brushes.Aqua
        Dim TextFont As New Font("Garamond", 48, FontStyle.Regular)

        Dim PrintHeight As Integer
        Dim PrintWidth As Integer
        Dim PrintX As Integer
        Dim PrintY As Integer
        With pdoc.DefaultPageSettings
            ' PaperSize reports portrait dimensions whatever the orientation, so the printable
            ' area is computed portrait-wise and swapped below. For example, 850x1100 paper with
            ' 100 margins gives a width of 650 and a height of 900, which become 900 wide and 650
            ' high in landscape.
            PrintHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            PrintWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
            PrintX = .Margins.Left
            PrintY = .Margins.Top
        End With

        If pdoc.DefaultPageSettings.Landscape Then
            Dim t As Integer = PrintHeight
            PrintHeight = PrintWidth
            PrintWidth = t
        End If

        Dim text As String = Nome & " " & Cognome

        Dim sizeT As SizeF
        ' The text is measured with screen metrics, so the printed width can differ slightly from
        ' this size.
        sizeT = bg.MeasureString(text, TextFont)
        bg.Dispose()
        ' Centres the name horizontally within the margins, e.g. (900 - 400) / 2 + 100 = 350. The
        ' vertical value ignores PrintY and adds 100: (650 - 75) / 2 + 100 = 387.5, placing the
        ' name between "Si attesta che" at 330 and the line at 490.
        Dim xT As Single = PrintX + (PrintWidth - sizeT.Width) / 2
        Dim yT As Single = ((PrintHeight - sizeT.Height) / 2) + 100

        Dim i As Integer
        ' Draws six red copies, stepping from 5 units down-left to 0, then an aqua copy on top at
        ' the base position, which produces a drop shadow.
        For i = 5 To 0 Step -1
            e.Graphics.DrawString(text, TextFont, TextBrush, xT - i, yT + i)

        Next
        e.Graphics.DrawString(text, TextFont, TextBrush1, xT, yT)


        ' The certificate is always a single page.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Drawing on a Graphics from CreateGraphics is not kept: the next repaint of the form erases
    ''' it.
    ''' </summary>
    Private Sub diploma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim bg As Graphics
        bg = Me.CreateGraphics()
        Dim TextBrush As Brush = Brushes.Red
        Dim TextBrush1 As Brush = Brushes.Aqua
        Dim TextFont As New Font("Garamond", 48, FontStyle.Regular)
        Dim txt As String = Nome

        Dim size As SizeF
        size = bg.MeasureString(txt, TextFont)
        Label1.Text = "Complimenti, " & Nome & "!"
        ' Centres using the form's outer size, borders and title bar included, so the name sits
        ' slightly off the client-area centre.
        Dim x As Single = (Me.Width - size.Width) / 2
        Dim y As Single = (Me.Height - size.Height) / 2

        Dim i As Integer
        For i = 5 To 0 Step -1
            bg.DrawString(txt, TextFont, TextBrush, x - i, y + i)

        Next
        bg.DrawString(txt, TextFont, TextBrush1, x, y)
        bg.Dispose()

        ' PrintPage swaps width and height only when this flag is set.
        pdoc.DefaultPageSettings.Landscape = True

        ' The player enters the albo once, as the line 'Nome Cognome'.
        Dim giocatore As String = Nome & " " & Cognome
        ' OrElse skips reading the file when it does not exist. The match is an exact,
        ' case-sensitive comparison against whole lines, so a different spelling adds a new entry.
        ' AppendAllLines creates the file if it is missing.
        If Not System.IO.File.Exists(FileName) OrElse Array.IndexOf(System.IO.File.ReadAllLines(FileName), giocatore) < 0 Then
            System.IO.File.AppendAllLines(FileName, {giocatore})
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        Dim PP As New PrintPreviewDialog()
        Try
            ' An earlier preview leaves pdoc with its own controller, which would take this preview's
            ' pages and leave it empty.
            pdoc.PrintController = New System.Drawing.Printing.StandardPrintController
            PP.Document = pdoc
            PP.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Runs after the Try block, so the dialog is disposed whether or not the preview failed.
        PP.Dispose()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click

        Dim PD As New PrintDialog()
        PD.Document = pdoc
        ' Printer settings chosen in the dialog apply directly to pdoc, because the dialog edits
        ' that same document.
        If PD.ShowDialog() = DialogResult.OK Then
            ' A preview leaves pdoc with its own controller, which prints nothing.
            pdoc.PrintController = New System.Drawing.Printing.StandardPrintController
            pdoc.Print()
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim albo As New albo
        ' Shown modelessly, so the diploma form stays usable while the albo window is open.
        albo.Show()
    End Sub

    Private Sub Conclusione()

        Dim bg As Graphics
        bg = Me.CreateGraphics()

        Dim TextBrush As Brush = Brushes.Red
        Dim TextBrush1 As Brush = Brushes.Aqua
        Dim TextFont As New Font("Garamond", 48, FontStyle.Regular)
        Dim txt As String = Nome

        Dim size As SizeF
        size = bg.MeasureString(txt, TextFont)
        ' Uses the same centring as Load, but sets no label text.
        Dim x As Single = (Me.Width - size.Width) / 2
        Dim y As Single = (Me.Height - size.Height) / 2


        Dim i As Integer
        For i = 5 To 0 Step -1
            bg.DrawString(Nome, TextFont, TextBrush, x - i, y + i)

        Next
        bg.DrawString(Nome, TextFont, TextBrush1, x, y)
    End Sub
End Class
