''' <summary>
''' The three exports to Word (the Word stand-in writes the document as plain text): the patient
''' card (btnDoc), the graph report (btnP2Doc) and the readings (Button21, frmTranDOC).
''' </summary>
Public Class WordExportTests
    ''' <summary>
    ''' The constructor deletes this fixed file before each test, so its presence and contents come
    ''' only from that test's export.
    ''' </summary>
    Private ReadOnly Chosen As String = IO.Path.Combine(IO.Path.GetTempPath(), "galdavio-word-export.doc")

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a fresh database
    ''' holding one patient with its card fields and three readings.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
        IO.File.Delete(Chosen)
        Dim data As New galdavio.PatientDataSet1()
        ' The positional values go to the columns after the first. The card assertions expect the
        ' fifth value, "Lee", under "Given name".
        Dim patient As galdavio.PatientDataSet1.PatientRow = data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        patient.Addr = "1 High Street"
        patient.Telephone = "555-0101"
        patient.Email = "ann@example.org"
        patient.Weigh = "61"
        patient.Height = "165"
        patient.Remark = "Takes her readings at home"
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Update(data.Patient)
        ' The readings are numbered 1 to 3 and dated 2, 3 and 4 January 2025. All three average
        ' SYS 133.67, DIA 86.67 and pulse 65, which are expected as 134, 87 and 65.
        AddReading(data, "20250102", "0800", 120, 80, 60)
        AddReading(data, "20250103", "0900", 131, 85, 65)
        AddReading(data, "20250104", "2000", 150, 95, 70)
        Call New galdavio.PatientDataSet1TableAdapters.BPTableAdapter().Update(data.BP)
    End Sub

    <Fact>
    Public Sub PatientCardIsWrittenToTheChosenFile()
        Dim main As galdavio.frmMain = StartMainForm(keepDatabase:=True)
        ' ExportUser must exist before the click, because its timer answers the save dialog that
        ' the click opens and types Chosen into it.
        Using New ExportUser(Chosen)
            main.btnDoc.PerformClick()
        End Using
        CloseMainForm()
        Dim card As String = IO.File.ReadAllText(Chosen)
        ' The card is expected with the logo as a picture marker, "label | value" lines, weight
        ' and height on one line, and the remark after "Remark: /".
        Assert.Contains("[picture galdaviologo.jpg]", card)
        Assert.Contains("Patient ID | P1", card)
        Assert.Contains("Given name | Lee", card)
        Assert.Contains("Address | 1 High Street", card)
        Assert.Contains("Weigh(kg): 61 | Height(cm): 165", card)
        Assert.Contains("Remark: / Takes her readings at home", card)
    End Sub

    <Fact>
    Public Sub GraphReportIsWrittenToTheChosenFile()
        Dim main As galdavio.frmMain = StartMainForm(keepDatabase:=True)
        main.btnGraph.PerformClick()
        Using New ExportUser(Chosen)
            main.btnP2Doc.PerformClick()
        End Using
        CloseMainForm()
        Dim report As String = IO.File.ReadAllText(Chosen)
        Assert.Contains("Patient ID | P1", report)
        Assert.Contains("Given name | Lee", report)
        Assert.Contains("All readings /", report)
        ' The graph report is expected to contain a pasted picture after the "All readings /"
        ' heading and the patient lines.
        Assert.Contains("[picture pasted", report)
    End Sub

    <Fact>
    Public Sub ChosenReadingsAreWrittenWithTheirAverages()
        Dim main As galdavio.frmMain = StartMainForm(keepDatabase:=True)
        main.btnTable.PerformClick()
        Using New ExportUser(Chosen, Sub(export As galdavio.frmTranDOC)
                                        export.rbFrom.Checked = True
                                        ' The range runs from the second reading to the third, so
                                        ' the export should number those two as 1 and 2 and leave
                                        ' out the 120/80/60 reading.
                                        export.cboFrom.SelectedIndex = 1
                                        export.cboTo.SelectedIndex = 2
                                        export.btnTranDoc.PerformClick()
                                    End Sub)
            main.Button21.PerformClick()
        End Using
        CloseMainForm()
        Dim readings As String = IO.File.ReadAllText(Chosen)
        Assert.DoesNotContain("| 120 |", readings)
        Assert.Contains("1 | 03/01/2025 | 09:00 | 131 | 85 | 65 |", readings)
        Assert.Contains("2 | 04/01/2025 | 20:00 | 150 | 95 | 70 |", readings)
        ' The averages of the two chosen readings are SYS (131+150)/2 = 140.5 shown as 141, DIA
        ' (85+95)/2 = 90, and pulse (65+70)/2 = 67.5 shown as 68.
        Assert.Contains("SYS=141  DIA=90  Pulse=68", readings)
    End Sub

    <Fact>
    Public Sub ReadingsExportTakesAllReadingsAndRefusesARangeEndingBeforeItsStart()
        Dim main As galdavio.frmMain = StartMainForm(keepDatabase:=True)
        main.btnTable.PerformClick()
        ' The ExportUser is kept outside the Using block so its Seen list can be checked after the
        ' timer is disposed.
        Dim refused As ExportUser
        Using answer As New ExportUser(Chosen, Sub(export As galdavio.frmTranDOC)
                                                  export.rbFrom.Checked = True
                                                  ' The range ends at index 1 but starts at index 2,
                                                  ' which is the end-before-start case. The test
                                                  ' expects one message and no file.
                                                  export.cboFrom.SelectedIndex = 2
                                                  export.cboTo.SelectedIndex = 1
                                                  export.btnTranDoc.PerformClick()
                                              End Sub)
            main.Button21.PerformClick()
            refused = answer
        End Using
        Assert.Single(refused.Seen)
        Assert.False(IO.File.Exists(Chosen))

        Using New ExportUser(Chosen, Sub(export As galdavio.frmTranDOC)
                                        ' rbOne exports every reading, so the last one is numbered
                                        ' 3 and the averages are the three-reading ones: 134, 87
                                        ' and 65.
                                        export.rbOne.Checked = True
                                        export.btnTranDoc.PerformClick()
                                    End Sub)
            main.Button21.PerformClick()
        End Using
        CloseMainForm()
        Dim readings As String = IO.File.ReadAllText(Chosen)
        Assert.Contains("3 | 04/01/2025 | 20:00 | 150 |", readings)
        Assert.Contains("SYS=134  DIA=87  Pulse=65", readings)
    End Sub

    Private Shared Sub AddReading(ByVal data As galdavio.PatientDataSet1, ByVal day As String, ByVal time As String, ByVal sys As Integer, ByVal dia As Integer, ByVal pulse As Integer)
        Dim row As galdavio.PatientDataSet1.BPRow = data.BP.NewBPRow()
        ' DATA numbers the readings 1, 2 and 3 in the order they are added, and YEAR is the first
        ' four characters of the yyyyMMdd date.
        row.DATA = data.BP.Count + 1
        row.Patient_ID = "P1"
        row._DATE = day
        row.TIME = time
        row.SYS = sys
        row.DIA = dia
        row.PULSE = pulse
        row.YEAR = day.Substring(0, 4)
        data.BP.Rows.Add(row)
    End Sub
End Class

''' <summary>
''' Acts in the modal windows an export opens as a user would: in the save dialog it types the
''' chosen file name and presses Save; the first other window (the readings export) is handed to
''' inWindow and closed afterwards if still open; a message after it is kept in Seen and closed.
''' </summary>
Friend Class ExportUser
    Implements IDisposable
    Private WithEvents Timer As New Timer() With {.Interval = 50}
    Private ReadOnly FileName As String
    Private ReadOnly InWindow As Action(Of galdavio.frmTranDOC)
    ''' <summary>
    ''' Each modal window handled is recorded in Done, so a window still visible on a later tick,
    ''' such as frmTranDOC while its queued action is pending, is not handled twice.
    ''' </summary>
    Private ReadOnly Done As New List(Of Form)
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(ByVal fileName As String, Optional ByVal inWindow As Action(Of galdavio.frmTranDOC) = Nothing)
        Me.FileName = fileName
        Me.InWindow = inWindow
        Timer.Start()
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.Modal AndAlso form.Visible AndAlso Not Done.Contains(form) Then
                Done.Add(form)
                ' The save dialog is recognised by a combo box whose text ends in ".docx".
                ' Replacing that text with FileName makes Save write to the chosen path.
                Dim name As ComboBox = form.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.Text.EndsWith(".docx"))
                If name IsNot Nothing Then
                    name.Text = FileName
                    form.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                ElseIf TypeOf form Is galdavio.frmTranDOC Then
                    ' Run outside this tick, so that the timer still ticks for the windows it opens.
                    form.BeginInvoke(New Action(Sub()
                                                    ' inWindow must be given whenever the export opens
                                                    ' frmTranDOC, because it is invoked here without a
                                                    ' check.
                                                    InWindow(CType(form, galdavio.frmTranDOC))
                                                    ' If frmTranDOC is still open after the action, for
                                                    ' example after a refused range, it is cancelled so
                                                    ' the Button21 click can return.
                                                    If form.Visible Then form.DialogResult = DialogResult.Cancel
                                                End Sub))
                Else
                    ' Any other modal window is treated as a message: its title is kept in Seen
                    ' and it is closed with OK.
                    Seen.Add(form.Text)
                    form.DialogResult = DialogResult.OK
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stopping the timer here ends its handling of windows, so windows opened after the Using
    ''' block are left alone.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Stop()
        Timer.Dispose()
    End Sub
End Class
