' Drives the main form's three page buttons, printing, and the correlation chart. The patient,
' graph and table buttons each switch TabControl1 to their page, swap the button bitmaps to mark
' the active one, and set the shared page_name and FActivegraph fields that later handlers read.
' btnCorrelation_Click sets FActivegraph to 3; btnGraph_Click then keeps the paging panel visible.
' Both correlation routines pick rows from weekly or monthly Jet queries or from the in-memory BP
' table, all filtered by FFilter. They cut a window from txtFirst to txtLast, store rounded-up
' maxima in MaxSYS and MaxDIA, and hand a one-row table to WebChart.Correlation.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.Data
Imports WebChart
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Button click"

    ' Open setting form
    Private Sub btnSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSet.Click
        ' Shown modally, so this handler returns only after Form2 closes; the correlation code
        ' later reads Form2.rdoWHO to choose its legend captions.
        Form2.ShowDialog()
    End Sub

    Private Sub btnPatient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPatient.Click
        ' The patient page uses none of the graph-only controls, so the stretch buttons and paging
        ' panel are hidden; page_name is 0 here, 2 for the graph page and 1 for the table page,
        ' which differ from the tab indexes used.
        pnlNextData.Visible = False
        page_name = 0
        Button2.Visible = False
        Button3.Visible = False
        pnlSelect.Visible = False
        frmCalendar1.Hide()
        ' The old bitmaps are captured first so they can be released afterwards. If a load fails
        ' partway, for example at graph-01, btnPatient already holds its new image while the other
        ' two keep their old ones, and those are not disposed because they are still current.
        Dim oldImages() As Image = {btnPatient.Image, btnGraph.Image, btnTable.Image}
        Try
            btnPatient.Image = Image.FromFile(Application.StartupPath & "\jpg\patient-01.bmp")
            btnGraph.Image = Image.FromFile(Application.StartupPath & "\jpg\graph-02.bmp")
            btnTable.Image = Image.FromFile(Application.StartupPath & "\jpg\table-02.bmp")
        Catch
        End Try
        DisposeReplacedImages(oldImages, btnPatient.Image, btnGraph.Image, btnTable.Image)
        ' Position is -1 when the binding source has no current patient, and then printing and
        ' document export are disabled.
        If PatientBindingSource.Position = -1 Then
            btnPrint.Enabled = False
            btnDoc.Enabled = False
        Else
            btnPrint.Enabled = True
            btnDoc.Enabled = True
        End If
        Me.TabControl1.SelectTab(0)
    End Sub

    Private Sub btnGraph_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGraph.Click
        page_name = 2
        pnlSelect.Visible = False
        frmCalendar1.Hide()
        ' With no patient selected, the mode is forced to 0 so the first-visit block below resets
        ' the graph to its default view.
        If PatientBindingSource.Position < 0 Then
            FActivegraph = 0
        End If
        ' Mode 3 is set only by btnCorrelation_Click, and it is the only mode that shows the
        ' paging panel.
        If FActivegraph = 3 Then
            pnlNextData.Visible = True
        Else
            pnlNextData.Visible = False
        End If
        ' Button2 and Button3 form a pair: exactly one is shown, Button2 when FStrech is 0 and
        ' Button3 otherwise.
        If FActivegraph = 1 Then
            If FStrech = 0 Then
                Button2.Visible = True
                Button3.Visible = False
            Else
                Button2.Visible = False
                Button3.Visible = True
            End If
        End If
        Dim oldImages() As Image = {btnPatient.Image, btnGraph.Image, btnTable.Image}
        Try
            btnPatient.Image = Image.FromFile(Application.StartupPath & "\jpg\patient-02.bmp")
            btnGraph.Image = Image.FromFile(Application.StartupPath & "\jpg\graph-01.bmp")
            btnTable.Image = Image.FromFile(Application.StartupPath & "\jpg\table-02.bmp")
        Catch
        End Try
        DisposeReplacedImages(oldImages, btnPatient.Image, btnGraph.Image, btnTable.Image)
        Me.TabControl1.SelectTab(1)
        ' On first entry or after a reset, rdoAll is selected, rdoCompare is made visible again
        ' (btnCorrelation_Click hides it), and mode 1 is set before ShowGraph draws.
        If FActivegraph = 0 Then
            rdoAll.Checked = True
            rdoCompare.Visible = True
            If FStrech = 0 Then
                Button2.Visible = True
                Button3.Visible = False
            Else
                Button2.Visible = False
                Button3.Visible = True
            End If
            FActivegraph = 1
        End If
        ShowGraph()
        ' The graph page enables btnP2Doc, while the patient page uses btnDoc.
        If PatientBindingSource.Position = -1 Then
            btnPrint.Enabled = False
            btnP2Doc.Enabled = False
        Else
            btnPrint.Enabled = True
            btnP2Doc.Enabled = True
        End If
    End Sub

    Private Sub btnTable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTable.Click
        page_name = 1
        pnlSelect.Visible = False
        pnlNextData.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        frmCalendar1.Hide()
        Dim oldImages() As Image = {btnPatient.Image, btnGraph.Image, btnTable.Image}
        Try
            btnPatient.Image = Image.FromFile(Application.StartupPath & "\jpg\patient-02.bmp")
            btnGraph.Image = Image.FromFile(Application.StartupPath & "\jpg\graph-02.bmp")
            btnTable.Image = Image.FromFile(Application.StartupPath & "\jpg\table-01.bmp")
        Catch
        End Try
        DisposeReplacedImages(oldImages, btnPatient.Image, btnGraph.Image, btnTable.Image)
        ' Each of the four combos gets a default text (00, 00, 24, 00) only when nothing is
        ' selected, so values the user picked survive a return to this page.
        If ComboBox9.SelectedIndex = -1 Then
            ComboBox9.Text = "00"
        End If
        If ComboBox10.SelectedIndex = -1 Then
            ComboBox10.Text = "00"
        End If
        If ComboBox11.SelectedIndex = -1 Then
            ComboBox11.Text = "24"
        End If
        If ComboBox12.SelectedIndex = -1 Then
            ComboBox12.Text = "00"
        End If
        Me.TabControl1.SelectTab(2)
        SetGrid("")
        ' When no patient is selected, the filter matches only BP rows whose Patient_ID is empty.
        If PatientBindingSource.Position < 0 Then
            BPBindingSource.Filter = "Patient_ID=''"
            Exit Sub
        End If

    End Sub

    ' Disposes earlier button bitmaps that are no longer shown on any of the buttons.
    Private Sub DisposeReplacedImages(ByVal oldImages() As Image, ByVal ParamArray current() As Image)
        ' Array.IndexOf compares Image references, so a bitmap still assigned to any button is
        ' kept, and null entries are skipped.
        For Each img As Image In oldImages
            If img IsNot Nothing AndAlso Array.IndexOf(current, img) < 0 Then img.Dispose()
        Next
    End Sub

    ' Quit form
    Private Sub btnQuit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Close()
    End Sub

    ' print form
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The patient and graph tabs both preview in landscape and then restore portrait; the
        ' table tab hands printing to frmPrint.
        If TabControl1.SelectedIndex = 0 Then
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                PrintPreviewDialog1.Width = Me.Width
                PrintPreviewDialog1.Height = Me.Height
                PrintPreviewDialog1.Top = Me.Top
                PrintPreviewDialog1.Left = Me.Left
                PrintDocument1.DefaultPageSettings.Landscape = True
                ' ComboBox4 is enabled only while the patient-page preview is open and is disabled
                ' again afterwards, followed by ChangeState.
                ComboBox4.Enabled = True
                Dim re As DialogResult
                ' The document is printed only when the preview closes with OK; on cancel nothing
                ' is printed, but the orientation is still reset below.
                re = PrintPreviewDialog1.ShowDialog
                If re = DialogResult.OK Then
                    ' Mono's preview leaves its own controller on the document; print through one that prints the pages as previewed.
                    If Type.GetType("Mono.Runtime") IsNot Nothing Then PrintDocument1.PrintController = New PageImagePrintController()
                    PrintDocument1.Print()
                Else
                End If
                ComboBox4.Enabled = False
                ChangeState()
                PrintDocument1.DefaultPageSettings.Landscape = False
            End If
        End If
        If TabControl1.SelectedIndex = 1 Then
            If PrintDialog1.ShowDialog = DialogResult.OK Then
                PrintPreviewDialog1.Width = Me.Width
                PrintPreviewDialog1.Height = Me.Height
                PrintPreviewDialog1.Top = Me.Top
                PrintPreviewDialog1.Left = Me.Left
                PrintDocument1.DefaultPageSettings.Landscape = True
                Dim re As DialogResult
                re = PrintPreviewDialog1.ShowDialog
                If re = DialogResult.OK Then
                    If Type.GetType("Mono.Runtime") IsNot Nothing Then PrintDocument1.PrintController = New PageImagePrintController()
                    PrintDocument1.Print()
                Else
                End If
                PrintDocument1.DefaultPageSettings.Landscape = False
            End If
        End If
        If TabControl1.SelectedIndex = 2 Then
            frmPrint.ShowDialog()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Redraws the correlation chart for the current txtFirst to txtLast window without changing
    ''' FActivegraph or btnLast20. Unlike btnCorrelation_Click, it rounds weekly and monthly
    ''' averages in SQL, and in the daily branch it does not round the values at all.
    ''' </summary>
    Private Sub CreateCorrelation()
        Dim myAdapter As OleDbDataAdapter
        Dim myTable, newTable As System.Data.DataTable
        Dim newColumn As DataColumn
        Dim Correlation As WebChart.Correlation
        Dim Grid_Data As New System.Data.DataTable
        Dim LineColor As New System.Data.DataTable
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        pnlNextData.Visible = True
        Button2.Visible = False
        Button3.Visible = False
        PictureBox1.Top = 22
        ' LineColor only carries column captions from the Language row at
        ' LanguageBindingSource.Position, six under the WHO setting and four otherwise; no rows
        ' are added to it.
        If Form2.rdoWHO.Checked = True Then
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P3_show_IHB").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P3_show_MAP").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P3_show_BBP").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P3_show_HSD").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_HSD").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_BBP").ToString)
            LineColor.Columns.Add(newColumn)
        Else
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P2_Normal").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P2_Borderline").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P2_H1").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P2_H2").ToString)
            LineColor.Columns.Add(newColumn)
        End If

        Dim myRows() As DataRow
        Dim iCol As Integer
        Dim myRow As DataRow
        ' This is a Jet OLE DB connection to Patient.mdb in the startup folder; Fill opens and
        ' closes it itself, so it is never opened explicitly.
        Dim myConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Patient.mdb")
        myTable = New System.Data.DataTable
        If rdoWeekly.Checked = True Then
            ' The four empty-string columns push avgSYS and avgDIA to indexes 5 and 6, so the loop
            ' below can read the same positions from a grouped row as from a BP row.
            myAdapter = New OleDbDataAdapter("SELECT [YEAR]&WEEK as YW,'','','','', ROUND(AVG(SYS), 0) AS avgSYS, ROUND(AVG(DIA), 0) AS avgDIA,ROUND(AVG(PULSE), 0) AS avgPULSE FROM(BP) where " & FFilter & " GROUP BY [YEAR]&WEEK order by [YEAR]&WEEK", myConnection)
            myAdapter.Fill(myTable)
            myRows = myTable.Select("")
        ElseIf rdoMonthly.Checked = True Then
            myAdapter = New OleDbDataAdapter("SELECT [YEAR]&MONTH as YM,'','','','', ROUND(AVG(SYS), 0) AS avgSYS, ROUND(AVG(DIA), 0) AS avgDIA,ROUND(AVG(PULSE), 0) AS avgPULSE FROM(BP) where " & FFilter & " GROUP BY [YEAR]&MONTH order by [YEAR]&MONTH", myConnection)
            myAdapter.Fill(myTable)
            myRows = myTable.Select("")
        Else
            ' For daily data, rows come from the in-memory BP table with the same filter, sorted
            ' by DATE and then TIME.
            myRows = Me.PatientDataSet1.BP.Select(FFilter, "DATE,TIME")
        End If
        Dim first As Integer
        Dim last As Integer
        ' GetUpperBound(0) is -1 for an empty result, so this block runs only when at least one
        ' row was found.
        If myRows.GetUpperBound(0) >= 0 Then
            FFoundrowCount = myRows.GetUpperBound(0) + 1
            ' A start of 0 or beyond the row count resets to 1; for example, with 15 rows and
            ' txtFirst at 30, the window starts at row 1.
            If CInt(txtFirst.Text) > FFoundrowCount Or CInt(txtFirst.Text) = 0 Then txtFirst.Text = 1
            ' The window end is clamped only when it is zero or runs past the row count. If first
            ' ends up above last, the loop adds no columns and the chart gets no points.
            If CInt(txtLast.Text) > FFoundrowCount Or CInt(txtLast.Text) = 0 Then
                ' When the end must be clamped, more than 20 rows gives an end of 20 with Next
                ' enabled; for example, 35 rows with txtLast 0 gives 1 to 20.
                If FFoundrowCount > 20 Then
                    txtLast.Text = 20
                    btnNext20.Enabled = True
                Else
                    txtLast.Text = FFoundrowCount
                    btnNext20.Enabled = False
                End If
            End If
            first = Val(txtFirst.Text) - 1
            last = Val(txtLast.Text) - 1
            ' Each row in the window adds two columns named by its column-0 text, the second with
            ' "y" appended; two rows with the same text would add a duplicate column name, which
            ' DataColumnCollection rejects with an exception.
            For iCol = first To last
                newColumn = New DataColumn(myRows(iCol)(0).ToString)
                Grid_Data.Columns.Add(newColumn)
                newColumn = New DataColumn(myRows(iCol)(0).ToString & "y")
                Grid_Data.Columns.Add(newColumn)
            Next
            MaxSYS = 0
            MaxDIA = 0
            myRow = Grid_Data.NewRow()
            ' The column count is always even, so with 40 columns this loop runs from 0 to 19;
            ' even cells hold systolic values, odd cells hold diastolic values, and the maxima are
            ' tracked as they are filled.
            For iCol = 0 To Grid_Data.Columns.Count / 2 - 1
                myRow(iCol * 2) = myRows(Val(txtFirst.Text) - 1 + iCol)(5)
                If myRow(iCol * 2) > MaxSYS Then
                    MaxSYS = myRow(iCol * 2)
                End If
                myRow(iCol * 2 + 1) = myRows(Val(txtFirst.Text) - 1 + iCol)(6)
                If myRow(iCol * 2 + 1) > MaxDIA Then
                    MaxDIA = myRow(iCol * 2 + 1)
                End If
            Next
            ' The systolic ceiling becomes 300 once the highest value reaches 240 or more,
            ' otherwise 250; for example, 238 gives 250 and 242 gives 300.
            If MaxSYS + 10 >= 250 Then
                MaxSYS = 300
            Else
                MaxSYS = 250
            End If
            ' The diastolic maximum is raised to the next ten with at least five points of
            ' headroom; for example, 146 to 155 gives 160, 150 gives 160, and anything above 225
            ' gives 250.
            If MaxDIA <= 145 Then
                MaxDIA = 150
            ElseIf MaxDIA > 145 And MaxDIA <= 155 Then
                MaxDIA = 160
            ElseIf MaxDIA > 155 And MaxDIA <= 165 Then
                MaxDIA = 170
            ElseIf MaxDIA > 165 And MaxDIA <= 175 Then
                MaxDIA = 180
            ElseIf MaxDIA > 175 And MaxDIA <= 185 Then
                MaxDIA = 190
            ElseIf MaxDIA > 185 And MaxDIA <= 195 Then
                MaxDIA = 200
            ElseIf MaxDIA > 195 And MaxDIA <= 205 Then
                MaxDIA = 210
            ElseIf MaxDIA > 205 And MaxDIA <= 215 Then
                MaxDIA = 220
            ElseIf MaxDIA > 215 And MaxDIA <= 225 Then
                MaxDIA = 230
            ElseIf MaxDIA > 225 Then
                MaxDIA = 250
            End If
            ' The single data row is added only after all cells are filled; with no rows found,
            ' Grid_Data stays empty but the chart is still built.
            Grid_Data.Rows.Add(myRow)
        End If

        ' The chart is drawn 30 pixels narrower and shorter than Panel4 and is handed
        ' PictureBox1's current image.
        Correlation = New WebChart.Correlation(Panel4.Width - 30, Panel4.Height - 30, Grid_Data, LineColor)
        Correlation.DashStyle = Drawing2D.DashStyle.Solid
        Correlation.LineWidth = 5
        Correlation.ShowImage(PictureBox1.Image)
    End Sub

    Private Sub btnCorrelation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCorrelation.Click
        ' With no patient selected, all three pictures are cleared and the mode is left unchanged.
        If PatientBindingSource.Position < 0 Then
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            Exit Sub
        End If
        ' rdoCompare is hidden further down, so a compare selection is moved to rdoNone1 first.
        If rdoCompare.Checked = True Then
            rdoNone1.Checked = True
        End If
        Dim myAdapter As OleDbDataAdapter
        Dim myTable, newTable As System.Data.DataTable
        Dim newColumn As DataColumn
        Dim Correlation As WebChart.Correlation
        Dim Grid_Data As New System.Data.DataTable
        Dim LineColor As New System.Data.DataTable
        ' Mode 3 is set before ChangeStrech runs, and btnGraph_Click later reads it to keep the
        ' paging panel shown.
        FActivegraph = 3
        ChangeStrech()
        pnlNextData.Visible = True
        btnLast20.Text = DisplayName("Gr_Last 20 data")
        btnNext20.Text = DisplayName("Gr_next 20 data")
        txtFirst.Visible = True
        txtLast.Visible = True
        ' The correlation view pages with txtFirst and txtLast, so the alternate pair txtfirst1
        ' and txtlast1 is hidden.
        txtfirst1.Visible = False
        txtlast1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox1.Top = 22
        rdoCompare.Visible = False
        If Form2.rdoWHO.Checked = True Then
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P3_show_IHB").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P3_show_MAP").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P3_show_BBP").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P3_show_HSD").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_HSD").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_BBP").ToString)
            LineColor.Columns.Add(newColumn)
        Else
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P2_Normal").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P2_Borderline").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P2_H1").ToString)
            LineColor.Columns.Add(newColumn)
            newColumn = New DataColumn(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("P2_H2").ToString)
            LineColor.Columns.Add(newColumn)
        End If


        Dim myRows() As DataRow
        Dim iCol As Integer
        Dim myRow As DataRow
        Dim myConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Patient.mdb")
        myTable = New System.Data.DataTable
        If rdoWeekly.Checked = True Then
            ' These averages are left unrounded here; each cell is rounded below instead.
            myAdapter = New OleDbDataAdapter("SELECT [YEAR]&WEEK as YW,'','','','', AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE)AS avgPULSE FROM(BP) where " & FFilter & " GROUP BY [YEAR]&WEEK order by [YEAR]&WEEK", myConnection)
            myAdapter.Fill(myTable)
            myRows = myTable.Select("")
        ElseIf rdoMonthly.Checked = True Then
            myAdapter = New OleDbDataAdapter("SELECT [YEAR]&MONTH as YM,'','','','', AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " & FFilter & " GROUP BY [YEAR]&MONTH order by [YEAR]&MONTH", myConnection)
            myAdapter.Fill(myTable)
            myRows = myTable.Select("")
        Else
            myRows = Me.PatientDataSet1.BP.Select(FFilter, "DATE,TIME")
        End If
        Dim first As Integer
        Dim last As Integer
        If myRows.GetUpperBound(0) >= 0 Then
            FFoundrowCount = myRows.GetUpperBound(0) + 1
            ' Val returns 0 for non-numeric text, so an unreadable start falls into this reset to
            ' rows 1 to 20, with both paging buttons disabled until the checks below.
            If Val(txtFirst.Text) > FFoundrowCount Or Val(txtFirst.Text) = 0 Then
                If FFoundrowCount = 0 Then
                    txtFirst.Text = 0
                    txtLast.Text = 0
                Else
                    txtFirst.Text = 1
                    txtLast.Text = 20
                End If
                btnLast20.Enabled = False
                btnNext20.Enabled = False
            End If
            ' Last20 is enabled only when the window starts after row 20, meaning an earlier page
            ' of 20 rows exists.
            If Val(txtFirst.Text) > 20 Then
                btnLast20.Enabled = True
            Else
                btnLast20.Enabled = False
            End If
            ' On the first page the end becomes 20 or the row count. On later pages, Next stays
            ' enabled while rows remain past txtLast; otherwise the end is clamped, so 45 rows
            ' with a window of 41 to 60 becomes 41 to 45 with Next disabled.
            If Val(txtFirst.Text) <= 1 Then
                If FFoundrowCount > 20 Then
                    txtLast.Text = 20
                    btnNext20.Enabled = True
                Else
                    txtLast.Text = FFoundrowCount
                    btnNext20.Enabled = False
                End If
            ElseIf FFoundrowCount > Val(txtLast.Text) Then
                btnNext20.Enabled = True
            Else
                btnNext20.Enabled = False
                txtLast.Text = FFoundrowCount
            End If
            first = Val(txtFirst.Text) - 1
            last = Val(txtLast.Text) - 1
            For iCol = first To last
                newColumn = New DataColumn(myRows(iCol)(0).ToString)
                Grid_Data.Columns.Add(newColumn)
                newColumn = New DataColumn(myRows(iCol)(0).ToString & "y")
                Grid_Data.Columns.Add(newColumn)
            Next
            MaxSYS = 0
            MaxDIA = 0
            myRow = Grid_Data.NewRow()
            For iCol = 0 To Grid_Data.Columns.Count / 2 - 1
                ' AwayFromZero rounds an average of 132.5 to 133, where the default banker's
                ' rounding would give 132.
                myRow(iCol * 2) = Math.Round(myRows(Val(txtFirst.Text) - 1 + iCol)(5), 0, MidpointRounding.AwayFromZero)
                If myRow(iCol * 2) > MaxSYS Then
                    MaxSYS = myRow(iCol * 2)
                End If
                myRow(iCol * 2 + 1) = Math.Round(myRows(Val(txtFirst.Text) - 1 + iCol)(6), 0, MidpointRounding.AwayFromZero)
                If myRow(iCol * 2 + 1) > MaxDIA Then
                    MaxDIA = myRow(iCol * 2 + 1)
                End If
            Next
            If MaxSYS + 10 >= 250 Then
                MaxSYS = 300
            Else
                MaxSYS = 250
            End If
            If MaxDIA <= 145 Then
                MaxDIA = 150
            ElseIf MaxDIA > 145 And MaxDIA <= 155 Then
                MaxDIA = 160
            ElseIf MaxDIA > 155 And MaxDIA <= 165 Then
                MaxDIA = 170
            ElseIf MaxDIA > 165 And MaxDIA <= 175 Then
                MaxDIA = 180
            ElseIf MaxDIA > 175 And MaxDIA <= 185 Then
                MaxDIA = 190
            ElseIf MaxDIA > 185 And MaxDIA <= 195 Then
                MaxDIA = 200
            ElseIf MaxDIA > 195 And MaxDIA <= 205 Then
                MaxDIA = 210
            ElseIf MaxDIA > 205 And MaxDIA <= 215 Then
                MaxDIA = 220
            ElseIf MaxDIA > 215 And MaxDIA <= 225 Then
                MaxDIA = 230
            ElseIf MaxDIA > 225 Then
                MaxDIA = 250
            End If
            Grid_Data.Rows.Add(myRow)
        Else
            txtFirst.Text = "0"
            txtLast.Text = "0"
            btnLast20.Enabled = False
            btnNext20.Enabled = False
        End If

        Correlation = New WebChart.Correlation(Panel4.Width - 30, Panel4.Height - 30, Grid_Data, LineColor)
        Correlation.DashStyle = Drawing2D.DashStyle.Solid
        Correlation.LineWidth = 5
        Correlation.ShowImage(PictureBox1.Image)
    End Sub

End Class
