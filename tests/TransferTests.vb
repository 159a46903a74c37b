''' <summary>
''' Readings from the monitor (the stand-in reads them from the file My.Settings.MonitorFile names):
''' btnTransfer runs DoTransfer, which decodes the monitor's frame into frmZone1 and frmZone2.
''' </summary>
Public Class TransferTests
    Implements IDisposable
    Private ReadOnly Readings As String = IO.Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(Readings)
    End Sub

    ''' <summary>Starts the main window with two patients, puts the lines in the monitor (none: no file) and presses btnTransfer.</summary>
    Private Function Transfer(ByVal ParamArray lines() As String) As List(Of String)
        FreshDatabase()
        Dim data As New galdavio.PatientDataSet1()
        data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        data.Patient.Rows.Add(Nothing, "Bo.Kim", "P2", "Bo", "Kim")
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Update(data.Patient)
        StartMainForm(keepDatabase:=True)
        If lines.Length > 0 Then IO.File.WriteAllLines(Readings, lines) Else IO.File.Delete(Readings)
        galdavio.My.Settings.MonitorFile = Readings
        Using answer As New DialogAnswerer(DialogResult.OK)
            galdavio.My.MyProject.Forms.frmMain.btnTransfer.PerformClick()
            Return answer.Seen
        End Using
    End Function

    ''' <summary>The readings frmZone1 holds.</summary>
    Private Shared Function Zone1() As IEnumerable(Of DataRow)
        Return galdavio.My.MyProject.Forms.frmZone1.PatientDataSet1.Temp1.Rows.Cast(Of DataRow)()
    End Function

    <Fact>
    Public Sub ReadingsOfBothZonesAreStoredUnderTheChosenPatientAndShownOnTheTablePage()
        Dim seen As List(Of String) = Transfer("1 2025-03-14 21:05 300 95 72 IHB", "1 2025-03-13 08:30 128 82 64 PC",
                                               "2 2025-03-12 07:00 141 91 101 BBP", "2 2025-02-28 19:45 118 76 55 -", "2 2024-12-31 23:59 122 80 60 HSD")
        Assert.Empty(seen)
        Dim zone1 As galdavio.frmZone1 = galdavio.My.MyProject.Forms.frmZone1
        Dim zone2 As galdavio.frmZone2 = galdavio.My.MyProject.Forms.frmZone2
        Assert.True(zone1.Visible And zone2.Visible)
        Assert.Equal("Memory zone 1: 2 readings", zone1.lblCount.Text)
        Assert.Equal("Memory zone 2: 3 readings", zone2.lblCount.Text)
        zone1.cboID.SelectedItem = "P2"
        zone1.btnSave.PerformClick()
        zone2.cboID.SelectedItem = "P2"
        zone2.btnSave.PerformClick()

        ' Bo Kim's readings on the table page: DATE, TIME, SYS, DIA, PULSE, MAP, IHB, ARR, AFib, PC, TACH, BRAD, HSD.
        Dim main As galdavio.frmMain = galdavio.My.MyProject.Forms.frmMain
        main.PatientDataGridView.CurrentCell = main.PatientDataGridView.Rows(1).Cells(0)
        main.btnTable.PerformClick()
        Dim shown = main.BPDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Skip(1).Take(13).Select(Function(c) c.FormattedValue)))
        Assert.Equal({"31/12/2024|23:59|122|80|60|94|||||||●", "28/02/2025|19:45|118|76|55|90||||||●|",
                      "12/03/2025|07:00|141|91|101|107|||●||●||", "13/03/2025|08:30|128|82|64|97||||●|||",
                      "14/03/2025|21:05|300|95|72|163|●|●|||||"}, shown)
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub YearComesFromTheBaseFromTheYearBitsOrIsInferredFromToday()
        ' All readings dated: the monitor sends a year base (19) and offsets from it.
        Transfer("1 2025-03-14 08:30 120 80 60", "1 2019-12-31 20:00 120 80 60")
        Assert.Equal({"20250314 2025 03 14 11", "20191231 2019 12 31 53"}, Zone1().Select(Function(r) String.Join(" ", r("DATE"), r("YEAR"), r("MONTH"), r("DAY"), r("WEEK"))))

        ' One reading without a year: base 0, seven year bits in the month and day bytes, and the
        ' undated readings (newest first) take this year or, once past today, the year before.
        Dim today As Date = Date.Today, tomorrow As Date = Date.Today.AddDays(1)
        Transfer("1 " & today.ToString("MM-dd") & " 08:30 120 80 60", "1 " & tomorrow.ToString("MM-dd") & " 08:30 120 80 60", "2 2024-02-29 08:30 120 80 60")
        Assert.Equal({today.ToString("yyyyMMdd"), tomorrow.AddYears(-1).ToString("yyyyMMdd")}, Zone1().Select(Function(r) r("DATE").ToString()))
        Dim zone2 As DataRow = galdavio.My.MyProject.Forms.frmZone2.PatientDataSet1.Temp2(0)
        Assert.Equal("20240229 2024 02 29", String.Join(" ", zone2("DATE"), zone2("YEAR"), zone2("MONTH"), zone2("DAY")))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub FlagBitsMarkTheirColumnsAndTheLastIsTheNinthSystolicBit()
        Transfer("1 2025-03-14 08:30 300 95 120 IHB,HSD,MOVEMENT,PC,BBP", "1 2025-03-13 08:30 255 80 50 -")
        Dim marks As Func(Of DataRow, String) = Function(r) String.Join(" ", {"SYS", "map", "IHB", "HSD", "MOVEMENT", "PC", "BBP", "TACH", "BRAD"}.Select(Function(c) If(r.IsNull(c), "-", r(c).ToString())))
        Assert.Equal({"300 163 ● ● ● ● ● ● -", "255 138 - - - - - - ●"}, Zone1().Select(marks))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub AChecksumMismatchIsAskedForAgainAndFourFailTheTransfer()
        ' The first sending arrives damaged; only an answer of &H5B makes the monitor send it again.
        Assert.Empty(Transfer("damaged 1", "1 2025-03-14 08:30 120 80 60"))
        Assert.Equal({"20250314"}, Zone1().Select(Function(r) r("DATE").ToString()))
        Assert.Equal({"galdavio|OK|The data transfer failed."}, Transfer("damaged 4", "1 2025-03-14 08:30 120 80 60"))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub WithoutTheReadingsFileNoDeviceIsFound()
        Assert.Equal({"galdavio|OK|No USB device is detected."}, Transfer())
        CloseMainForm()
    End Sub
End Class
