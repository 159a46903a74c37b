' Builds in-memory DataTables and passes them to the galdavio.WebChart chart classes, which draw
' into the form's picture boxes. One click handler fills a fixed 31-column, four-row table with
' constant values and draws it as a single line chart through PictureBox1. The histogram routine
' reads the BP readings that match FFilter, sorted by DATE then TIME, and turns three of their
' columns into percentage histograms drawn side by side in PictureBox1 to PictureBox3. Each
' histogram row is built in place: counts per bin first, then whole percentages, then a correction
' of the largest bin toward a total of 100.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Net.Dns
Imports System.Drawing.Printing
Imports galdavio.WebChart

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws a line chart from hard-coded data only; nothing here reads the patient data set.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.Click

        ' Columns are created without a DataType, so they default to String and every value
        ' assigned below is stored as text.
        Dim RptDaily As New DataTable
        Dim NewCol As DataColumn

        NewCol = New DataColumn("1")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("2")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("3")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("4")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("5")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("6")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("7")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("8")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("9")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("10")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("11")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("12")
        RptDaily.Columns.Add(NewCol)

        NewCol = New DataColumn("13")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("14")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("15")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("16")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("17")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("18")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("19")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("20")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("21")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("22")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("23")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("24")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("25")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("26")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("27")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("28")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("29")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("30")
        RptDaily.Columns.Add(NewCol)
        NewCol = New DataColumn("31")
        RptDaily.Columns.Add(NewCol)

        Dim dr As DataRow

        dr = RptDaily.NewRow

        ' The first row holds eight-digit values, far larger than anything in the three rows after
        ' it, which stay between 70 and 135.
        dr(0) = 11111111
        dr(1) = 22222222
        dr(2) = 33333333
        dr(3) = 44444444
        dr(4) = 55555555
        dr(5) = 66666666
        dr(6) = 77777777
        dr(7) = 88888888
        dr(8) = 99999999
        dr(9) = 11111111
        dr(10) = 11111111
        dr(11) = 11111111
        dr(12) = 11111111
        dr(13) = 11111111
        dr(14) = 11111111
        dr(15) = 11111111
        dr(16) = 11111111
        dr(17) = 11111111
        dr(18) = 11111111
        dr(19) = 11111111
        dr(20) = 11111111
        dr(21) = 11111111
        dr(22) = 11111111
        dr(23) = 11111111
        dr(24) = 11111111
        dr(25) = 11111111
        dr(26) = 11111111
        dr(27) = 11111111
        dr(28) = 11111111
        dr(29) = 11111111
        dr(30) = 11111111

        RptDaily.Rows.Add(dr)

        dr = RptDaily.NewRow

        ' Each of the next three rows repeats a four-value cycle across all 31 columns:
        ' 120/110/115/110 here, then 130/135/120/125, then 75/70/77/72.
        dr(0) = 120
        dr(1) = 110
        dr(2) = 115
        dr(3) = 110
        dr(4) = 120
        dr(5) = 110
        dr(6) = 115
        dr(7) = 110
        dr(8) = 120
        dr(9) = 110
        dr(10) = 115
        dr(11) = 110
        dr(12) = 120
        dr(13) = 110
        dr(14) = 115
        dr(15) = 110
        dr(16) = 120
        dr(17) = 110
        dr(18) = 115
        dr(19) = 110
        dr(20) = 120
        dr(21) = 110
        dr(22) = 115
        dr(23) = 110
        dr(24) = 120
        dr(25) = 110
        dr(26) = 115
        dr(27) = 110
        dr(28) = 120
        dr(29) = 110
        dr(30) = 115

        RptDaily.Rows.Add(dr)

        dr = RptDaily.NewRow

        dr(0) = 130
        dr(1) = 135
        dr(2) = 120
        dr(3) = 125
        dr(4) = 130
        dr(5) = 135
        dr(6) = 120
        dr(7) = 125
        dr(8) = 130
        dr(9) = 135
        dr(10) = 120
        dr(11) = 125
        dr(12) = 130
        dr(13) = 135
        dr(14) = 120
        dr(15) = 125
        dr(16) = 130
        dr(17) = 135
        dr(18) = 120
        dr(19) = 125
        dr(20) = 130
        dr(21) = 135
        dr(22) = 120
        dr(23) = 125
        dr(24) = 130
        dr(25) = 135
        dr(26) = 120
        dr(27) = 125
        dr(28) = 130
        dr(29) = 135
        dr(30) = 120
        RptDaily.Rows.Add(dr)

        dr = RptDaily.NewRow
        dr(0) = 75
        dr(1) = 70
        dr(2) = 77
        dr(3) = 72
        dr(4) = 75
        dr(5) = 70
        dr(6) = 77
        dr(7) = 72
        dr(8) = 75
        dr(9) = 70
        dr(10) = 77
        dr(11) = 72
        dr(12) = 75
        dr(13) = 70
        dr(14) = 77
        dr(15) = 72
        dr(16) = 75
        dr(17) = 70
        dr(18) = 77
        dr(19) = 72
        dr(20) = 75
        dr(21) = 70
        dr(22) = 77
        dr(23) = 72
        dr(24) = 75
        dr(25) = 70
        dr(26) = 77
        dr(27) = 72
        dr(28) = 75
        dr(29) = 70
        dr(30) = 77
        RptDaily.Rows.Add(dr)

        RptDaily = RptDaily

        ' The table goes to LineChart with the constructor arguments exactly as written. The style
        ' and width below are set after construction but before ShowImage receives PictureBox1's
        ' current Image.
        Dim LineChart As New LineChart(3200, 400, RptDaily, True, "", 200, False, "")
        LineChart.DashStyle = Drawing2D.DashStyle.Solid
        LineChart.LineWidth = 5
        LineChart.ShowImage(Me.PictureBox1.Image)

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only when called. It needs a current patient in
    ''' PatientBindingSource and reads BP rows by ordinal position 5, 6 and 7.
    ''' </summary>
    Public Sub btnHistogram_click_backup()
        Dim objHist1 As BarChart
        Dim objHist2 As BarChart
        Dim objHist3 As BarChart
        Dim NewCol As DataColumn


        ' A Position below zero means the binding source has no current item. The three boxes are
        ' cleared and the method returns before any form state changes.
        If PatientBindingSource.Position < 0 Then
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            Exit Sub
        End If

        ' Compare is switched to All before rdoCompare is hidden further down, so the hidden
        ' button is not left selected.
        If rdoCompare.Checked = True Then
            rdoAll.Checked = True
        End If

        Dim RptHist1 As New DataTable
        Dim RptHist2 As New DataTable
        Dim aRows As DataRow()
        Dim Minvalue As Integer
        Dim i As Integer
        Dim iMaxCounts As Integer
        Dim MaxLoc As Integer
        Dim TotCounts As Integer
        Dim row As DataRow
        Dim tmpRow As DataRow
        Dim rowIndex As Integer
        Dim obj As Object

        ' FActivegraph is a form-level field shared with other code and is set to 2 before
        ' ChangeStrech is called.
        FActivegraph = 2

        ChangeStrech()

        pnlNextData.Visible = False

        Button2.Visible = False
        Button3.Visible = False


        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = True

        rdoCompare.Visible = False

        ' // for SBP

        NewCol = New DataColumn("20")
        ' Fifteen columns are labelled 20 to 300 in steps of 20. Each label is the centre of a
        ' 20-wide bin, because of the rounding in the index step below.
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("40")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("60")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("80")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("100")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("120")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("140")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("160")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("180")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("200")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("220")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("240")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("260")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("280")
        RptHist1.Columns.Add(NewCol)

        NewCol = New DataColumn("300")
        RptHist1.Columns.Add(NewCol)

        ' One filtered and sorted array feeds all three histograms. The columns are read by index,
        ' so reordering the BP table's columns would change what each chart shows.
        aRows = Me.PatientDataSet1.BP.Select(FFilter, "DATE,TIME")


        ' The upper bound is -1 for an empty array. With no readings, no row is added, and the
        ' chart is still built from a table with no rows.
        If aRows.GetUpperBound(0) >= 0 Then
            row = RptHist1.NewRow

            ' Every bin is seeded with 0 because a new row's fields start as DBNull. The later "+
            ' 1" adds to the stored text through late-bound conversion.
            For i = 0 To RptHist1.Columns.Count - 1
                row(i) = 0
            Next

            For Each tmpRow In aRows
                ' "/" yields a Double, and the assignment to Integer rounds half to even. For
                ' example, 128/20-1 = 5.4 → 5, the "120" bin, and 130/20-1 = 5.5 → 6, the "140"
                ' bin. Ties go to the even index.
                rowIndex = tmpRow(5) / 20 - 1
                ' Readings outside the labelled range are clamped into the first or last bin, so
                ' every reading is counted exactly once.
                If rowIndex < 0 Then rowIndex = 0
                If rowIndex > 14 Then rowIndex = 14

                row(rowIndex) = row(rowIndex) + 1
            Next

            iMaxCounts = 0
            TotCounts = 0

            For i = 0 To RptHist1.Columns.Count - 1
                ' Each count becomes a whole percentage of all readings, with halves rounded away
                ' from zero. For example, 1 of 8 readings is 12.5 → 13.
                row(i) = Math.Round((row(i) / (aRows.GetUpperBound(0) + 1)) * 100, 0, MidpointRounding.AwayFromZero)
                ' The strict ">" keeps the first bin that reaches the largest percentage as
                ' MaxLoc.
                If row(i) > iMaxCounts Then
                    iMaxCounts = row(i)
                    MaxLoc = i
                End If

                TotCounts = TotCounts + row(i)
            Next

            ' Rounding can leave the sum off 100, and the difference is added to the largest bin.
            ' For example, with three readings in three bins, 33+33+33 = 99, so the first bin
            ' becomes 34.
            If TotCounts <> 100 Then
                If TotCounts <> 0 Then
                    row(MaxLoc) = row(MaxLoc) + (100 - TotCounts)
                End If

            End If

            RptHist1.Rows.Add(row)

        End If


        ' Each chart gets a third of Panel4's width after a 30-pixel margin, and the panel height
        ' less 30. The title comes from DisplayName, and the trailing 0 is passed as given.
        objHist1 = New BarChart((Panel4.Width - 30) / 3, Panel4.Height - 30, RptHist1, True, DisplayName("P2_SYS"), 0)
        objHist1.ShowImage(Me.PictureBox1.Image)

        ' The same fifteen columns are reused for the second series, so the first series' row is
        ' cleared only after its chart has been built and shown.
        RptHist1.Rows.Clear()

        If aRows.GetUpperBound(0) >= 0 Then
            row = RptHist1.NewRow

            For i = 0 To RptHist1.Columns.Count - 1
                row(i) = 0
            Next

            For Each tmpRow In aRows
                ' Column 6 is binned with the same 20-to-300 bins, clamping and percentage steps
                ' as column 5.
                rowIndex = tmpRow(6) / 20 - 1
                If rowIndex < 0 Then rowIndex = 0
                If rowIndex > 14 Then rowIndex = 14

                row(rowIndex) = row(rowIndex) + 1
            Next

            iMaxCounts = 0
            TotCounts = 0
            For i = 0 To RptHist1.Columns.Count - 1
                row(i) = Math.Round((row(i) / (aRows.GetUpperBound(0) + 1)) * 100, 0, MidpointRounding.AwayFromZero)
                If row(i) > iMaxCounts Then
                    iMaxCounts = row(i)
                    MaxLoc = i
                End If

                TotCounts = TotCounts + row(i)
            Next

            If TotCounts <> 100 Then
                If TotCounts <> 0 Then
                    row(MaxLoc) = row(MaxLoc) + (100 - TotCounts)
                End If

            End If

            RptHist1.Rows.Add(row)

        End If


        ' The second chart uses the fixed title "DIA." instead of a DisplayName lookup, with 1 as
        ' the trailing argument.
        objHist2 = New BarChart((Panel4.Width - 30) / 3, Panel4.Height - 30, RptHist1, True, "DIA.", 1)
        objHist2.ShowImage(Me.PictureBox2.Image)

        ' The second box is placed one chart width plus 5 pixels to the right. PictureBox1 is not
        ' repositioned here.
        PictureBox2.Top = 11
        PictureBox2.Left = ((Panel4.Width - 30) / 3) + 5

        ' The third series uses its own table with only ten bins, labelled 20 to 200.
        NewCol = New DataColumn("20")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("40")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("60")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("80")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("100")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("120")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("140")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("160")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("180")
        RptHist2.Columns.Add(NewCol)

        NewCol = New DataColumn("200")
        RptHist2.Columns.Add(NewCol)

        If aRows.GetUpperBound(0) >= 0 Then
            RptHist2.Rows.Clear()

            row = RptHist2.NewRow

            For i = 0 To RptHist2.Columns.Count - 1
                row(i) = 0
            Next

            For Each tmpRow In aRows
                ' Column 7 uses the same rounding as above, but readings are clamped at index 9,
                ' so anything above about 210 lands in the "200" bin.
                rowIndex = tmpRow(7) / 20 - 1
                If rowIndex < 0 Then rowIndex = 0
                If rowIndex > 9 Then rowIndex = 9
                row(rowIndex) = row(rowIndex) + 1
            Next

            iMaxCounts = 0
            TotCounts = 0
            For i = 0 To RptHist2.Columns.Count - 1
                row(i) = Math.Round((row(i) / (aRows.GetUpperBound(0) + 1)) * 100, 0, MidpointRounding.AwayFromZero)
                If row(i) > iMaxCounts Then
                    iMaxCounts = row(i)
                    MaxLoc = i
                End If

                TotCounts = TotCounts + row(i)
            Next

            If TotCounts <> 100 Then
                If TotCounts <> 0 Then
                    row(MaxLoc) = row(MaxLoc) + (100 - TotCounts)
                End If

            End If

            RptHist2.Rows.Add(row)
        End If
        PictureBox3.Top = 11
        ' The third box starts two chart widths in. For example, a Panel4 width of 930 gives
        ' 900*2/3+5 = 605, with the second box at 305.
        PictureBox3.Left = ((Panel4.Width - 30) * 2 / 3) + 5

        ' The third chart is drawn from RptHist2, which has no rows when the filter matched no
        ' readings.
        objHist3 = New BarChart((Panel4.Width - 30) / 3, Panel4.Height - 30, RptHist2, True, DisplayName("ST_pulse"), 2)
        objHist3.ShowImage(Me.PictureBox3.Image)


    End Sub
End Class
