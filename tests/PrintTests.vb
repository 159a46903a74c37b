''' <summary>
''' Printing through btnPrint: the patient page, the graph page and (through frmPrint) the
''' readings, previewed and then printed on the default printer. The tests expect the stand-in
''' printer of the README (cups-pdf), which writes each job as a PDF into ~/PDF.
''' </summary>
Public Class PrintTests
    Private Shared ReadOnly PdfFolder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    Private Function StartWithReadings(ByVal count As Integer) As galdavio.frmMain
        FreshDatabase()
        CopyPictures()
        Dim data As New galdavio.PatientDataSet1()
        data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Update(data.Patient)
        For i As Integer = 1 To count
            data.BP.AddBPRow(i, "P1", "202501" & (i Mod 28 + 1).ToString("00"), "0800", 110 + i, 70 + i, 60, "", "", "", "", 90, "", "", "2025", "01", "", "", "")
        Next
        Call New galdavio.PatientDataSet1TableAdapters.BPTableAdapter().Update(data.BP)
        Return StartMainForm(keepDatabase:=True)
    End Function

    ''' <summary>Runs a print job, answering the print dialog and the preview with OK; returns
    ''' the printed PDF's text, pages separated by form feeds.</summary>
    Private Function PrintedText(ByVal job As Action, ByVal answer As DialogAnswerer) As String
        IO.Directory.CreateDirectory(PdfFolder)
        Dim before As New HashSet(Of String)(IO.Directory.GetFiles(PdfFolder, "*.pdf"))
        job()
        answer.Dispose()
        Dim printed As String = Nothing
        Dim size As Long = -1
        For tries As Integer = 1 To 120
            Threading.Thread.Sleep(500)
            printed = IO.Directory.GetFiles(PdfFolder, "*.pdf").FirstOrDefault(Function(f) Not before.Contains(f))
            If printed IsNot Nothing Then
                If New IO.FileInfo(printed).Length = size AndAlso size > 0 Then Exit For
                size = New IO.FileInfo(printed).Length
            End If
        Next
        Assert.NotNull(printed)
        Dim text As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & printed & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim result As String = text.StandardOutput.ReadToEnd()
        text.WaitForExit()
        Return result
    End Function

    <Fact>
    Public Sub PatientPageIsPreviewedAndPrintedOnOnePage()
        Dim main As galdavio.frmMain = StartWithReadings(2)
        Dim answer As New DialogAnswerer(DialogResult.OK)
        Dim text As String = PrintedText(Sub() main.btnPrint.PerformClick(), answer)
        Assert.Equal(2, answer.Seen.Count)
        Assert.Equal(1, text.Count(Function(c) c = vbFormFeed))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub GraphPageIsPrintedWithThePatientBand()
        Dim main As galdavio.frmMain = StartWithReadings(2)
        main.btnGraph.PerformClick()
        Dim text As String = PrintedText(Sub() main.btnPrint.PerformClick(), New DialogAnswerer(DialogResult.OK))
        Assert.Equal(1, text.Count(Function(c) c = vbFormFeed))
        Assert.Contains("Ann", text)
        Assert.Contains("P1", text)
        Assert.Contains("All readings", text)
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub ReadingsArePrintedWithTheirAveragesOverTwoPages()
        Dim main As galdavio.frmMain = StartWithReadings(30)
        main.btnTable.PerformClick()
        Dim print As galdavio.frmPrint = galdavio.My.MyProject.Forms.frmPrint
        print.Show()
        print.rbOne.Checked = True
        Dim text As String = PrintedText(Sub() print.btnPrint.PerformClick(), New DialogAnswerer(DialogResult.OK))
        Assert.Equal(2, text.Count(Function(c) c = vbFormFeed))
        ' SYS 111 to 140: average 125.5 rounds to 126, minimum 111, maximum 140.
        Assert.Matches("126\s+111\s+140", text)
        CloseMainForm()
    End Sub
End Class
