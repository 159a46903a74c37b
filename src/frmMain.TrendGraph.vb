Imports System.Data.OleDb
Imports System.Security.Cryptography
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Average"

    ''' <summary>
    ''' Draws the weekly-average trend as three stacked charts (systolic, diastolic, pulse) for the
    ''' selected patient. It queries Patient.mdb directly with three grouped queries: all readings
    ''' matching FFilter, then only morning times, then only afternoon and evening times. The
    ''' combined query decides which weeks become columns, and the txtfirst1..txtlast1 window picks
    ''' a run of them. The two time-restricted queries supply rows 1 and 2 of each chart table.
    ''' </summary>
    Public Sub ShowAVGWeek()
        Dim DA As OleDbDataAdapter
        Dim DA1 As OleDbDataAdapter
        Dim DA2 As OleDbDataAdapter
        Dim DT, DT1, DT2, DT3 As DataTable
        Dim cmd As OleDbCommand
        Dim col1 As DataColumn
        Dim col2 As DataColumn
        Dim col3 As DataColumn
        Dim DTAVG1 As DataTable
        Dim DTAVG2 As DataTable
        Dim DTAVG3 As DataTable
        Dim DRAVG1() As DataRow
        Dim DRAVG2() As DataRow
        Dim DRAVG3() As DataRow
        Dim Rw, Rw2, RwV As DataRow
        Dim Cnt, Cnt2 As Integer
        Dim GAVG As WebChart.LineChart
        Dim GAVGDIA As WebChart.LineChart
        Dim GAVGPulse As WebChart.LineChart
        Dim V2 As String
        Dim overlap As Boolean
        Dim Height As Integer
        Dim UpLimit As Integer
        Dim V1 As String
        Dim Width As Integer
        ' The Jet 4.0 connection points at Patient.mdb beside the executable. It is opened inside
        ' the Try and closed in the Finally, so a failed query still releases the file. The
        ' exception itself still reaches the caller; through ShowGraph, its empty Catch ends the
        ' redraw.
        Dim Conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\Patient.mdb")
        cmd = New OleDbCommand

        ' A negative position means no patient row is selected, so all three images are cleared
        ' before any query runs.
        If PatientBindingSource.Position < 0 Then
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            Exit Sub
        End If
        DTAVG1 = New DataTable
        DTAVG2 = New DataTable
        DTAVG3 = New DataTable
        ' Marks the trend graph as the active one, so ShowGraph redraws it through btnGraph2_Click
        ' when a filter changes.
        FActivegraph = 1
        ChangeStrech()
        ' Button2 and Button3 are toggled opposite to each other on FStrech, so exactly one of
        ' them is visible for either value.
        If FStrech = 0 Then
            Button2.Visible = True
            Button3.Visible = False
        Else
            Button2.Visible = False
            Button3.Visible = True
        End If

        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        rdoCompare.Visible = True
        ' Two series names joined by a comma, in the same order as the tables' data rows: row 1
        ' morning, row 2 evening.
        V2 = DisplayName("Morning") + "," + DisplayName("Evening")
        Try
        Conn.Open()
        ' YW is YEAR and WEEK joined as text with Access's & operator. Grouping, ordering and the
        ' later column matching all use that text.
        V1 = "SELECT [YEAR]&WEEK as YW, AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " + FFilter + " GROUP BY [YEAR]&WEEK order by [YEAR]&WEEK"
        DA = New OleDbDataAdapter(V1, Conn)
        ' TIME is compared as text, so these ranges rely on four-digit HHmm values: '0000' to
        ' '1159' is morning, and the next query's '1200' to '2359' is the rest of the day.
        DA1 = New OleDbDataAdapter("SELECT [YEAR]&WEEK as YW, AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " + FFilter + "  and TIME<='1159' and TIME>='0000' GROUP BY [YEAR]&WEEK order by [YEAR]&WEEK", Conn)
        DA2 = New OleDbDataAdapter("SELECT [YEAR]&WEEK as YW, AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " + FFilter + "  and TIME>='1200' and TIME<='2359' GROUP BY [YEAR]&WEEK order by [YEAR]&WEEK", Conn)
        DT = New DataTable
        DT1 = New DataTable
        DT2 = New DataTable
        DT3 = New DataTable

        DA.Fill(DT)
        DA1.Fill(DT1)
        DA2.Fill(DT2)
        ' An empty filter returns every row in table order, which here is the query's ORDER BY.
        ' The count goes to FFoundrowCount1, which the paging buttons share.
        Dim DRLast() As DataRow = DT.Select("")
        FFoundrowCount1 = DRLast.Length
        ' Val turns empty or non-numeric text into 0. A zero or out-of-range start resets to 1, or
        ' to 0..0 when there are no weeks, and both paging buttons are disabled until the checks
        ' below.
        If (Val(txtfirst1.Text) > FFoundrowCount1 Or Val(txtfirst1.Text) = 0) Then
            If FFoundrowCount1 = 0 Then
                txtfirst1.Text = 0
                txtlast1.Text = 0
            Else
                txtfirst1.Text = 1
            End If
            btnLast20.Enabled = False
            btnNext20.Enabled = False
        End If
        ' btnLast20 is enabled only when the window starts beyond the first 120 entries.
        If Val(txtfirst1.Text) > 120 Then btnLast20.Enabled = True Else btnLast20.Enabled = False
        ' Starting from the top, the window ends at the lesser of the count and 120: 150 weeks
        ' gives 1..120 with btnNext20 on, and 40 weeks gives 1..40 with it off. A later start
        ' keeps the existing end, clamped to the count.
        If Val(txtfirst1.Text) <= 1 Then
            If FFoundrowCount1 > 120 Then
                txtlast1.Text = 120
                btnNext20.Enabled = True
            Else
                txtlast1.Text = FFoundrowCount1
                btnNext20.Enabled = False
            End If
        Else
            If FFoundrowCount1 > Val(txtlast1.Text) Then btnNext20.Enabled = True Else btnNext20.Enabled = False
            If FFoundrowCount1 < Val(txtlast1.Text) Then txtlast1.Text = FFoundrowCount1
        End If

        ' Clone copies only the schema. The loop then imports the window rows, turning the 1-based
        ' inclusive text bounds into 0-based indices: 121..150 imports rows 120..149, 30 weeks.
        DT3 = DT.Clone
        If Val(txtfirst1.Text) > 0 And Val(txtlast1.Text) > 0 Then
            For Cnt = Val(txtfirst1.Text) - 1 To Val(txtlast1.Text) - 1
                DT3.ImportRow(DT.Rows(Cnt))
            Next
        End If
        DRAVG1 = DT3.Select("")

        ' Each week in the window becomes one column, named by its YW text, in all three tables.
        ' The names cannot repeat because the query groups by YW, and each column's Caption
        ' defaults to that name, which the matching below relies on.
        For Each Rw In DRAVG1
            col1 = New DataColumn(Rw(0))
            col2 = New DataColumn(Rw(0))
            col3 = New DataColumn(Rw(0))
            DTAVG1.Columns.Add(col1)
            DTAVG2.Columns.Add(col2)
            DTAVG3.Columns.Add(col3)
        Next

        V1 = DisplayName("P2_SYS") + " " + DisplayName("P2_mmHg")
        DRAVG2 = DT1.Select("")
        DRAVG3 = DT2.Select("")
        ' Skipped when the window is empty, leaving tables with no columns and no rows. Row 0
        ' holds the YW labels; column Cnt was made from window row Cnt, so indexing DRAVG1 by Cnt
        ' labels it correctly.
        If DRAVG1.GetUpperBound(0) >= 0 Then
            Rw = DTAVG1.NewRow
            Rw2 = DTAVG2.NewRow
            RwV = DTAVG3.NewRow

            For Cnt = 0 To DTAVG1.Columns.Count - 1
                Rw.Item(Cnt) = DRAVG1(Cnt).Item(0)
                Rw2.Item(Cnt) = DRAVG1(Cnt).Item(0)
                RwV.Item(Cnt) = DRAVG1(Cnt).Item(0)
            Next
            DTAVG1.Rows.Add(Rw)
            DTAVG2.Rows.Add(Rw2)
            DTAVG3.Rows.Add(RwV)

            Rw = DTAVG1.NewRow
            Rw2 = DTAVG2.NewRow
            RwV = DTAVG3.NewRow
            ' Row 1: each morning week is matched to the column with the same YW caption. Its
            ' systolic, diastolic and pulse averages go to the three tables, rounded half away
            ' from zero, so 127.5 becomes 128. Weeks with no morning readings stay DBNull; morning
            ' weeks outside the window match no column and are dropped.
            For Cnt2 = 0 To DRAVG2.GetUpperBound(0)
                For Cnt = 0 To DTAVG1.Columns.Count - 1
                    If DRAVG2(Cnt2).Item(0) = DTAVG1.Columns(Cnt).Caption Then
                        Rw.Item(Cnt) = Math.Round(DRAVG2(Cnt2).Item(1), 0, MidpointRounding.AwayFromZero)
                        Rw2.Item(Cnt) = Math.Round(DRAVG2(Cnt2).Item(2), 0, MidpointRounding.AwayFromZero)
                        RwV.Item(Cnt) = Math.Round(DRAVG2(Cnt2).Item(3), 0, MidpointRounding.AwayFromZero)
                    End If
                Next
            Next
            DTAVG1.Rows.Add(Rw)
            DTAVG2.Rows.Add(Rw2)
            DTAVG3.Rows.Add(RwV)

            Rw = DTAVG1.NewRow
            Rw2 = DTAVG2.NewRow
            RwV = DTAVG3.NewRow
            ' Row 2 is filled the same way from the afternoon and evening averages.
            For Cnt2 = 0 To DRAVG3.GetUpperBound(0)
                For Cnt = 0 To DTAVG1.Columns.Count - 1
                    If DRAVG3(Cnt2).Item(0) = DTAVG1.Columns(Cnt).Caption Then
                        Rw.Item(Cnt) = Math.Round(DRAVG3(Cnt2).Item(1), 0, MidpointRounding.AwayFromZero)
                        Rw2.Item(Cnt) = Math.Round(DRAVG3(Cnt2).Item(2), 0, MidpointRounding.AwayFromZero)
                        RwV.Item(Cnt) = Math.Round(DRAVG3(Cnt2).Item(3), 0, MidpointRounding.AwayFromZero)
                    End If
                Next
            Next
            DTAVG1.Rows.Add(Rw)
            DTAVG2.Rows.Add(Rw2)
            DTAVG3.Rows.Add(RwV)
        End If

        ' Image width grows with the number of columns: 20 px each plus 20 when FStrech is 0, or
        ' 80 each plus 80 when it is 1. Thirty weeks gives 620 or 2480. Any other FStrech leaves
        ' 0, which the next check raises to the panel width.
        Select Case FStrech
            Case 0
                Width = 20 + DTAVG1.Columns.Count * 20
            Case 1
                Width = 80 + DTAVG1.Columns.Count * 80
        End Select
        If Width < Panel4.Width Then Width = Panel4.Width
        ' The box keeps the panel width minus 30, while the chart image is built Width minus 30
        ' wide, so a stretched chart is wider than its box.
        PictureBox1.Width = Panel4.Width - 30
        ' Splits the panel height below PictureBox1 into three equal bands after a 30 px margin. A
        ' 630 px panel with PictureBox1.Top at 30 gives (630-30-30)/3 = 190.
        Height = CInt((Panel4.Height - PictureBox1.Top - 30) / 3)
        PictureBox1.Height = Height
        ' The systolic and diastolic charts pass 200 and False for the fourth argument; the pulse
        ' chart below passes 100 and True.
        GAVG = New WebChart.LineChart(Width - 30, Height, DTAVG1, False, V1, 200, False, V2)
        GAVG.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GAVG.LineWidth = 5
        GAVG.ShowImage(PictureBox1.Image)

        V1 = DisplayName("P2_DIA") + " " + DisplayName("P2_mmHg")
        UpLimit = 200
        overlap = False
        PictureBox2.Width = Panel4.Width - 30
        PictureBox2.Height = Height
        ' The diastolic box sits directly under the systolic one, and the pulse box one further
        ' band down.
        PictureBox2.Top = PictureBox1.Top + Height
        PictureBox2.Left = PictureBox1.Left
        GAVGDIA = New WebChart.LineChart(Width - 30, Height, DTAVG2, False, V1, UpLimit, overlap, V2)
        GAVGDIA.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GAVGDIA.LineWidth = 5
        GAVGDIA.ShowImage(PictureBox2.Image)

        PictureBox3.Width = Panel4.Width - 30
        PictureBox3.Height = Height
        V1 = DisplayName("ST_pulse") + " " + DisplayName("Pmin")
        UpLimit = 100
        overlap = False
        PictureBox3.Top = PictureBox1.Top + (2 * Height)
        PictureBox3.Left = PictureBox1.Left
        GAVGPulse = New WebChart.LineChart(Width - 30, Height, DTAVG3, True, V1, UpLimit, overlap, V2)
        GAVGPulse.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GAVGPulse.LineWidth = 5
        GAVGPulse.ShowImage(PictureBox3.Image)
        PictureBox3.Visible = True
        Finally
        Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Draws the yearly averages from the BPYEAR table already held in PatientDataSet1, with no
    ''' database query and no paging, so pnlNextData is hidden. ShowGraph refills BPYEAR when a date
    ''' bound is set. Item 0 of each row becomes a column label, and items 1, 2 and 3 fill the
    ''' systolic, diastolic and pulse charts. Each chart has a single, unrounded data row and an
    ''' empty series-name string.
    ''' </summary>
    Public Sub ShowAVGYEAR()
        Dim col1 As DataColumn
        Dim DTAVG1 As DataTable
        Dim DRAVG1() As DataRow
        Dim Rw, RwV, RwVDIA, RwVPulse As DataRow
        Dim Cnt, Cnt2 As Integer
        Dim GAVG As WebChart.LineChart
        Dim GAVGDIA As WebChart.LineChart
        Dim GAVGPulse As WebChart.LineChart
        Dim overlap As Boolean
        Dim Height As Integer
        Dim UpLimit As Integer
        Dim V1 As String
        Dim Width As Integer

        If PatientBindingSource.Position < 0 Then
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            Exit Sub
        End If

        DTAVG1 = New DataTable
        FActivegraph = 1
        ChangeStrech()
        pnlNextData.Visible = False
        If FStrech = 0 Then
            Button2.Visible = True
            Button3.Visible = False
        Else
            Button2.Visible = False
            Button3.Visible = True
        End If

        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        rdoCompare.Visible = True
        ' All BPYEAR rows, sorted by the YEAR column, so columns run in that order.
        DRAVG1 = Me.PatientDataSet1.BPYEAR.Select("", "YEAR")

        For Each Rw In DRAVG1
            col1 = New DataColumn(Rw(0))
            DTAVG1.Columns.Add(col1)
        Next

        V1 = DisplayName("P2_SYS") + " " + DisplayName("P2_mmHg")
        ' Row 0 holds the labels, and row 1 holds item 1 for each column whose caption matches the
        ' row's label.
        If DRAVG1.GetUpperBound(0) >= 0 Then
            RwV = DTAVG1.NewRow
            For Cnt = 0 To DTAVG1.Columns.Count - 1
                RwV.Item(Cnt) = DRAVG1(Cnt).Item(0)
            Next
            DTAVG1.Rows.Add(RwV)
            RwV = DTAVG1.NewRow
            For Cnt2 = 0 To DRAVG1.GetUpperBound(0)
                For Cnt = 0 To DTAVG1.Columns.Count - 1
                    If DRAVG1(Cnt2).Item(0) = DTAVG1.Columns(Cnt).Caption Then
                        RwV.Item(Cnt) = DRAVG1(Cnt2).Item(1)
                    End If
                Next
            Next
            DTAVG1.Rows.Add(RwV)
        End If

        Select Case FStrech
            Case 0
                Width = 20 + DTAVG1.Columns.Count * 20
            Case 1
                Width = 80 + DTAVG1.Columns.Count * 80
        End Select
        If Width < Panel4.Width Then Width = Panel4.Width
        PictureBox1.Width = Panel4.Width - 30
        Height = CInt((Panel4.Height - 30) / 3)
        PictureBox1.Height = Height
        GAVG = New WebChart.LineChart(Width - 30, Height, DTAVG1, False, V1, 200, False, "")
        GAVG.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GAVG.LineWidth = 5
        GAVG.ShowImage(PictureBox1.Image)

        V1 = DisplayName("P2_DIA") + " " + DisplayName("P2_mmHg")
        UpLimit = 200
        overlap = False
        ' One table serves all three charts. Clearing the rows keeps the year columns, and the
        ' label and data rows are rebuilt only after the systolic chart has been created and
        ' shown.
        DTAVG1.Rows.Clear()
        If DRAVG1.GetUpperBound(0) >= 0 Then
            RwVDIA = DTAVG1.NewRow
            For Cnt = 0 To DTAVG1.Columns.Count - 1
                If DRAVG1.GetUpperBound(0) >= Cnt Then
                    If DRAVG1(Cnt).Item(0) = DTAVG1.Columns(Cnt).Caption Then
                        RwVDIA.Item(Cnt) = DRAVG1(Cnt).Item(0)
                    End If
                End If
            Next
            ' The second row takes item 2 of the row at each column's own index.
            DTAVG1.Rows.Add(RwVDIA)
            RwVDIA = DTAVG1.NewRow
            For Cnt = 0 To DTAVG1.Columns.Count - 1
                If DRAVG1.GetUpperBound(0) >= Cnt Then
                    If DRAVG1(Cnt).Item(0) = DTAVG1.Columns(Cnt).Caption Then
                        RwVDIA.Item(Cnt) = DRAVG1(Cnt).Item(2)
                    End If
                End If
            Next
            DTAVG1.Rows.Add(RwVDIA)

        End If

        PictureBox2.Width = Panel4.Width - 30
        PictureBox2.Height = Height
        ' Here Height ignores PictureBox1.Top, and the lower boxes sit at fixed offsets from the
        ' panel top. A 630 px panel gives Height 200, with boxes at 205 and 410.
        PictureBox2.Top = Height + 5
        PictureBox2.Left = PictureBox1.Left
        GAVGDIA = New WebChart.LineChart(Width - 30, Height, DTAVG1, False, V1, UpLimit, overlap, "")
        GAVGDIA.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GAVGDIA.LineWidth = 5
        GAVGDIA.ShowImage(PictureBox2.Image)
        PictureBox3.Width = Panel4.Width - 30
        PictureBox3.Height = Height
        DTAVG1.Rows.Clear()
        If DRAVG1.GetUpperBound(0) >= 0 Then
            RwVPulse = DTAVG1.NewRow
            For Cnt = 0 To DTAVG1.Columns.Count - 1
                RwVPulse.Item(Cnt) = DRAVG1(Cnt).Item(0)
            Next
            DTAVG1.Rows.Add(RwVPulse)
            RwVPulse = DTAVG1.NewRow
            ' The pulse row takes item 3, matched by caption as for the systolic row.
            For Cnt2 = 0 To DRAVG1.GetUpperBound(0)
                For Cnt = 0 To DTAVG1.Columns.Count - 1
                    If DRAVG1(Cnt2).Item(0) = DTAVG1.Columns(Cnt).Caption Then
                        RwVPulse.Item(Cnt) = DRAVG1(Cnt2).Item(3)
                    End If
                Next
            Next
            DTAVG1.Rows.Add(RwVPulse)
        End If

        V1 = DisplayName("ST_pulse") + " " + DisplayName("Pmin")
        UpLimit = 100
        overlap = False
        PictureBox3.Top = (2 * Height) + 10
        PictureBox3.Left = PictureBox1.Left
        GAVGPulse = New WebChart.LineChart(Width - 30, Height, DTAVG1, True, V1, UpLimit, overlap, "")
        GAVGPulse.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GAVGPulse.LineWidth = 5
        GAVGPulse.ShowImage(PictureBox3.Image)
        PictureBox3.Visible = True
    End Sub

#End Region

    ''' <summary>
    ''' Entry point for the trend graph; ShowGraph also calls it with a Nothing event argument. It
    ''' swaps in the txtfirst1/txtlast1 paging boxes, then hands off to the weekly, monthly or
    ''' yearly average view if one is chosen. Otherwise it plots individual readings from the BP
    ''' table already in memory, with the same 120-entry paging as the weekly view.
    ''' </summary>
    Private Sub btnGraph2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGraph2.Click
        Dim DRAll() As DataRow
        Dim DREvening() As DataRow
        Dim DTSYS, DTDIA, DTPulse As DataTable
        Dim Rw, RwS, RwD, RwP As DataRow
        Dim Cnt, Pos As Integer
        Dim GSYS As WebChart.LineChart
        Dim GDIA As WebChart.LineChart
        Dim GPulse As WebChart.LineChart
        Dim V1, V2 As String
        Dim Height As Integer
        Dim Width As Integer

        If PatientBindingSource.Position < 0 Then
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            Exit Sub
        End If
        FActivegraph = 1
        ' The paging panel is shown before the hand-off; the yearly view hides it again.
        pnlNextData.Visible = True
        txtFirst.Visible = False
        txtLast.Visible = False
        txtfirst1.Visible = True
        txtlast1.Visible = True
        If rdoWeekly.Checked Then
            ShowAVGWeek()
            Exit Sub
        ElseIf rdoMonthly.Checked Then
            ShowAVGMonth()
            Exit Sub
        ElseIf rdoYearly.Checked Then
            ShowAVGYEAR()
            Exit Sub
        End If

        ChangeStrech()
        If FStrech = 0 Then
            Button2.Visible = True
            Button3.Visible = False
        Else
            Button2.Visible = False
            Button3.Visible = True
        End If
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        rdoCompare.Visible = True

        ' One column per reading, in date and time order. Compare puts the morning readings
        ' (FFilter) in row 1 and the evening readings (FFilter1) in row 2 of the same columns.
        If rdoCompare.Checked Then
            DRAll = Me.PatientDataSet1.BP.Select("(" + FFilter + ") or (" + FFilter1 + ")", "DATE,TIME")
            ' Both Select calls return rows of the same BP table, so an evening row here is the
            ' same object as in DRAll. That lets Array.IndexOf below find it by reference.
            DREvening = Me.PatientDataSet1.BP.Select(FFilter1, "DATE,TIME")
            V2 = DisplayName("Morning") + "," + DisplayName("Evening")
        Else
            DRAll = Me.PatientDataSet1.BP.Select(FFilter, "DATE,TIME")
            ' An empty evening array makes every IndexOf result -1, so with a single pass all
            ' readings land in row 1.
            DREvening = New DataRow() {}
            V2 = ""
        End If
        ' The paging rules are the same as in the weekly view, counted in readings instead of
        ' weeks.
        FFoundrowCount1 = DRAll.Length
        If (Val(txtfirst1.Text) > FFoundrowCount1 Or Val(txtfirst1.Text) = 0) Then
            If FFoundrowCount1 = 0 Then
                txtfirst1.Text = 0
                txtlast1.Text = 0
            Else
                txtfirst1.Text = 1
            End If
            btnLast20.Enabled = False
            btnNext20.Enabled = False
        End If
        If Val(txtfirst1.Text) > 120 Then btnLast20.Enabled = True Else btnLast20.Enabled = False
        If Val(txtfirst1.Text) <= 1 Then
            If FFoundrowCount1 > 120 Then
                txtlast1.Text = 120
                btnNext20.Enabled = True
            Else
                txtlast1.Text = FFoundrowCount1
                btnNext20.Enabled = False
            End If
        Else
            If FFoundrowCount1 > Val(txtlast1.Text) Then btnNext20.Enabled = True Else btnNext20.Enabled = False
            If FFoundrowCount1 < Val(txtlast1.Text) Then txtlast1.Text = FFoundrowCount1
        End If

        DTSYS = New DataTable
        DTDIA = New DataTable
        DTPulse = New DataTable
        ' One auto-named column per reading in the window: first 1 and last 120 give 120 columns.
        ' Column Cnt is read from DRAll at index txtfirst1 - 1 + Cnt.
        If Val(txtfirst1.Text) > 0 And Val(txtlast1.Text) > 0 Then
            For Cnt = Val(txtfirst1.Text) - 1 To Val(txtlast1.Text) - 1
                DTSYS.Columns.Add()
                DTDIA.Columns.Add()
                DTPulse.Columns.Add()
            Next
            ' Row 0 holds the keys the chart prints under its axis: DATE and TIME as yyyyMMddHHmm.
            RwS = DTSYS.NewRow
            RwD = DTDIA.NewRow
            RwP = DTPulse.NewRow
            For Cnt = 0 To DTSYS.Columns.Count - 1
                Rw = DRAll(Val(txtfirst1.Text) - 1 + Cnt)
                RwS(Cnt) = Rw("DATE").ToString + Rw("TIME").ToString
                RwD(Cnt) = RwS(Cnt)
                RwP(Cnt) = RwS(Cnt)
            Next
            DTSYS.Rows.Add(RwS)
            DTDIA.Rows.Add(RwD)
            DTPulse.Rows.Add(RwP)
            ' IIf returns Object, which the For converts: two passes when comparing, one
            ' otherwise. Each pass fills only its own readings, so a morning reading in column 5
            ' has values in row 1 and DBNull in row 2.
            For Pos = 1 To IIf(rdoCompare.Checked, 2, 1)
                RwS = DTSYS.NewRow
                RwD = DTDIA.NewRow
                RwP = DTPulse.NewRow
                For Cnt = 0 To DTSYS.Columns.Count - 1
                    Rw = DRAll(Val(txtfirst1.Text) - 1 + Cnt)
                    ' Row 2 takes the evening readings, row 1 all others.
                    If (Array.IndexOf(DREvening, Rw) >= 0) = (Pos = 2) Then
                        RwS(Cnt) = Rw("SYS")
                        RwD(Cnt) = Rw("DIA")
                        RwP(Cnt) = Rw("PULSE")
                    End If
                Next
                DTSYS.Rows.Add(RwS)
                DTDIA.Rows.Add(RwD)
                DTPulse.Rows.Add(RwP)
            Next
        End If

        ' Width follows the same per-column rule as the average views, so a 120-reading window at
        ' FStrech 1 is 9680 px.
        Select Case FStrech
            Case 0
                Width = 20 + DTSYS.Columns.Count * 20
            Case 1
                Width = 80 + DTSYS.Columns.Count * 80
        End Select
        If Width < Panel4.Width Then Width = Panel4.Width
        PictureBox1.Width = Panel4.Width - 30
        Height = CInt((Panel4.Height - PictureBox1.Top - 30) / 3)
        PictureBox1.Height = Height
        V1 = DisplayName("P2_SYS") + " " + DisplayName("P2_mmHg")
        GSYS = New WebChart.LineChart(Width - 30, Height, DTSYS, False, V1, 200, False, V2)
        GSYS.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GSYS.LineWidth = 5
        GSYS.ShowImage(PictureBox1.Image)

        V1 = DisplayName("P2_DIA") + " " + DisplayName("P2_mmHg")
        PictureBox2.Width = Panel4.Width - 30
        PictureBox2.Height = Height
        PictureBox2.Top = PictureBox1.Top + Height
        PictureBox2.Left = PictureBox1.Left
        GDIA = New WebChart.LineChart(Width - 30, Height, DTDIA, False, V1, 200, False, V2)
        GDIA.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GDIA.LineWidth = 5
        GDIA.ShowImage(PictureBox2.Image)

        V1 = DisplayName("ST_pulse") + " " + DisplayName("Pmin")
        PictureBox3.Width = Panel4.Width - 30
        PictureBox3.Height = Height
        PictureBox3.Top = PictureBox1.Top + (2 * Height)
        PictureBox3.Left = PictureBox1.Left
        ' Only the pulse chart passes True and a limit of 100.
        GPulse = New WebChart.LineChart(Width - 30, Height, DTPulse, True, V1, 100, False, V2)
        GPulse.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        GPulse.LineWidth = 5
        GPulse.ShowImage(PictureBox3.Image)
        PictureBox3.Visible = True
    End Sub

    ''' <summary>
    ''' Rebuilds three filter expressions from the selected patient and the date boxes. FFilterTotal
    ''' has patient and dates only; FFilter also carries the morning, evening or compare time range;
    ''' FFilter1 carries the evening range in compare mode. Dates are formatted yyyyMMdd and
    ''' compared as text. The graph named by FActivegraph is then redrawn, and any exception from
    ''' building or drawing ends the call with no message.
    ''' </summary>
    Public Sub ShowGraph()
        Try
            ' The calendar form is hidden on every call, before the patient check.
            My.Forms.frmCalendar1.Hide()
            If PatientBindingSource.Position < 0 Then
                PictureBox1.Image = Nothing
                PictureBox2.Image = Nothing
                PictureBox3.Image = Nothing
                Exit Sub
            End If
            ' The filter text is used both by DataTable.Select and inside the OleDb SQL in
            ' ShowAVGWeek, so it must stay valid in both syntaxes.
            FFilter = "Patient_ID='" + Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Patient_ID").ToString + "'"
            FFilter1 = FFilter
            FFilterTotal = FFilter
            If tbFrom.Text <> "" Then
                FFilter = FFilter + " and DATE>='" + FormatDate(tbFrom.Text, "yyyyMMdd") + "'"
                FFilter1 = FFilter1 + " and DATE>='" + FormatDate(tbFrom.Text, "yyyyMMdd") + "'"
                FFilterTotal = FFilterTotal + " and DATE>='" + FormatDate(tbFrom.Text, "yyyyMMdd") + "'"
                ' When both dates are set, this From-only fill is followed by the two-bound fill
                ' below.
                BPYEARTableAdapter1.FillByFrom(Me.PatientDataSet1.BPYEAR, Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Patient_ID").ToString, FormatDate(tbFrom.Text, "yyyyMMdd"))
            End If
            If tbTo.Text <> "" Then
                FFilter = FFilter + " and DATE<='" + FormatDate(tbTo.Text, "yyyyMMdd") + "'"
                FFilter1 = FFilter1 + " and DATE<='" + FormatDate(tbTo.Text, "yyyyMMdd") + "'"
                FFilterTotal = FFilterTotal + " and DATE<='" + FormatDate(tbTo.Text, "yyyyMMdd") + "'"
                BPYEARTableAdapter1.FillByFrom(Me.PatientDataSet1.BPYEAR, Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Patient_ID").ToString, FormatDate(tbFrom.Text, "yyyyMMdd"), FormatDate(tbTo.Text, "yyyyMMdd"))
            End If
            ' Morning and evening are '0000'–'1159' and '1200'–'2359' on four-digit TIME text. In
            ' compare mode FFilter takes morning and FFilter1 evening; otherwise FFilter1 keeps
            ' patient and dates only.
            If rdoMorning.Checked Then FFilter = FFilter + " and TIME<='1159' and TIME>='0000'"
            If rdoEvening.Checked Then FFilter = FFilter + " and TIME>='1200' and TIME<='2359'"
            If rdoCompare.Checked Then
                FFilter = FFilter + " and TIME<='1159' and TIME>='0000'"
                FFilter1 = FFilter1 + " and TIME>='1200' and TIME<='2359'"
            End If

            ' 1 redraws through btnGraph2_Click, 2 through btnHistogram_Click, 3 through
            ' btnCorrelation_Click after relabelling the paging buttons, and 4 through
            ' btnPie_Click. Any other value redraws nothing.
            If FActivegraph = 1 Then
                btnGraph2_Click(btnGraph2, Nothing)
            ElseIf FActivegraph = 2 Then
                btnHistogram_Click(btnHistogram, Nothing)
            ElseIf FActivegraph = 3 Then
                btnLast20.Text = DisplayName("Gr_Last 20 data")
                btnNext20.Text = DisplayName("Gr_next 20 data")
                pnlNextData.Visible = True
                btnCorrelation_Click(btnCorrelation, Nothing)
            ElseIf FActivegraph = 4 Then
                btnPie_Click(btnPie, Nothing)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles both date boxes. The range check compares the raw box texts as strings, and an empty
    ''' bound always passes. A passing range redraws only when FShowgraph is set.
    ''' </summary>
    Private Sub tbFrom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFrom.TextChanged, tbTo.TextChanged
        Dim Pos As Integer
        Dim Length As Integer
        Dim S, D As String
        txtFromShow.Text = FormatDate(tbFrom.Text, "")
        txtToShow.Text = FormatDate(tbTo.Text, "")
        If (tbTo.Text >= tbFrom.Text Or tbTo.Text = "" Or tbFrom.Text = "") Then
            If FShowgraph Then
                ShowGraph()
            End If
        Else
            ' The language row's Msg_P3Del_Btn_Del text is split at its first '|'. "Text|Title"
            ' shows "Text" as the message and "Title" as the caption.
            Pos = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.IndexOf("|")
            Length = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Length
            S = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Substring(0, Pos)
            D = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Substring(Pos + 1, Length - Pos - 1)
            MessageBox.Show(S, D, MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            ' Clearing tbFrom raises this handler again. With From empty the check passes, so the
            ' graph redraws without the lower bound.
            tbFrom.Text = ""
            If tbFrom.CanFocus = True Then
                tbFrom.Focus()
            End If
        End If

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Try
            ' The help file follows the language position: position 0 opens help-1.pdf and
            ' position 2 opens help-3.pdf. If that fails, help-1.pdf is tried, and if both fail
            ' the Msg_pdf text is shown.
            OpenDocument(IO.Path.Combine(Application.StartupPath, "help-" + (LanguageBindingSource.Position + 1).ToString + ".pdf"))
        Catch
            Try
                OpenDocument(IO.Path.Combine(Application.StartupPath, "help-1.pdf"))
            Catch
                MsgBox(DisplayName("Msg_pdf"))
            End Try
        End Try
    End Sub

    ' Mono's Process.Start opens no document (it throws for a file that is not executable), so
    ' there the file goes to the desktop's opener, xdg-open; a missing file throws as on Windows.
    Private Sub OpenDocument(ByVal file As String)
        ' Type.GetType("Mono.Runtime") returns a type only under Mono. Otherwise Process.Start
        ' hands the path to the shell, which opens it in the viewer associated with .pdf.
        If Type.GetType("Mono.Runtime") Is Nothing Then
            System.Diagnostics.Process.Start(file)
        ElseIf IO.File.Exists(file) Then
            ' The path is wrapped in double quotes so that spaces in the startup folder keep it a
            ' single argument to xdg-open.
            System.Diagnostics.Process.Start("xdg-open", """" + file + """")
        Else
            Throw New IO.FileNotFoundException(file)
        End If
    End Sub

    Private Sub BPDataGridView_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BPDataGridView.MouseCaptureChanged

    End Sub

End Class
