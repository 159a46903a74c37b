''' <summary>
''' The graph page's histogram, correlation and pie charts, the choices that redraw them, and its
''' statistics and comment panels, for a patient with four readings made through the program's
''' data set (see Readings).
''' </summary>
Public Class GraphTableTests
    ' Patient P1's readings: date, time, SYS, DIA, PULSE. Two are in the morning, two in the
    ' evening; the first two fall in week 02 of 2025 and the first three in January.
    Public Shared ReadOnly Readings As Object(,) = {
        {"20250106", "0800", 120, 80, 60},
        {"20250107", "2000", 141, 90, 71},
        {"20250115", "0730", 165, 105, 90},
        {"20250203", "1930", 110, 70, 55}}

    ''' <summary>Starts the program over a fresh database holding patient P1 and the readings.</summary>
    Public Shared Function StartWithReadings(Optional ByVal readings As Object(,) = Nothing) As galdavio.frmMain
        FreshDatabase()
        galdavio.My.Settings.WHO = True
        Dim data As New galdavio.PatientDataSet1()
        data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Update(data.Patient)
        If readings Is Nothing Then readings = GraphTableTests.Readings
        For i As Integer = 0 To readings.GetUpperBound(0)
            AddReading(data.BP, readings(i, 0), readings(i, 1), readings(i, 2), readings(i, 3), readings(i, 4))
        Next
        Call New galdavio.PatientDataSet1TableAdapters.BPTableAdapter().Update(data.BP)
        Return StartMainForm(keepDatabase:=True)
    End Function

    ''' <summary>A reading of P1 with the fields a transfer from the monitor fills.</summary>
    Public Shared Sub AddReading(ByVal bp As galdavio.PatientDataSet1.BPDataTable, ByVal day As String, ByVal time As String, ByVal sys As Integer, ByVal dia As Integer, ByVal pulse As Integer)
        Dim d As New Date(CInt(day.Substring(0, 4)), CInt(day.Substring(4, 2)), CInt(day.Substring(6, 2)))
        Dim row As galdavio.PatientDataSet1.BPRow = bp.NewBPRow()
        row.Patient_ID = "P1"
        row._DATE = day
        row.TIME = time
        row.SYS = sys
        row.DIA = dia
        row.PULSE = pulse
        row.map = Math.Floor((sys - dia) / 3 + dia)
        row.YEAR = day.Substring(0, 4)
        row.MONTH = day.Substring(4, 2)
        row.DAY = day.Substring(6, 2)
        row.WEEK = ((New Date(d.Year, 1, 1).DayOfWeek + d.DayOfYear - 1) \ 7 + 1).ToString("00")
        bp.AddBPRow(row)
    End Sub

    ''' <summary>
    ''' The percentage a histogram bar shows: the length of bar number column (0 = the bottom one)
    ''' of a chart with the given number of bars, as a share of the 0-100 axis.
    ''' </summary>
    Public Shared Function BarPercent(ByVal image As Drawing.Bitmap, ByVal column As Integer, ByVal columns As Integer) As Integer
        Dim plotWidth As Integer = image.Width - 60
        Dim plotHeight As Integer = image.Height - 60
        Dim margin As Integer = plotHeight / (columns + 1)
        Dim y As Integer = plotHeight + 30 - margin * (column + 1) + CInt(margin / 2) + 5
        Dim barColor As Drawing.Color = image.GetPixel(31, y)
        Dim x As Integer = 31
        While x < image.Width AndAlso image.GetPixel(x, y) = barColor
            x += 1
        End While
        If barColor.ToArgb() = Drawing.Color.FromArgb(224, 224, 224).ToArgb() Then Return 0
        Return Math.Round((x - 30) / plotWidth * 100)
    End Function

    ''' <summary>Whether the correlation chart has a dot at SYS/DIA on its axes.</summary>
    Public Shared Function HasDot(ByVal main As galdavio.frmMain, ByVal sys As Integer, ByVal dia As Integer) As Boolean
        Dim image As Drawing.Bitmap = main.PictureBox1.Image
        Dim x As Single = 30 + (image.Width - 60) * 0.6 / main.MaxSYS * sys
        Dim y As Single = Math.Floor(30 + (image.Height - 60) - (image.Height - 60) / main.MaxDIA * dia)
        Return image.GetPixel(CInt(x), CInt(y)).ToArgb() = Drawing.Color.Blue.ToArgb()
    End Function

    <Fact>
    Public Sub HistogramShowsEachBinsShareOfTheReadings()
        Dim main As galdavio.frmMain = StartWithReadings()
        main.btnGraph.PerformClick()
        main.btnHistogram.PerformClick()

        ' 20-wide bins named by their upper edge: SYS 110, 120, 141, 165 fall in 100-119 ... 160-179.
        Dim sys As Drawing.Bitmap = main.PictureBox1.Image
        Assert.Equal({0, 0, 0, 0, 0, 25, 25, 25, 25, 0}, Enumerable.Range(0, 10).Select(Function(c) BarPercent(sys, c, 15)).ToArray())
        Dim dia As Drawing.Bitmap = main.PictureBox2.Image
        Assert.Equal({0, 0, 0, 25, 50, 25, 0}, Enumerable.Range(0, 7).Select(Function(c) BarPercent(dia, c, 15)).ToArray())
        Dim pulse As Drawing.Bitmap = main.PictureBox3.Image
        Assert.Equal({0, 0, 25, 50, 25, 0}, Enumerable.Range(0, 6).Select(Function(c) BarPercent(pulse, c, 10)).ToArray())
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub HistogramRoundsWeeklyAveragesAndMakesTheSharesAddUpTo100()
        Dim main As galdavio.frmMain = StartWithReadings()
        main.btnGraph.PerformClick()
        main.btnHistogram.PerformClick()
        main.rdoWeekly.Checked = True

        ' Week 02 averages SYS 130.5, rounded to 131 (bin 120-139); the three weeks get 33% each
        ' and the missing 1% goes to the first of the largest bars.
        Dim sys As Drawing.Bitmap = main.PictureBox1.Image
        Assert.Equal({34, 33, 0, 33}, Enumerable.Range(5, 4).Select(Function(c) BarPercent(sys, c, 15)).ToArray())
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub CorrelationPlotsEachReadingAndPagesBy20()
        Dim main As galdavio.frmMain = StartWithReadings()
        main.btnGraph.PerformClick()
        main.btnCorrelation.PerformClick()
        For i As Integer = 0 To Readings.GetUpperBound(0)
            Assert.True(HasDot(main, Readings(i, 2), Readings(i, 3)), Readings(i, 2) & "/" & Readings(i, 3))
        Next
        Assert.Equal("1", main.txtFirst.Text)
        Assert.Equal("4", main.txtLast.Text)
        Assert.False(main.btnNext20.Enabled)

        For i As Integer = 1 To 21
            AddReading(main.PatientDataSet1.BP, "202503" & i.ToString("00"), "0900", 100 + i, 60 + i, 70)
        Next
        main.btnCorrelation.PerformClick()
        Assert.Equal("1-20", main.txtFirst.Text & "-" & main.txtLast.Text)
        Assert.True(main.btnNext20.Enabled)
        Assert.False(HasDot(main, 121, 81))
        main.btnNext20.PerformClick()
        Assert.Equal("21-25", main.txtFirst.Text & "-" & main.txtLast.Text)
        Assert.True(HasDot(main, 121, 81))
        Assert.False(HasDot(main, 110, 70))
        Assert.False(main.btnNext20.Enabled)
        main.btnLast20.PerformClick()
        Assert.Equal("1-20", main.txtFirst.Text & "-" & main.txtLast.Text)
        Assert.True(HasDot(main, 110, 70))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub CorrelationAxesGrowWithTheHighestReading()
        Dim main As galdavio.frmMain = StartWithReadings()
        main.btnGraph.PerformClick()
        main.btnCorrelation.PerformClick()
        ' SYS: 250 unless the highest is within 10 of it; DIA: the next ten up with 5 spare.
        For Each limits As Integer() In {New Integer() {239, 145, 250, 150}, New Integer() {240, 146, 300, 160},
                                         New Integer() {200, 155, 250, 160}, New Integer() {200, 156, 250, 170},
                                         New Integer() {200, 225, 250, 230}, New Integer() {260, 226, 300, 250}}
            main.PatientDataSet1.BP.Clear()
            AddReading(main.PatientDataSet1.BP, "20250301", "0900", limits(0), limits(1), 70)
            main.btnCorrelation.PerformClick()
            Assert.Equal(limits(2) & "/" & limits(3), main.MaxSYS & "/" & main.MaxDIA)
        Next
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub PieCountsTheReadingsByClass()
        Dim main As galdavio.frmMain = StartWithReadings()
        main.btnGraph.PerformClick()
        main.btnPie.PerformClick()
        ' SYS 110 and 120 are green (optimal, normal), 141 grade 1, 165 grade 2, none grade 3.
        Dim image As Drawing.Bitmap = main.PictureBox1.Image
        Dim colors As New HashSet(Of Integer)
        For x As Integer = 0 To image.Width \ 2 - 60
            For y As Integer = 0 To image.Height - 1 Step 2
                colors.Add(image.GetPixel(x, y).ToArgb())
            Next
        Next
        Assert.Contains(Drawing.Color.FromArgb(186, 253, 182).ToArgb(), colors)
        Assert.Contains(Drawing.Color.FromArgb(248, 191, 120).ToArgb(), colors)
        Assert.Contains(Drawing.Color.FromArgb(237, 126, 8).ToArgb(), colors)
        Assert.DoesNotContain(Drawing.Color.FromArgb(228, 11, 6).ToArgb(), colors)
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub TimeAndAverageChoicesRedrawTheChart()
        Dim main As galdavio.frmMain = StartWithReadings()
        main.btnGraph.PerformClick()
        main.btnCorrelation.PerformClick()
        main.rdoMorning.Checked = True
        Assert.True(HasDot(main, 120, 80) And HasDot(main, 165, 105))
        Assert.False(HasDot(main, 141, 90) Or HasDot(main, 110, 70))
        main.rdoEvening.Checked = True
        Assert.True(HasDot(main, 141, 90) And HasDot(main, 110, 70))
        Assert.False(HasDot(main, 120, 80))
        ' Weekly and monthly averages are rounded half away from zero: week 02 is 130.5/85.
        main.rdoWeekly.Checked = True
        Assert.True(HasDot(main, 131, 85) And HasDot(main, 165, 105) And HasDot(main, 110, 70))
        Assert.False(HasDot(main, 120, 80))
        main.rdoMonthly.Checked = True
        Assert.True(HasDot(main, 142, 92) And HasDot(main, 110, 70))
        main.rdoAll.Checked = True
        main.rdoNone2.Checked = True
        Assert.True(HasDot(main, 120, 80) And HasDot(main, 141, 90))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub StatisticsPanelShowsMinMaxAndAverageOfTheShownReadings()
        Dim main As galdavio.frmMain = StartWithReadings()
        main.btnGraph.PerformClick()
        main.btnHistogram.PerformClick()
        ' The designer keeps the button hidden and nothing in the program shows it.
        main.btnStatistic.Visible = True
        main.btnStatistic.PerformClick()
        Assert.True(main.Panel15.Visible)
        Assert.Equal("110 165 134|70 105 86|55 90 69|83 125 102", String.Join("|",
            {main.labSYSmin.Text & " " & main.labSYSmax.Text & " " & main.labSYSaver.Text,
             main.labDIAmin.Text & " " & main.labDIAmax.Text & " " & main.labDiaAver.Text,
             main.labPULmin.Text & " " & main.labPULmax.Text & " " & main.labPULaver.Text,
             main.labMAPmin.Text & " " & main.labMAPmax.Text & " " & main.labMAPaver.Text}))
        main.btnStatistic.PerformClick()
        Assert.False(main.Panel15.Visible)
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub CommentPanelOpensWithTheDateRangeAndCloses()
        Dim main As galdavio.frmMain = StartWithReadings()
        main.btnGraph.PerformClick()
        main.tbFrom.Text = "20250107"
        main.btnComment.Visible = True
        main.btnComment.PerformClick()
        Assert.True(main.Panel5.Visible)
        Assert.Equal("20250107", main.labFrom.Text)
        main.btnComment.PerformClick()
        Assert.False(main.Panel5.Visible)
        CloseMainForm()
    End Sub
End Class
