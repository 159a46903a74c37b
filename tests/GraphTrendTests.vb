''' <summary>
''' The trend graph of the graph page (btnGraph2) for a patient with a morning (07:30) and an
''' evening (19:30) reading every third day of 2023 and 2024: 488 readings, 244 days, where day i
''' reads 110 + i Mod 30 systolic in the morning and 20 more in the evening; and a second patient
''' with a reading of 100 + i Mod 40 systolic each morning of the first 150 days of 2025.
''' </summary>
Public Class GraphTrendTests
    <Fact>
    Public Sub GraphPageDrawsTheFirst120ReadingsAsTrend()
        Dim main As galdavio.frmMain = StartWithTwoYears()
        main.btnGraph.PerformClick()
        Assert.True(main.pnlNextData.Visible)
        Assert.Equal({"1", "120"}, {main.txtfirst1.Text, main.txtlast1.Text})
        Assert.True(main.btnNext20.Enabled)
        Assert.False(main.btnLast20.Enabled)
        ' Morning and evening readings alternate by column: column 1 is day 0's morning SYS 110
        ' and column 2 its evening SYS 130. On PictureBox2, column 2 is that evening's DIA 80. On
        ' PictureBox3, column 3 is day 1's morning pulse 60 + 1 = 61, on a 0-100 scale.
        Assert.Equal(Drawing.Color.Black.ToArgb(), PointColor(main.PictureBox1, 1, 120, 110, 200).ToArgb())
        Assert.Equal(Drawing.Color.Black.ToArgb(), PointColor(main.PictureBox1, 2, 120, 130, 200).ToArgb())
        Assert.Equal(Drawing.Color.Black.ToArgb(), PointColor(main.PictureBox2, 2, 120, 80, 200).ToArgb())
        Assert.Equal(Drawing.Color.Black.ToArgb(), PointColor(main.PictureBox3, 3, 120, 61, 100).ToArgb())
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub NextAndPreviousStepBy120AndStopAtTheEnds()
        Dim main As galdavio.frmMain = StartWithTwoYears()
        main.btnGraph.PerformClick()
        main.btnNext20.PerformClick()
        Assert.Equal({"121", "240"}, {main.txtfirst1.Text, main.txtlast1.Text})
        Assert.True(main.btnLast20.Enabled)
        ' Three clicks reach 481-488. The fourth finds btnNext20 disabled and does nothing, since
        ' PerformClick raises Click only on a button that can be selected.
        For i As Integer = 1 To 4
            main.btnNext20.PerformClick()
        Next
        Assert.Equal({"481", "488"}, {main.txtfirst1.Text, main.txtlast1.Text})
        Assert.False(main.btnNext20.Enabled)
        ' Reading 488 is the evening of day 243: 130 + 243 Mod 30 = 133, drawn in column 8 of the
        ' 8-column last page.
        Assert.Equal(Drawing.Color.Black.ToArgb(), PointColor(main.PictureBox1, 8, 8, 133, 200).ToArgb())
        main.btnLast20.PerformClick()
        Assert.Equal({"361", "480"}, {main.txtfirst1.Text, main.txtlast1.Text})
        Assert.True(main.btnNext20.Enabled)
        ' As on the way forward, the fourth click lands on a disabled btnLast20 and changes
        ' nothing.
        For i As Integer = 1 To 4
            main.btnLast20.PerformClick()
        Next
        Assert.Equal({"1", "120"}, {main.txtfirst1.Text, main.txtlast1.Text})
        Assert.False(main.btnLast20.Enabled)
        ' The page 121 to 240 is kept for the next patient, whose 150 readings end it at 150.
        main.btnNext20.PerformClick()
        main.btnPatient.PerformClick()
        ' Row 1 is P2, whose 150 readings end before 240, so the kept start of 121 leaves a page
        ' of 30 columns.
        main.PatientDataGridView.CurrentCell = main.PatientDataGridView.Rows(1).Cells(0)
        main.btnGraph.PerformClick()
        Assert.Equal({"121", "150"}, {main.txtfirst1.Text, main.txtlast1.Text})
        ' Reading 121 is P2's day 120: 100 + 120 Mod 40 = 100.
        Assert.Equal(Drawing.Color.Black.ToArgb(), PointColor(main.PictureBox1, 1, 30, 100, 200).ToArgb())
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub CompareAveragesAndStretchChooseTheirCharts()
        Dim main As galdavio.frmMain = StartWithTwoYears()
        main.btnGraph.PerformClick()
        main.rdoCompare.Checked = True
        ' Evening readings (the second series, green) run from 130 in column 2 to 131 in column 4.
        Assert.Equal(Drawing.Color.FromArgb(0, 223, 0).ToArgb(), PointColor(main.PictureBox1, 3, 120, 130.5, 200).ToArgb())
        main.rdoMorning.Checked = True
        ' With only the morning readings shown, column 2 is day 1's morning, 110 + 1 = 111.
        Assert.Equal(Drawing.Color.Black.ToArgb(), PointColor(main.PictureBox1, 2, 120, 111, 200).ToArgb())
        main.rdoWeekly.Checked = True
        ' Weekly averages over the two years leave 105 points and monthly ones 24, each fitting on
        ' a single page.
        Assert.Equal({"1", "105"}, {main.txtfirst1.Text, main.txtlast1.Text})
        main.rdoMonthly.Checked = True
        Assert.Equal({"1", "24"}, {main.txtfirst1.Text, main.txtlast1.Text})
        main.tbFrom.Text = "20240101"
        ' From 2024 on only one year remains, so there is no paging. Its mean SYS is 120 plus the
        ' mean of i Mod 30 over i = 122 to 243: (4 × 435 + 2 + 3) / 122 ≈ 14.3, giving 134.3.
        main.rdoYearly.Checked = True
        Assert.False(main.pnlNextData.Visible)
        Assert.Equal(Drawing.Color.Black.ToArgb(), PointColor(main.PictureBox1, 1, 1, 134.3, 200).ToArgb())
        main.rdoNone2.Checked = True
        ' Width 2390 is the normal chart. Button2 redraws it 9650 wide with the box sized to the
        ' image, and Button3 brings it back to 2390.
        Assert.Equal(2390, main.PictureBox1.Image.Width)
        main.Button2.PerformClick()
        Assert.Equal(9650, main.PictureBox1.Image.Width)
        Assert.Equal(PictureBoxSizeMode.AutoSize, main.PictureBox1.SizeMode)
        main.Button3.PerformClick()
        Assert.Equal(2390, main.PictureBox1.Image.Width)
        CloseMainForm()
    End Sub

    ''' <summary>The colour where a trend chart (FStrech 0) puts a value of column (1-based) of columns, on a scale of 0 to top.</summary>
    Private Shared Function PointColor(ByVal box As PictureBox, ByVal column As Integer, ByVal columns As Integer, ByVal value As Double, ByVal top As Integer) As Drawing.Color
        Dim chart As Drawing.Bitmap = box.Image
        ' The plot leaves 30 pixels above and below it, and 30 on each side horizontally.
        Dim plotHeight As Single = chart.Height - 60
        ' Assigning the Double quotient to an Integer rounds it to the nearest whole pixel step.
        Dim stepWidth As Integer = (chart.Width - 60) / (columns + 1)
        ' x lies 25 pixels past the column's step, and y counts value up from the plot's bottom
        ' edge. For example, a plotHeight of 400, top 200 and value 110 give 30 + 400 - 220 = 210.
        Return chart.GetPixel(stepWidth * column + 25, CInt(30 + plotHeight - plotHeight / top * value))
    End Function

    Private Shared Function StartWithTwoYears() As galdavio.frmMain
        ' Both patients and all readings are written to the fresh database before the form starts,
        ' so keepDatabase:=True makes the form load them.
        FreshDatabase()
        Dim data As New galdavio.PatientDataSet1()
        data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        data.Patient.Rows.Add(Nothing, "Bo.Kim", "P2", "Bo", "Kim")
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Update(data.Patient)
        Dim day As Date = #1/1/2023#
        Dim i As Integer = 0
        ' Stepping three days from 1 Jan 2023 to 31 Dec 2024 gives 244 days, i = 0 to 243, each
        ' with a 07:30 and a 19:30 reading.
        Do While day <= #12/31/2024#
            ' Mod binds tighter than +, so SYS cycles through 110 to 139 in the morning and 130 to
            ' 159 in the evening.
            AddReading(data, day, "0730", 110 + i Mod 30, 70 + i Mod 15, 60 + i Mod 10)
            AddReading(data, day, "1930", 130 + i Mod 30, 80 + i Mod 15, 65 + i Mod 10)
            day = day.AddDays(3)
            i += 1
        Loop
        ' P2's readings fall on 150 consecutive mornings from 1 Jan 2025, reusing i, with SYS
        ' cycling through 100 to 139.
        For i = 0 To 149
            AddReading(data, #1/1/2025#.AddDays(i), "0800", 100 + i Mod 40, 70, 60, "P2")
        Next
        Call New galdavio.PatientDataSet1TableAdapters.BPTableAdapter().Update(data.BP)
        Return StartMainForm(keepDatabase:=True)
    End Function

    Private Shared Sub AddReading(ByVal data As galdavio.PatientDataSet1, ByVal day As Date, ByVal time As String, ByVal sys As Integer, ByVal dia As Integer, ByVal pulse As Integer, Optional ByVal patient As String = "P1")
        Dim row As galdavio.PatientDataSet1.BPRow = data.BP.NewBPRow()
        row.Patient_ID = patient
        row._DATE = day.ToString("yyyyMMdd")
        row.TIME = time
        row.SYS = sys
        row.DIA = dia
        row.PULSE = pulse
        row.YEAR = day.ToString("yyyy")
        row.MONTH = day.ToString("MM")
        ' DatePart with default arguments counts weeks from Sunday, with 1 January in week 1. This
        ' helper fills no DAY or map column.
        row.WEEK = DatePart(DateInterval.WeekOfYear, day).ToString("00")
        data.BP.AddBPRow(row)
    End Sub
End Class
