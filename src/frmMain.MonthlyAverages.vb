' Builds the monthly-average blood-pressure view for the selected patient. ShowAVGMonth reads the
' BP table from Patient.mdb in the application folder and averages systolic, diastolic and pulse
' per year-month. It draws three stacked line charts into PictureBox1 to PictureBox3, each
' comparing a morning series with an evening series split at noon. The months shown are a page of
' at most 120 whose 1-based bounds live in txtfirst1 and txtlast1. FFilter must already hold a
' valid SQL condition, and FFoundrowCount1 is left holding the total month count.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Imaging


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub ShowAVGMonth()

        Dim adapter1 As OleDb.OleDbDataAdapter
        Dim adapter2 As OleDb.OleDbDataAdapter
        Dim adapter3 As OleDb.OleDbDataAdapter
        Dim dt As DataTable
        Dim dt1 As DataTable
        Dim dt2 As DataTable
        Dim dt3 As DataTable

        Dim connection As New _
      OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Patient.mdb")
        Dim cmdtmp As New OleDb.OleDbCommand
        ' With no current patient record, the pictures are cleared and no query runs.
        If Me.PatientBindingSource.Position < 0 Then
            Me.PictureBox1.Image = Nothing
            Me.PictureBox2.Image = Nothing
            Me.PictureBox3.Image = Nothing
            Exit Sub
        End If
        Dim table As New DataTable
        Dim table1 As New DataTable
        Dim table2 As New DataTable
        FActivegraph = 1
        ChangeStrech()
        ' Only one of Button2 and Button3 is shown, chosen by the FStrech value after ChangeStrech
        ' has run.
        If FStrech = 0 Then
            Me.Button2.Visible = True
            Me.Button3.Visible = False
        Else
            Me.Button2.Visible = False
            Me.Button3.Visible = True
        End If
        Me.PictureBox1.Visible = True
        Me.PictureBox2.Visible = True
        Me.PictureBox3.Visible = False
         Me.rdoCompare.Visible = True
        Dim legendtext As String
        legendtext = DisplayName("Morning") & "," & DisplayName("Evening")

        Dim row2 As DataRow
        Try
        connection.Open()
        Dim qrystr As String

      
        ' The month key is YEAR and MONTH joined as text, so grouping, ordering and later column
        ' names all use that concatenated string.
        qrystr = "SELECT [YEAR]&MONTH as YM, AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " + FFilter + " GROUP BY [YEAR]&MONTH order by [YEAR]&MONTH"
        adapter1 = New OleDb.OleDbDataAdapter(qrystr, connection)
        ' TIME is compared as text, so the morning and evening split expects four-character HHMM
        ' values: up to '1159' is morning, from '1200' is evening.
        adapter2 = New OleDb.OleDbDataAdapter("SELECT [YEAR]&MONTH as YM, AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " & FFilter & "  and TIME<='1159' and TIME>='0000' GROUP BY [YEAR]&MONTH order by [YEAR]&MONTH", connection)
        adapter3 = New OleDb.OleDbDataAdapter("SELECT [YEAR]&MONTH as YM, AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA,AVG(PULSE) AS avgPULSE FROM(BP) where " & FFilter & "  and TIME>='1200' and TIME<='2359' GROUP BY [YEAR]&MONTH order by [YEAR]&MONTH", connection)
        dt = New DataTable
        dt1 = New DataTable
        dt2 = New DataTable
        dt3 = New DataTable
        ' Only dt decides which months become chart columns; dt1 and dt2 only supply values for
        ' months that dt also contains.
        adapter1.Fill(dt)
        adapter2.Fill(dt1)
        adapter3.Fill(dt2)

        Dim Foundrows As DataRow()

        Foundrows = dt.Select()
        FFoundrowCount1 = Foundrows.Length

        If Val(txtfirst1.Text) > FFoundrowCount1 Or Val(txtfirst1.Text) = 0 Then
            If FFoundrowCount1 = 0 Then
                txtfirst1.Text = 0
                txtlast1.Text = 0
            Else
                txtfirst1.Text = 1
            End If

            btnLast20.Enabled = False
            btnNext20.Enabled = False


        End If
        ' The previous-page button is enabled only when the page starts after month 120, so at
        ' least one earlier page exists.
        If Val(txtfirst1.Text) > 120 Then
            btnLast20.Enabled = True
        Else
            btnLast20.Enabled = False
        End If

        If Val(txtfirst1.Text) <= 1 Then
            If FFoundrowCount1 > 120 Then
                txtlast1.Text = 120
                btnNext20.Enabled = True
            Else
                txtlast1.Text = FFoundrowCount1
                btnNext20.Enabled = False
            End If
        Else
            ' On later pages txtlast1 is kept unless the month count does not exceed it, in which
            ' case it is clamped to the count and no next page is offered.
            If FFoundrowCount1 > Val(txtlast1.Text) Then
                btnNext20.Enabled = True
            Else
                txtlast1.Text = FFoundrowCount1
                btnNext20.Enabled = False
            End If
        End If
        Dim i As Integer
        Dim lo As Integer
        dt3 = dt.Clone
        ' The textbox bounds are 1-based and inclusive, so rows first-1 through last-1 of dt are
        ' copied into dt3.
        If Val(txtfirst1.Text) > 0 And Val(txtlast1.Text) > 0 Then
            For i = Val(txtfirst1.Text) - 1 To Val(txtlast1.Text) - 1
                dt3.ImportRow(dt.Rows(i))
            Next i
        End If
        Dim foundrow3() As DataRow
        foundrow3 = dt3.Select()
        ' Each month in the page becomes one column in all three tables; the column is named with
        ' the YM text, which also becomes its default caption.
        For Each row2 In foundrow3
            '*** Create column in table
            Dim col1 As DataColumn
            Dim col2 As DataColumn
            Dim col3 As DataColumn
            col1 = New DataColumn(row2.Item(0))
            col2 = New DataColumn(row2.Item(0))
            col3 = New DataColumn(row2.Item(0))
            table.Columns.Add(col1)
            table1.Columns.Add(col2)
            table2.Columns.Add(col3)
        Next
        Dim Caption1 As String
        Caption1 = DisplayName("P2_SYS") & " " & DisplayName("P2_mmHg")
        Dim foundrows1 As DataRow()
        Dim foundrows2 As DataRow()

        Dim newrow As DataRow
        Dim newrow1 As DataRow
        Dim newrow2 As DataRow


        foundrows1 = dt1.Select()
        foundrows2 = dt2.Select()

        ' Each table gets three rows: row 0 holds the month labels, row 1 the morning averages and
        ' row 2 the evening averages. An empty page adds no rows or columns.
        If foundrow3.GetUpperBound(0) >= 0 Then
            newrow = table.NewRow
            newrow1 = table1.NewRow
            newrow2 = table2.NewRow

            For i = 0 To table.Columns.Count - 1
                ' This relies on the columns having been added in the same order as foundrow3, so
                ' column i belongs to row i.
                newrow.Item(i) = foundrow3(i).Item(0)
                newrow1.Item(i) = foundrow3(i).Item(0)
                newrow2.Item(i) = foundrow3(i).Item(0)
            Next
            table.Rows.Add(newrow)
            table1.Rows.Add(newrow1)
            table2.Rows.Add(newrow2)
            newrow = table.NewRow
            newrow1 = table1.NewRow
            newrow2 = table2.NewRow
            ' Each morning month is matched to a column by caption. Months outside the page match
            ' nothing, and page months with no morning readings leave their cell unset.
            For lo = 0 To foundrows1.GetUpperBound(0)
                For i = 0 To table.Columns.Count - 1
                    If foundrows1(lo).Item(0) = table.Columns.Item(i).Caption Then

                        ' Averages are rounded to whole numbers with halves going up, so 127.5
                        ' becomes 128.
                        newrow.Item(i) = Math.Round(foundrows1(lo).Item(1), 0, MidpointRounding.AwayFromZero)
                        newrow1.Item(i) = Math.Round(foundrows1(lo).Item(2), 0, MidpointRounding.AwayFromZero)
                        newrow2.Item(i) = Math.Round(foundrows1(lo).Item(3), 0, MidpointRounding.AwayFromZero)
                    End If


                Next
            Next
            table.Rows.Add(newrow)
            table1.Rows.Add(newrow1)
            table2.Rows.Add(newrow2)


            newrow = table.NewRow
            newrow1 = table1.NewRow
            newrow2 = table2.NewRow
            For lo = 0 To foundrows2.GetUpperBound(0)
                For i = 0 To table.Columns.Count - 1
                    If foundrows2(lo).Item(0) = table.Columns.Item(i).Caption Then

                        newrow.Item(i) = Math.Round(foundrows2(lo).Item(1), 0, MidpointRounding.AwayFromZero)
                        newrow1.Item(i) = Math.Round(foundrows2(lo).Item(2), 0, MidpointRounding.AwayFromZero)
                        newrow2.Item(i) = Math.Round(foundrows2(lo).Item(3), 0, MidpointRounding.AwayFromZero)
                    End If


                Next
            Next
            table.Rows.Add(newrow)
            table1.Rows.Add(newrow1)
            table2.Rows.Add(newrow2)
        End If

        Dim strechwidth As Integer

        ' Example: 30 months at FStrech 0 gives 20 + 30*20 = 620 pixels, and at FStrech 1 gives 80
        ' + 30*80 = 2480.
        Select Case FStrech
            Case 0
                strechwidth = 20 + (table.Columns.Count * 20)
            Case 1
                strechwidth = 80 + (table.Columns.Count * 80)

        End Select

        ' The chart is never narrower than Panel4, so short ranges are spread over the visible
        ' width.
        If strechwidth < Me.Panel4.Width Then
            strechwidth = Me.Panel4.Width
        End If

        Me.PictureBox1.Width = Me.Panel4.Width - 30
        Dim nheight As Integer
        ' The three charts share the space below PictureBox1's top: a 700-high panel with Top 10
        ' gives (700 - 10 - 30) / 3 = 220 each.
        nheight = CInt((Me.Panel4.Height - Me.PictureBox1.Top - 30) / 3)

        Me.PictureBox1.Height = nheight
        Dim line As WebChart.LineChart
        ' The chart is drawn 30 pixels narrower than the stretched width, while the PictureBox
        ' itself tracks Panel4's width; the existing PictureBox1 image is passed to ShowImage.
        line = New WebChart.LineChart(CInt(strechwidth - 30), nheight, table, False, Caption1, 200, False, legendtext)
        line.DashStyle = DashStyle.Solid
        line.LineWidth = 5
        line.ShowImage(Me.PictureBox1.Image)

        Caption1 = DisplayName("P2_DIA") & " " & DisplayName("P2_mmHg")
        Dim maxvalue As Integer
        Dim istart0 As Boolean
        maxvalue = 200
        istart0 = False

        Me.PictureBox2.Width = Me.Panel4.Width - 30
        Me.PictureBox2.Height = nheight
        Me.PictureBox2.Top = Me.PictureBox1.Top + nheight
        Me.PictureBox2.Left = Me.PictureBox1.Left
        Dim line1 As WebChart.LineChart
        line1 = New WebChart.LineChart(CInt(strechwidth - 30), nheight, table1, False, Caption1, maxvalue, istart0, legendtext)
        line1.DashStyle = DashStyle.Solid
        line1.LineWidth = 5
        line1.ShowImage(Me.PictureBox2.Image)
        Me.PictureBox3.Width = Me.Panel4.Width - 30
        Me.PictureBox3.Height = nheight


        Caption1 = DisplayName("ST_pulse") & " " & DisplayName("Pmin")
        maxvalue = 100
        istart0 = False


        Me.PictureBox3.Top = Me.PictureBox1.Top + 2 * nheight
        Me.PictureBox3.Left = Me.PictureBox1.Left
        Dim line2 As WebChart.LineChart
        ' The pulse chart passes True where the other two pass False, and uses a maximum of 100
        ' instead of 200.
        line2 = New WebChart.LineChart(CInt(strechwidth - 30), nheight, table2, True, Caption1, maxvalue, istart0, legendtext)
        line2.DashStyle = DashStyle.Solid
        line2.LineWidth = 5
        line2.ShowImage(Me.PictureBox3.Image)
        Me.PictureBox3.Visible = True
        Finally
        ' The connection is closed even when a query or chart fails; such exceptions still reach
        ' the caller because there is no Catch.
        connection.Close()
        End Try

    End Sub


End Class
