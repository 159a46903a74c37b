''' <summary>
''' Lets the user delete one row or a contiguous range of rows from the main form's BP grid. On load
''' it copies each grid row's first-cell value into three combo boxes, and the delete handler reads
''' those back as 1-based row numbers to find the rows' ID cells. A single row is removed through
''' the BP binding source and saved with the table adapter. A range becomes a "where ID in (...)"
''' clause passed to frmMain.DeleteBP. Both paths show frmProgress and close the dialog, and after
''' any confirmed delete the grid is rebuilt through frmMain.SetGrid.
''' </summary>
Public Class deleteDlg

    Private Sub deleteDlg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.LanguageTableAdapter.Fill(Me.PatientDataSet2.Language)
        ' Moves this dialog's language record to the one selected on the main form.
        LanguageBindingSource.Position = frmMain.LanguageBindingSource.Position

        cboOne.Items.Clear()
        cboFrom.Items.Clear()
        cboTo.Items.Clear()
        ' Each combo lists the rows in grid order, so item index k matches grid row k.
        For I = 0 To frmMain.BPDataGridView.Rows.Count - 1
            cboOne.Items.Add(frmMain.BPDataGridView.Rows(I).Cells(0).FormattedValue)
            cboFrom.Items.Add(frmMain.BPDataGridView.Rows(I).Cells(0).FormattedValue)
            cboTo.Items.Add(frmMain.BPDataGridView.Rows(I).Cells(0).FormattedValue)
        Next
        If frmMain.BPDataGridView.Rows.Count > 0 Then
            If cboOne.Items.Count > 0 Then cboOne.SelectedIndex = 0
            ' Replaces the default of index 0 so that the single-delete combo starts at the grid's
            ' current row.
            If frmMain.BPDataGridView.CurrentRow.Index >= 0 Then cboOne.SelectedIndex = frmMain.BPDataGridView.CurrentRow.Index
            If cboFrom.Items.Count > 0 Then cboFrom.SelectedIndex = 0
            If cboTo.Items.Count > 0 Then cboTo.SelectedIndex = 0
            btnDelete.Enabled = True
        Else
            ' An empty grid leaves nothing to delete, so the button stays disabled.
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim S2 As String = ""
        Dim S3 As String = ""
        Dim ID As String
        Dim SQLstr As String
        frmMain.GetLanguageString("Msg_P3_Btn_Del", S2, S3)
        ' Button2 makes No the default answer, so pressing Enter does not delete.
        If MessageBox.Show(S2, S3, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' Clears the main form's per-row selection flags and the visible selection before any
            ' rows are removed.
            For I = 0 To frmMain.BPDataGridView.Rows.Count - 1
                frmMain.FGridSelected(I) = False
            Next
            frmMain.BPDataGridView.ClearSelection()

            frmProgress.ProgressBar1.Value = 0

            If rbOne.Checked And cboOne.SelectedIndex >= 0 And IsNumeric(cboOne.Text) Then
                ' The combo text is used as a 1-based row number, so "4" reads the ID cell of grid
                ' row index 3.
                ID = frmMain.BPDataGridView.Rows(CDbl(cboOne.Text) - 1).Cells("ID").Value
                frmProgress.ProgressBar1.Maximum = 3
                frmProgress.Show()
                frmProgress.Label1.Text = frmMain.DisplayName("Deleting")
                frmProgress.Refresh()
                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()

                ' Finds the bound record by its ID value rather than by grid position and removes
                ' it.
                frmMain.BPBindingSource.RemoveAt(frmMain.BPBindingSource.Find("ID", ID))

                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()
                ' Commits pending edits, writes the removal to the database, then reloads BP so
                ' the grid shows the stored data.
                frmMain.Validate()
                frmMain.BPBindingSource.EndEdit()
                frmMain.BPTableAdapter.Update(frmMain.PatientDataSet1.BP)
                frmMain.BPTableAdapter.Fill(frmMain.PatientDataSet1.BP)

                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()
                frmProgress.Close()
                Me.Close()
            End If
            If rbFrom.Checked And cboFrom.SelectedIndex >= 0 Then
                If IsNumeric(cboTo.Text) AndAlso IsNumeric(cboFrom.Text) AndAlso CInt(cboTo.Text) >= CInt(cboFrom.Text) Then
                    ' One step for the first increment plus one per loop pass, so a range from 3
                    ' to 5 gives a maximum of 4.
                    frmProgress.ProgressBar1.Maximum = CDbl(cboTo.Text) - CDbl(cboFrom.Text) + 2
                    frmProgress.Show()
                    frmProgress.Label1.Text = frmMain.DisplayName("Deleting")
                    frmProgress.Refresh()
                    frmProgress.ProgressBar1.Increment(1)
                    frmProgress.Refresh()

                    SQLstr = "where ID in ("
                    For I As Integer = CDbl(cboFrom.Text) - 1 To CDbl(cboTo.Text) - 2
                        SQLstr = SQLstr & frmMain.BPDataGridView.Rows(I).Cells("ID").Value.ToString & ","
                        frmProgress.ProgressBar1.Increment(1)
                        frmProgress.Refresh()
                    Next
                    SQLstr = SQLstr & frmMain.BPDataGridView.Rows(CDbl(cboTo.Text) - 1).Cells("ID").Value.ToString & ")"

                    frmMain.DeleteBP(SQLstr)

                    frmProgress.Close()
                    Me.Close()
                Else
                    ' Reached when a bound is not numeric or the end comes before the start.
                    frmMain.GetLanguageString("Msg_P3Del_Btn_Del", S2, S3)
                    MessageBox.Show(S2, S3, MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                End If
            End If
            ' Runs after any confirmed choice, including when neither branch deleted anything.
            frmMain.SetGrid("")
        End If
    End Sub

 
    ''' <summary>
    ''' Handles both radio buttons, so only the combos for the chosen mode are enabled.
    ''' </summary>
    Private Sub rbOne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOne.CheckedChanged, rbFrom.CheckedChanged
        cboOne.Enabled = rbOne.Checked
        cboFrom.Enabled = rbFrom.Checked
        cboTo.Enabled = rbFrom.Checked
    End Sub
 
End Class
