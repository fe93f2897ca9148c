''' <summary>
''' Checks the diploma window and the albo file it writes to, each inside a new empty current folder
''' from CartellaPropria, so the relative "albo" path starts with no file. The print test drives the
''' modal preview and print dialogs through Dopo. It then waits for the default PDF printer's output
''' and reads its text with pdftotext.
''' </summary>
Public Class DiplomaTests
    ' Where the PDF printer that .ci/run and the README's setup make default writes its files.
    Private Const CartellaPdf As String = "/tmp/cups-pdf-out"

    ''' <summary>Runs azione once, from the message loop of the dialog that the next call opens.</summary>
    Private Shared Sub Dopo(ByVal azione As Action)
        ' Stopping before the action makes the timer fire only once. The 500 ms delay lets the
        ' dialog open before the callback looks for it.
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   azione()
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub OpeningTheDiplomaGreetsThePlayerAndEntersTheAlboOnce()
        Using cartella As New CartellaPropria
            IO.File.WriteAllLines("albo", {"Mario Rossi"})
            Nome = "Anna"
            Cognome = "Verdi"
            ' Opening twice with the same player expects the name after the existing line only
            ' once.
            For volta As Integer = 1 To 2
                Using diploma As New diploma
                    diploma.Show()
                    Assert.Equal("Complimenti, Anna!", diploma.Label1.Text)
                End Using
            Next
            Assert.Equal({"Mario Rossi", "Anna Verdi"}, IO.File.ReadAllLines("albo"))
        End Using
    End Sub

    <Fact>
    Public Sub AlboListsTheNamesInTheFileAndNothingWithoutIt()
        Using cartella As New CartellaPropria
            ' No albo file exists yet in the new folder, so the list must be empty.
            Using albo As New albo
                albo.Show()
                Assert.Equal(0, albo.ListBox1.Items.Count)
            End Using
            IO.File.WriteAllLines("albo", {"Mario Rossi", "Anna Verdi"})
            Using albo As New albo
                albo.Show()
                Assert.Equal({"Mario Rossi", "Anna Verdi"}, albo.ListBox1.Items.Cast(Of String)())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub StampaPrintsTheCertificateAlsoAfterAPreview()
        Nome = "Anna"
        Cognome = "Verdi"
        Using cartella As New CartellaPropria, diploma As New diploma
            IO.Directory.CreateDirectory("images")
            ' Copies the picture from the test's output folder to the relative path
            ' images/peedy.jpg under the new current folder.
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "images", "peedy.jpg"), "images/peedy.jpg")
            ' Notes the files already in the PDF folder, so that only the file made by this print
            ' is read.
            Dim prima As String() = IO.Directory.CreateDirectory(CartellaPdf).GetFiles().Select(Function(f) f.FullName).ToArray()
            diploma.Show()
            ' Each preview shows the page: white pixels on the grey ground.
            Dim documento As Printing.PrintDocument = Nothing
            Dim mostrate As New List(Of Boolean)
            ' Two previews are opened, and both must show white page pixels.
            For volta As Integer = 1 To 2
                Dopo(Sub()
                         Dim anteprima As PrintPreviewDialog = Application.OpenForms.OfType(Of PrintPreviewDialog)().Single()
                         documento = anteprima.Document
                         Using immagine As New Bitmap(anteprima.PrintPreviewControl.Width, anteprima.PrintPreviewControl.Height)
                             anteprima.PrintPreviewControl.DrawToBitmap(immagine, New Rectangle(Point.Empty, immagine.Size))
                             mostrate.Add(Enumerable.Range(0, immagine.Width).Any(Function(x) Enumerable.Range(0, immagine.Height).Any(Function(y) immagine.GetPixel(x, y).ToArgb() = Color.White.ToArgb())))
                         End Using
                         ' Closing the preview ends its modal loop, so PerformClick below can
                         ' return.
                         anteprima.Close()
                     End Sub)
                diploma.MenuItem2.PerformClick()
            Next
            Assert.Equal({True, True}, mostrate)
            ' Presses the accept button of the most recently opened form, which is the dialog that
            ' MenuItem3 opens.
            Dopo(Sub() Application.OpenForms.Cast(Of Form)().Last().AcceptButton.PerformClick())
            diploma.MenuItem3.PerformClick()

            ' The printer writes the PDF a little after Print returns; it is whole once it ends with %%EOF.
            Dim nuovi As String() = {}
            ' Tries up to 300 times, 100 ms apart, which is about 30 seconds in all.
            For attesa As Integer = 1 To 300
                nuovi = IO.Directory.GetFiles(CartellaPdf).Except(prima).ToArray()
                If nuovi.Length > 0 AndAlso IO.File.ReadAllText(nuovi(0)).TrimEnd().EndsWith("%%EOF") Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' With "-" as its output, pdftotext writes the PDF's text to standard output, and that
            ' text must contain the full name.
            Dim pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & nuovi.Single() & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.Contains("Anna Verdi", pdftotext.StandardOutput.ReadToEnd())

            ' The name is centred between the margins, so its aqua copy is centred on the landscape
            ' page, whose width is the paper's height. The preview draws one pixel a page unit.
            Dim controller As New Printing.PreviewPrintController
            ' Prints the preview's own document again into a PreviewPrintController, which gives
            ' the page as a bitmap.
            documento.PrintController = controller
            documento.Print()
            Dim pagina As Bitmap = controller.GetPreviewPageInfo().Single().Image
            Dim colonne As Integer() = Enumerable.Range(0, pagina.Width).Where(Function(x) Enumerable.Range(0, pagina.Height).Any(Function(y) pagina.GetPixel(x, y).ToArgb() = Color.Aqua.ToArgb())).ToArray()
            ' The midpoint of the first and last aqua columns must lie within 15 units of half the
            ' paper height. For Letter paper, which is 1100 high, that is 535 to 565.
            Assert.InRange((colonne.First() + colonne.Last()) / 2, documento.DefaultPageSettings.PaperSize.Height / 2 - 15, documento.DefaultPageSettings.PaperSize.Height / 2 + 15)
        End Using
    End Sub
End Class
