' Turns the blood-pressure readings chosen by FFilter into distribution tables and draws them with
' WebChart in the form's picture boxes. Both click handlers first clear the images and stop when
' no patient is current, switch compare mode off, set FActivegraph and call ChangeStrech. They
' then pick the rows to count: weekly or monthly averages queried from Patient.mdb through OLE DB,
' or raw readings from PatientDataSet1.BP. Both read systolic, diastolic and pulse from row
' positions 5, 6 and 7. The histogram turns counts into whole percentages, while the pie passes
' raw counts per band.
Imports System.Security.Cryptography

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds three one-row histogram tables for systolic, diastolic and pulse, one column per
    ''' 20-unit bucket, and draws them side by side in three picture boxes that each take a third of
    ''' Panel4.
    ''' </summary>
    Private Sub btnHistogram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistogram.Click
        Dim dtaHistogramsys As OleDb.OleDbDataAdapter
        Dim dtaHistogramDia As OleDb.OleDbDataAdapter
        Dim dtaHistogramST_pulse As OleDb.OleDbDataAdapter
        Dim sys As Integer
        Dim Dia As Integer
        Dim ST_pulse As Integer
        Dim col As DataColumn
        Dim dtHistogramsys As DataTable
        Dim dtHistogramDia As DataTable
        Dim dtHistogramST_pulse As DataTable
        Dim bc1 As WebChart.BarChart
        Dim bc2 As WebChart.BarChart
        Dim bc3 As WebChart.BarChart
        Dim dtaHistogram As OleDb.OleDbDataAdapter
        Dim dtHistogram As DataTable
        Dim drBp() As DataRow

        Dim drowHistogramsys As DataRow
        Dim drowHistogramDia As DataRow
        Dim drowHistogramST_pulse As DataRow
        Dim icolHistogramsys As Integer
        Dim icolHistogramDia As Integer
        Dim icolHistogramST_pulse As Integer
        Dim PMAXS As Integer
        Dim PMAXD As Integer
        Dim PMAXP As Integer
        Dim SumS As Integer
        Dim SumD As Integer
        Dim SumP As Integer
        Dim cell_sum As Integer
        Dim S_cell As Integer
        Dim D_cell As Integer
        Dim P_cell As Integer
        Dim icol As Integer
        Dim LastPos As Integer
        Dim drowHistogramDIA_Ave As DataRow
        Dim drowHistogramST_pulse_Ave As DataRow
        Dim S_col As Integer
        Dim D_col As Integer
        Dim P_col As Integer
        Dim Total_col As Integer
        Dim iSaveOutOf100 As Integer

        ' Position -1 means the patient binding has no current record, so the three images are
        ' blanked and nothing is counted.
        If PatientBindingSource.Position < 0 Then
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            Exit Sub
        End If
        If rdoCompare.Checked Then rdoNone1.Checked = True

        ' Only the weekly and monthly queries use this connection; DataAdapter.Fill opens and
        ' closes a closed connection by itself, so it is never opened here.
        Dim cnnMDB As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Patient.mdb")


        dtHistogramsys = New DataTable
        dtHistogramDia = New DataTable
        dtHistogramST_pulse = New DataTable
        ' Set to 2 for the histogram; the pie handler sets 4.
        FActivegraph = 2

        ChangeStrech()
        pnlNextData.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = True
        rdoCompare.Visible = False

        ' Column i holds values from i*20 up to i*20+19 and is named by that bucket's upper edge.
        ' For example, 20 holds 0–19 and 120 holds 100–119. The clamp below makes the last column,
        ' 300, also take everything from 280 up.
        col = New DataColumn("20")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("40")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("60")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("80")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("100")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("120")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("140")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("160")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("180")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("200")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("220")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("240")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("260")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("280")
        dtHistogramsys.Columns.Add(col)
        col = New DataColumn("300")
        dtHistogramsys.Columns.Add(col)


        ' Same 15-bucket layout as systolic, so both rows can be zeroed and converted in one
        ' shared loop indexed by the systolic column count.
        col = New DataColumn("20")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("40")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("60")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("80")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("100")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("120")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("140")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("160")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("180")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("200")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("220")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("240")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("260")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("280")
        dtHistogramDia.Columns.Add(col)
        col = New DataColumn("300")
        dtHistogramDia.Columns.Add(col)


        ' Pulse has only 10 buckets, so its last column, 200, also takes every pulse of 180 and
        ' above.
        col = New DataColumn("20")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("40")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("60")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("80")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("100")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("120")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("140")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("160")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("180")
        dtHistogramST_pulse.Columns.Add(col)
        col = New DataColumn("200")
        dtHistogramST_pulse.Columns.Add(col)

        dtHistogram = New DataTable
        If rdoWeekly.Checked Then

            ' The four empty literal columns push the three averages to positions 5, 6 and 7, so
            ' the counting loop reads the same indexes as it does for raw BP rows. Each group is
            ' one year-and-week key, so each week adds one averaged value to the histogram, not
            ' one per reading.
            dtaHistogram = New OleDb.OleDbDataAdapter("SELECT [YEAR]&WEEK as YW,'','','','', AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " & FFilter & " GROUP BY [YEAR]&WEEK order by [YEAR]&WEEK", cnnMDB)
            dtaHistogram.Fill(dtHistogram)
            ' An empty filter returns every row of the filled table as an array.
            drBp = dtHistogram.Select("")
        ElseIf rdoMonthly.Checked Then
            dtaHistogram = New OleDb.OleDbDataAdapter("SELECT [YEAR]&MONTH as YM,'','','','', AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " & FFilter & " GROUP BY [YEAR]&MONTH order by [YEAR]&MONTH", cnnMDB)
            dtaHistogram.Fill(dtHistogram)
            drBp = dtHistogram.Select("")
        Else
            ' Raw mode counts every reading that matches FFilter; the DATE,TIME sort has no effect
            ' on the counts.
            drBp = PatientDataSet1.BP.Select(FFilter, "DATE,TIME")
        End If
        ' GetUpperBound(0) is the row count minus one, which is -1 for an empty selection. The
        ' tables then stay without rows and the charts get empty tables.
        If drBp.GetUpperBound(0) >= 0 Then
            drowHistogramsys = dtHistogramsys.NewRow
            drowHistogramDia = dtHistogramDia.NewRow
            drowHistogramST_pulse = dtHistogramST_pulse.NewRow
            ' These columns are created without a type, so they default to String. The zeros are
            ' stored as text, and later += and division rely on VB converting the text back to
            ' numbers.
            For icolHistogramsys = 0 To dtHistogramsys.Columns.Count - 1
                drowHistogramsys(icolHistogramsys) = 0
                drowHistogramDia(icolHistogramsys) = 0
            Next
            For icolHistogramST_pulse = 0 To dtHistogramST_pulse.Columns.Count - 1
                drowHistogramST_pulse(icolHistogramST_pulse) = 0
            Next
            For Each dr In drBp
                ' Rounds half away from zero, then integer-divides by 20 to get the bucket. For
                ' example, a systolic average of 139.5 rounds to 140, and 140\20 = 7 lands in
                ' column 160.
                sys = Math.Round(dr(5), 0, MidpointRounding.AwayFromZero)
                LastPos = sys \ 20
                ' Negative values go to the first bucket and anything at or over 300 goes to
                ' bucket 14, so no index leaves the table.
                If LastPos < 0 Then LastPos = 0
                If LastPos > 14 Then LastPos = 14
                drowHistogramsys(LastPos) += 1

                Dia = Math.Round(dr(6), 0, MidpointRounding.AwayFromZero)
                LastPos = Dia \ 20
                If LastPos < 0 Then LastPos = 0
                If LastPos > 14 Then LastPos = 14
                drowHistogramDia(LastPos) += 1

                ST_pulse = Math.Round(dr(7), 0, MidpointRounding.AwayFromZero)
                LastPos = ST_pulse \ 20
                If LastPos < 0 Then LastPos = 0
                ' Pulse clamps at 9 because its table has ten columns; for example, a pulse of 205
                ' gives 10 and is stored in bucket 9.
                If LastPos > 9 Then LastPos = 9
                drowHistogramST_pulse(LastPos) += 1

            Next



            ' PMAX* and *_col track the highest rounded percentage and where it sits. Ties keep
            ' the earliest column, because the test is a strict greater-than.
            PMAXS = 0
            SumS = 0
            PMAXD = 0
            SumD = 0
            PMAXP = 0
            SumP = 0
            For icol = 0 To dtHistogramsys.Columns.Count - 1 'add
                ' Converts the count to a whole percentage of all rows. For example, with 3 rows
                ' split 1/1/1, each becomes 33.
                drowHistogramsys(icol) = Math.Round((drowHistogramsys(icol) / (drBp.GetUpperBound(0) + 1)) * 100, 0, MidpointRounding.AwayFromZero) 'add

                If drowHistogramsys(icol) > PMAXS Then 'add
                    PMAXS = drowHistogramsys(icol)
                    S_col = icol
                End If
                SumS = SumS + drowHistogramsys(icol)
                drowHistogramDia(icol) = Math.Round((drowHistogramDia(icol) / (drBp.GetUpperBound(0) + 1)) * 100, 0, MidpointRounding.AwayFromZero)
                If drowHistogramDia(icol) > PMAXD Then
                    PMAXD = drowHistogramDia(icol)
                    D_col = icol
                End If
                SumD = SumD + drowHistogramDia(icol)
            Next
            ' Rounding can make the total miss 100, so the difference goes to the largest bucket.
            ' With 33+33+33 = 99, the first 33 becomes 34. With eight rows in eight different
            ' buckets, each is 13, the sum is 104, and the first bucket drops to 9.
            If SumS <> 100 AndAlso SumS <> 0 Then drowHistogramsys(S_col) = drowHistogramsys(S_col) + (100 - SumS)
            If SumD <> 100 AndAlso SumD <> 0 Then drowHistogramDia(D_col) = drowHistogramDia(D_col) + (100 - SumD)


            ' Pulse gets the same percentage conversion and correction in its own loop, because
            ' its column count differs from systolic and diastolic.
            For icol = 0 To dtHistogramST_pulse.Columns.Count - 1
                drowHistogramST_pulse(icol) = Math.Round((drowHistogramST_pulse(icol) / (drBp.GetUpperBound(0) + 1)) * 100, 0, MidpointRounding.AwayFromZero)
                If drowHistogramST_pulse(icol) > PMAXP Then
                    PMAXP = drowHistogramST_pulse(icol)
                    P_col = icol
                End If
                SumP = SumP + drowHistogramST_pulse(icol)
            Next
            If SumP <> 100 AndAlso SumP <> 0 Then drowHistogramST_pulse(P_col) = drowHistogramST_pulse(P_col) + (100 - SumP)

            ' Rows are added only after the percentages are final, so the charts never see raw
            ' counts.
            dtHistogramsys.Rows.Add(drowHistogramsys)
            dtHistogramDia.Rows.Add(drowHistogramDia)
            dtHistogramST_pulse.Rows.Add(drowHistogramST_pulse)

        End If

        ' Each chart is a third of Panel4's width less 30, and its height is Panel4's less 30. The
        ' caption comes from DisplayName.
        bc1 = New WebChart.BarChart(CInt((Panel4.Width - 30) / 3), Panel4.Height - 30, dtHistogramsys, True, DisplayName("P2_SYS"), 0)
        bc1.ShowImage(PictureBox1.Image)
        PictureBox1.Top = 11
        bc2 = New WebChart.BarChart(CInt((Panel4.Width - 30) / 3), Panel4.Height - 30, dtHistogramDia, True, DisplayName("P2_DIA"), 1)
        bc2.ShowImage(PictureBox2.Image)
        PictureBox2.Top = 11
        ' The boxes start 5 pixels past each third. For example, a Panel4 width of 930 gives
        ' charts 300 wide, PictureBox2 at 305 and PictureBox3 at 605.
        PictureBox2.Left = CInt((Panel4.Width - 30) / 3 + 5)
        PictureBox3.Top = 11
        PictureBox3.Left = CInt((Panel4.Width - 30) * 2 / 3 + 5)
        bc3 = New WebChart.BarChart(CInt((Panel4.Width - 30) / 3), Panel4.Height - 30, dtHistogramST_pulse, True, DisplayName("ST_pulse"), 2)
        bc3.ShowImage(PictureBox3.Image)

    End Sub


    ''' <summary>
    ''' Counts systolic and diastolic values into clinical bands and draws both tables as one 3D pie
    ''' in PictureBox1; the other two picture boxes are hidden.
    ''' </summary>
    Private Sub btnPie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPie.Click
        Dim dta As OleDb.OleDbDataAdapter
        Dim sys As Integer
        Dim Dia As Integer
        Dim col As DataColumn
        Dim dtPiesys As DataTable
        Dim dtPieDia As DataTable
        Dim pc As WebChart.PieChart3D
        Dim dtaPie As OleDb.OleDbDataAdapter
        Dim dtPie As DataTable
        Dim drBp() As DataRow

        Dim drowPiesys As DataRow
        Dim drowPieDia As DataRow
        Dim icolPiesys As Integer
        Dim icolPieDia As Integer

        If PatientBindingSource.Position < 0 Then
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            Exit Sub
        End If

        If rdoCompare.Checked Then rdoNone1.Checked = True

        dtPiesys = New DataTable
        dtPieDia = New DataTable
        FActivegraph = 4

        ChangeStrech()
        pnlNextData.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        rdoCompare.Visible = False

        ' Form2's WHO option selects six bands; otherwise four are used. Captions come from the
        ' current Language row. Both tables get the same captions in the same order, so column
        ' index k means the same band in each.
        If Form2.rdoWHO.Checked Then
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P3_show_IHB").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P3_show_IHB").ToString)
            dtPieDia.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P3_show_MAP").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P3_show_MAP").ToString)
            dtPieDia.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P3_show_BBP").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P3_show_BBP").ToString)
            dtPieDia.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P3_show_HSD").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P3_show_HSD").ToString)
            dtPieDia.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Grid_HSD").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Grid_HSD").ToString)
            dtPieDia.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Grid_BBP").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Grid_BBP").ToString)
            dtPieDia.Columns.Add(col)
        Else
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P2_Normal").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P2_Normal").ToString)
            dtPieDia.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P2_Borderline").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P2_Borderline").ToString)
            dtPieDia.Columns.Add(col)

            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P2_H1").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P2_H1").ToString)
            dtPieDia.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P2_H2").ToString)
            dtPiesys.Columns.Add(col)
            col = New DataColumn(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("P2_H2").ToString)
            dtPieDia.Columns.Add(col)

        End If


        ' Row selection repeats the histogram's weekly, monthly and raw logic, including the empty
        ' literal columns that place the averages at positions 5 to 7.
        Dim cnnMDB As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Patient.mdb")

        dtPie = New DataTable
        If rdoWeekly.Checked Then
            dtaPie = New OleDb.OleDbDataAdapter("SELECT [YEAR]&WEEK as YW,'','','','', AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " & FFilter & " GROUP BY [YEAR]&WEEK order by [YEAR]&WEEK", cnnMDB)
            dtaPie.Fill(dtPie)
            drBp = dtPie.Select("")
        ElseIf rdoMonthly.Checked Then
            dtaPie = New OleDb.OleDbDataAdapter("SELECT [YEAR]&MONTH as YM,'','','','', AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " & FFilter & " GROUP BY [YEAR]&MONTH order by [YEAR]&MONTH", cnnMDB)
            dtaPie.Fill(dtPie)
            drBp = dtPie.Select("")
        Else
            drBp = PatientDataSet1.BP.Select(FFilter, "DATE,TIME")
        End If
        ' With no rows selected, both pie tables stay empty and the chart is drawn from empty
        ' tables.
        If drBp.GetUpperBound(0) >= 0 Then

            drowPiesys = dtPiesys.NewRow
            drowPieDia = dtPieDia.NewRow
            ' Zeroes both rows using the systolic column count, which works because both tables
            ' always get the same number of columns.
            For icolPiesys = 0 To dtPiesys.Columns.Count - 1
                drowPiesys(icolPiesys) = 0
                drowPieDia(icolPiesys) = 0
            Next

            For Each dr In drBp
                sys = Math.Round(dr(5), 0, MidpointRounding.AwayFromZero)
                Dia = Math.Round(dr(6), 0, MidpointRounding.AwayFromZero)
                ' Each band is half-open and together they cover every integer, so each value adds
                ' exactly one count. In WHO mode, systolic 130 goes to index 2 and diastolic 85 to
                ' index 2.
                If Form2.rdoWHO.Checked Then
                    If sys < 120 Then drowPiesys(0) += 1
                    If sys >= 120 AndAlso sys < 130 Then drowPiesys(1) += 1
                    If sys >= 130 AndAlso sys < 140 Then drowPiesys(2) += 1
                    If sys >= 140 AndAlso sys < 160 Then drowPiesys(3) += 1
                    If sys >= 160 AndAlso sys < 180 Then drowPiesys(4) += 1
                    If sys >= 180 Then drowPiesys(5) += 1
                    If Dia < 80 Then drowPieDia(0) += 1
                    If Dia >= 80 AndAlso Dia < 85 Then drowPieDia(1) += 1
                    If Dia >= 85 AndAlso Dia < 90 Then drowPieDia(2) += 1
                    If Dia >= 90 AndAlso Dia < 100 Then drowPieDia(3) += 1
                    If Dia >= 100 AndAlso Dia < 110 Then drowPieDia(4) += 1
                    If Dia >= 110 Then drowPieDia(5) += 1

                Else
                    ' Four-band scheme: systolic 139 goes to index 1 and 160 to index 3; diastolic
                    ' 100 goes to index 3.
                    If sys < 120 Then drowPiesys(0) += 1
                    If sys >= 120 AndAlso sys < 140 Then drowPiesys(1) += 1
                    If sys >= 140 AndAlso sys < 160 Then drowPiesys(2) += 1
                    If sys >= 160 Then drowPiesys(3) += 1
                    If Dia < 80 Then drowPieDia(0) += 1
                    If Dia >= 80 AndAlso Dia < 90 Then drowPieDia(1) += 1
                    If Dia >= 90 AndAlso Dia < 100 Then drowPieDia(2) += 1
                    If Dia >= 100 Then drowPieDia(3) += 1
                End If
            Next
            ' Unlike the histogram, these rows keep raw counts rather than percentages.
            dtPiesys.Rows.Add(drowPiesys)
            dtPieDia.Rows.Add(drowPieDia)
        End If

        ' The single pie chart takes the whole Panel4 area less a 30-pixel margin and receives
        ' both the systolic and the diastolic tables.
        pc = New WebChart.PieChart3D(Panel4.Width - 30, Panel4.Height - 30, dtPiesys, dtPieDia)
        pc.ShowImage(PictureBox1.Image)

    End Sub

End Class
