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

    ''' <summary>
    ''' Answers the print dialog and the preview through their buttons, as a user does: the
    ''' print dialog's OK button, then, once the preview has drawn its pages, its Print button
    ''' (the first of its tool bar). A preview still open after its Print button is noted and
    ''' closed.
    ''' </summary>
    Private Class ButtonAnswerer
        Implements IDisposable
        Private WithEvents Timer As New Timer() With {.Interval = 100}
        Private Pressed As Form
        Public PrintButtonIgnored As Boolean

        Public Sub New()
            Timer.Start()
        End Sub

        Private Shared Function Buttons(ByVal parent As Control) As IEnumerable(Of Button)
            Return parent.Controls.OfType(Of Button)().Concat(parent.Controls.Cast(Of Control)().SelectMany(AddressOf Buttons))
        End Function

        Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
            If Pressed IsNot Nothing AndAlso Not Pressed.Visible Then Pressed = Nothing
            For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If Not (form.Modal AndAlso form.Visible) Then Continue For
                If form Is Pressed Then
                    PrintButtonIgnored = True
                    form.DialogResult = DialogResult.Cancel
                ElseIf TypeOf form Is PrintPreviewDialog Then
                    form.Refresh()
                    Dim bar As ToolBar = form.Controls.OfType(Of ToolBar)().First()
                    GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(bar, {New ToolBarButtonClickEventArgs(bar.Buttons(0))})
                    Pressed = form
                Else
                    Buttons(form).First(Function(b) b.Text = "OK").PerformClick()
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Timer.Stop()
            Timer.Dispose()
        End Sub
    End Class

    ''' <summary>Runs a print job, answering the dialogs through their buttons; returns the pages
    ''' of the one PDF printed, as images at 50 dpi (under Mono the pages are printed as images).</summary>
    Private Function PrintedPages(ByVal job As Action) As List(Of Bitmap)
        IO.Directory.CreateDirectory(PdfFolder)
        Dim before As New HashSet(Of String)(IO.Directory.GetFiles(PdfFolder, "*.pdf"))
        Dim answer As New ButtonAnswerer()
        job()
        answer.Dispose()
        Assert.False(answer.PrintButtonIgnored)
        ' Each job sent has been written once the queue is empty.
        For tries As Integer = 1 To 120
            Threading.Thread.Sleep(500)
            Dim queue As Process = Process.Start(New ProcessStartInfo("lpstat", "-o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            If queue.StandardOutput.ReadToEnd().Trim() = "" Then Exit For
        Next
        Dim printed As String = Assert.Single(IO.Directory.GetFiles(PdfFolder, "*.pdf").Where(Function(f) Not before.Contains(f)))
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "galdavio-print-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Process.Start("pdftoppm", "-r 50 -png """ & printed & """ """ & IO.Path.Combine(folder, "page") & """").WaitForExit()
        Dim pages As List(Of Bitmap) = IO.Directory.GetFiles(folder).OrderBy(Function(f) f).Select(Function(f) New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(f)))).ToList()
        IO.Directory.Delete(folder, True)
        Return pages
    End Function

    ''' <summary>Whether the page has dark marks (text, lines) between the given fractions of its
    ''' width and height.</summary>
    Private Function Marked(ByVal page As Bitmap, ByVal left As Double, ByVal top As Double, ByVal right As Double, ByVal bottom As Double) As Boolean
        For y As Integer = CInt(top * page.Height) To CInt(bottom * page.Height) - 1
            For x As Integer = CInt(left * page.Width) To CInt(right * page.Width) - 1
                If page.GetPixel(x, y).R < 128 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub PatientPageIsPreviewedAndPrintedOnOnePageEachTime()
        Dim main As galdavio.frmMain = StartWithReadings(2)
        For Each time As Integer In {1, 2}
            Dim pages As List(Of Bitmap) = PrintedPages(Sub() main.btnPrint.PerformClick())
            Assert.Equal(1, pages.Count)
            ' Landscape: the date at the header's right end, the patient panel's fields below it.
            Assert.True(Marked(pages(0), 0.85, 0.12, 0.95, 0.19))
            Assert.True(Marked(pages(0), 0.1, 0.25, 0.9, 0.9))
        Next
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub GraphPageIsPrintedWithThePatientBand()
        Dim main As galdavio.frmMain = StartWithReadings(2)
        main.btnGraph.PerformClick()
        Dim pages As List(Of Bitmap) = PrintedPages(Sub() main.btnPrint.PerformClick())
        Assert.Equal(1, pages.Count)
        ' The patient's names in the band, the graphs below it.
        Assert.True(Marked(pages(0), 0.2, 0.19, 0.4, 0.3))
        Assert.True(Marked(pages(0), 0.35, 0.45, 0.9, 0.94))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub ReadingsArePrintedWithTheirAveragesOverTwoPagesAfterAnotherPrint()
        Dim main As galdavio.frmMain = StartWithReadings(30)
        Assert.Single(PrintedPages(Sub() main.btnPrint.PerformClick()))
        main.btnTable.PerformClick()
        Dim print As galdavio.frmPrint = galdavio.My.MyProject.Forms.frmPrint
        print.Show()
        print.rbOne.Checked = True
        Dim pages As List(Of Bitmap) = PrintedPages(Sub() print.btnPrint.PerformClick())
        Assert.Equal(2, pages.Count)
        ' The averages under the band, the last column's title at the table's right end, rows on page 2.
        Assert.True(Marked(pages(0), 0.1, 0.28, 0.5, 0.37))
        Assert.True(Marked(pages(0), 0.84, 0.382, 0.9, 0.392))
        Assert.True(Marked(pages(1), 0.1, 0.4, 0.5, 0.5))
        CloseMainForm()
    End Sub
End Class
