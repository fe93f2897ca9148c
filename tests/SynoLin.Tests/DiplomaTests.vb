Public Class DiplomaTests
    ' Where the PDF printer that .ci/run and the README's setup make default writes its files.
    Private Const CartellaPdf As String = "/tmp/cups-pdf-out"

    ''' <summary>Runs azione once, from the message loop of the dialog that the next call opens.</summary>
    Private Shared Sub Dopo(ByVal azione As Action)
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
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "images", "peedy.jpg"), "images/peedy.jpg")
            Dim prima As String() = IO.Directory.CreateDirectory(CartellaPdf).GetFiles().Select(Function(f) f.FullName).ToArray()
            diploma.Show()
            Dopo(Sub() Application.OpenForms.OfType(Of PrintPreviewDialog)().Single().Close())
            diploma.MenuItem2.PerformClick()
            Dopo(Sub() Application.OpenForms.Cast(Of Form)().Last().AcceptButton.PerformClick())
            diploma.MenuItem3.PerformClick()

            ' The printer writes the PDF a little after Print returns; it is whole once it ends with %%EOF.
            Dim nuovi As String() = {}
            For attesa As Integer = 1 To 300
                nuovi = IO.Directory.GetFiles(CartellaPdf).Except(prima).ToArray()
                If nuovi.Length > 0 AndAlso IO.File.ReadAllText(nuovi(0)).TrimEnd().EndsWith("%%EOF") Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Dim pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & nuovi.Single() & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.Contains("Anna Verdi", pdftotext.StandardOutput.ReadToEnd())
        End Using
    End Sub
End Class
