Imports System.Text.RegularExpressions

Public Class OutputTests

    <Fact>
    Public Sub DruckeRangliste_PrintsThePlayersWithTheirPoints()
        ' The PDFs that are already there are noted, so that only the one this print makes is
        ' read.
        Dim before = PdfFiles()
        Using frm = TestForm.OpenWithRound()
            TestForm.Score(frm)

            frm.btnRangPrint.PerformClick()
        End Using

        Dim text = PdfText(before)
        Assert.Contains("Vorname", text)
        ' pdftotext with -layout keeps each printed line together, with spaces between the
        ' columns.
        Assert.Matches(New Regex("Carla\s+2"), text)
        Assert.Matches(New Regex("Bernd\s+1"), text)
    End Sub

    <Fact>
    Public Sub Drucken_GoesOnToAFurtherPage_EveryRowOnce()
        Dim ds As New dsBuLiDB
        For i = 1 To 90
            ds.Tippgeber.AddTippgeberRow("Spieler" & i, "Muster")
        Next
        ' The 90 Tippgeber go straight into the data file, and Show, unlike Open, does not delete
        ' it.
        ds.WriteXml(TestForm.DataFile)
        Dim before = PdfFiles()
        Using frm = TestForm.Show()
            frm.btnRangPrint.PerformClick()
        End Using

        ' pdftotext puts a form feed between pages, and the blank piece after the last one is
        ' dropped.
        Dim pages = PdfText(before).Split(ChrW(12)).Where(Function(p) p.Trim() <> "").ToList()
        Assert.Equal(2, pages.Count)
        ' PrintPage draws the header on every page before any rows.
        Assert.All(pages, Sub(p) Assert.StartsWith("Vorname", p.TrimStart()))
        ' nextRow only advances once a line is drawn, so each name must appear exactly once across
        ' both pages; both sides are sorted as strings.
        Assert.Equal(Enumerable.Range(1, 90).Select(Function(i) "Spieler" & i).OrderBy(Function(n) n),
                     Regex.Matches(String.Concat(pages), "Spieler\d+").Cast(Of Match).Select(Function(m) m.Value).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub ExportErgebnisse_WritesTheGridToTheSheet()
        ' The file is deleted so that a file left by an earlier run cannot pass the test.
        Dim sheet = IO.Path.Combine(IO.Path.GetTempPath(), "ExcelExport.tsv")
        IO.File.Delete(sheet)
        Using frm = TestForm.OpenWithRound()
            ' A 2:1 result gives 3 points to the home side and 0 to the guest, and 1:1 gives 1
            ' point each.
            TestForm.EnterResult(frm, TestForm.AddFixture(frm, "A", "B"), 2, 1)
            TestForm.EnterResult(frm, TestForm.AddFixture(frm, "B", "C"), 1, 1)
            frm.tpBuLi.SelectedTab = frm.tpErgebnisse
            Application.DoEvents()

            frm.btnErgExport.PerformClick()
        End Using

        Assert.Equal({String.Join(vbTab, "Begegnung", "Heim", "Gast", "Punkte-Heim", "Punkte-Gast"),
                      String.Join(vbTab, "A : B", "2", "1", "3", "0"),
                      String.Join(vbTab, "B : C", "1", "1", "1", "1")},
                     IO.File.ReadAllLines(sheet))
    End Sub

    Private ReadOnly PdfFolder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    Private Function PdfFiles() As String()
        ' A missing folder counts as no PDFs.
        Return If(IO.Directory.Exists(PdfFolder), IO.Directory.GetFiles(PdfFolder, "*.pdf"), {})
    End Function

    ''' <summary>The text of the PDF that CUPS-PDF writes after the files in before.</summary>
    Private Function PdfText(before As String()) As String
        Dim pdf As String = Nothing
        ' The loop polls up to 60 times, 500 ms apart, which is 30 seconds, for a new PDF with
        ' content.
        For i = 1 To 60
            pdf = PdfFiles().Except(before).FirstOrDefault()
            If pdf IsNot Nothing AndAlso New IO.FileInfo(pdf).Length > 0 Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(pdf)
        ' A PDF with content may still be being written, so the test waits one more second before
        ' reading it.
        Threading.Thread.Sleep(1000)
        ' The argument "-" sends the text to standard output, which is read to the end before
        ' WaitForExit, so a full pipe cannot stall the process.
        Using p = Process.Start(New ProcessStartInfo("pdftotext", $"-layout ""{pdf}"" -") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text
        End Using
    End Function

End Class
