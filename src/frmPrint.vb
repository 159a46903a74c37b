''' <summary>
''' Lets the user print either the rows currently filtered in frmMain's BP table or a numbered range
''' of its grid rows. When the form becomes visible, both range combos are filled from frmMain's
''' grid. On print, the chosen rows go into foundRows, then the average, maximum and minimum of
''' columns 5, 6 and 7 are worked out before frmMain's preview dialog and PrintDocument1 take over.
''' The language position follows frmMain, so messages use the same language.
''' </summary>
Public Class frmPrint
    Public foundRows() As DataRow
    ''' <summary>
    ''' The i fields hold sums that become rounded averages, the m fields hold maxima and the n
    ''' fields hold minima of columns 5, 6 and 7 of foundRows.
    ''' </summary>
    Public iSYS, iDIA, iPulse, mSYS, mDIA, mPulse, nSYS, nDIA, nPulse As Integer
    Private Sub frmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LanguageTableAdapter.Fill(Me.PatientDataSet2.Language)
        ' Keeps the Language lookups in btnPrint_Click on the same row that frmMain uses.
        Me.LanguageBindingSource.Position = frmMain.LanguageBindingSource.Position
    End Sub

    Private Sub rbOne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFrom.CheckedChanged, rbOne.CheckedChanged
        ' One handler serves both radio buttons, so the range combos can be used only while the
        ' range option is chosen.
        cboFrom.Enabled = rbFrom.Checked
        cboTo.Enabled = rbFrom.Checked
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If frmMain.PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            frmMain.PrintPreviewDialog1.Width = frmMain.Width
            frmMain.PrintPreviewDialog1.Height = frmMain.Height
            frmMain.PrintPreviewDialog1.Top = frmMain.Top
            frmMain.PrintPreviewDialog1.Left = frmMain.Left
            If rbOne.Checked = True Then
                ' Rows are picked by the filter currently on frmMain's BP binding source and
                ' sorted by DATE, then TIME.
                foundRows = frmMain.PatientDataSet1.BP.Select(frmMain.BPBindingSource.Filter, "DATE,TIME")
            End If
            If rbFrom.Checked = True Then
                ' The combo texts act as 1-based grid row numbers, so From=2 and To=4 collect the
                ' IDs of grid rows 1, 2 and 3 into a quoted list like 'a','b','c'.
                If IsNumeric(cboTo.Text) AndAlso IsNumeric(cboFrom.Text) AndAlso CInt(cboTo.Text) >= CInt(cboFrom.Text) Then
                    Dim st As String = "'" & frmMain.BPDataGridView.Rows(cboFrom.Text - 1).Cells("ID").Value.ToString & "'"
                    Dim i As Integer
                    For i = cboFrom.Text To cboTo.Text - 1
                        st = st & ",'" & frmMain.BPDataGridView.Rows(i).Cells("ID").Value.ToString & "'"
                    Next
                    foundRows = frmMain.PatientDataSet1.BP.Select("ID in (" & st & ")", "DATE,TIME")
                Else
                    ' For an invalid range, the Msg_P3Del_Btn_Del text is split at its first "|"
                    ' into a message and a caption, so "X|Y" shows message X with caption Y, and
                    ' nothing is printed.
                    Dim tmpIndex As Integer = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.IndexOf("|")
                    Dim len As Integer = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Length
                    Dim tmpmsg As String = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Substring(0, tmpIndex)
                    Dim tmpcap As String = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Substring(tmpIndex + 1, len - tmpIndex - 1)
                    MessageBox.Show(tmpmsg, tmpcap, MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If
            ' Maxima start at 0, so a column whose values never go above 0 reports 0, while minima
            ' are seeded from the first row instead.
            iSYS = 0
            iDIA = 0
            iPulse = 0
            mSYS = 0
            mDIA = 0
            mPulse = 0
            If foundRows.GetUpperBound(0) >= 0 Then
                nSYS = foundRows(0)(5)
                nDIA = foundRows(0)(6)
                nPulse = foundRows(0)(7)
            End If
            Dim i1 As Integer
            For i1 = 0 To foundRows.GetUpperBound(0)
                iSYS += CInt(foundRows(i1)(5))
                If CInt(foundRows(i1)(5)) > mSYS Then mSYS = foundRows(i1)(5)
                If CInt(foundRows(i1)(5)) < nSYS Then nSYS = foundRows(i1)(5)
                iDIA += CInt(foundRows(i1)(6))
                If CInt(foundRows(i1)(6)) > mDIA Then mDIA = foundRows(i1)(6)
                If CInt(foundRows(i1)(6)) < nDIA Then nDIA = foundRows(i1)(6)
                iPulse += CInt(foundRows(i1)(7))
                If CInt(foundRows(i1)(7)) > mPulse Then mPulse = foundRows(i1)(7)
                If CInt(foundRows(i1)(7)) < nPulse Then nPulse = foundRows(i1)(7)
            Next
            ' Averages round half away from zero: SYS values 120 and 121 sum to 241, which gives
            ' 120.5 and then 121.
            iSYS = Math.Round(iSYS / (foundRows.GetUpperBound(0) + 1), MidpointRounding.AwayFromZero)
            iDIA = Math.Round(iDIA / (foundRows.GetUpperBound(0) + 1), MidpointRounding.AwayFromZero)
            iPulse = Math.Round(iPulse / (foundRows.GetUpperBound(0) + 1), MidpointRounding.AwayFromZero)
            If frmMain.PrintPreviewDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Under the Mono runtime the print controller is replaced with
                ' frmMain.PageImagePrintController before printing.
                If Type.GetType("Mono.Runtime") IsNot Nothing Then frmMain.PrintDocument1.PrintController = New frmMain.PageImagePrintController()
                frmMain.PrintDocument1.Print()
            End If
            ' The form closes whether or not the preview was confirmed.
            Me.Close()
        End If
    End Sub

    Private Sub frmPrint_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            Dim NewRows() As DataRow = frmMain.PatientDataSet1.BP.Select(frmMain.SBPWhere, "DATA")
            cboFrom.Items.Clear()
            cboTo.Items.Clear()
            Dim i As Integer
            For i = 0 To frmMain.BPDataGridView.Rows.Count - 1
                cboFrom.Items.Add(frmMain.BPDataGridView.Rows(i).Cells(0).FormattedValue)
                cboTo.Items.Add(frmMain.BPDataGridView.Rows(i).Cells(0).FormattedValue)
            Next
            ' Print is enabled only when the grid has rows, and in that case both combos start at
            ' the first row.
            If frmMain.BPDataGridView.Rows.Count > 0 Then
                btnPrint.Enabled = True
                If cboFrom.Items.Count > 0 Then cboFrom.SelectedIndex = 0
                If cboTo.Items.Count > 0 Then cboTo.SelectedIndex = 0
            Else
                btnPrint.Enabled = False
            End If
        End If
    End Sub

End Class
