' Keeps the patient-list grid's row selection in the FGridSelected array, so a plain left click
' toggles one row and every repaint copies the array back onto the grid. The key handlers track
' Shift in FShift, and while it is held the grid's own selection is left alone. ChangeState drives
' the patient page from PatientState: 0 is browsing, while 1 and 2 are editing states that open
' the fields through CPage1State. The rest of the file cleans and runs the patient search, limits
' weight and height input to a short decimal, sets how the graph pictures are sized, and checks a
' date range before the grid is filtered.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.CallType
Imports Microsoft.VisualBasic.ErrObject

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' Parameter for Datagridview

    Private Sub BPDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BPDataGridView.MouseDown
        ' Only a left click without Shift is handled here, so Shift clicks keep the grid's own
        ' range selection.
        If (e.Button = (Windows.Forms.MouseButtons.Left) And FShift = False) Then
            ' RowIndex is -1 for a click on a header or an empty area, and then the toggle below
            ' is skipped.
            Dim RowHit As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
            Dim i As Integer

            ' The grid's current selection is copied into the array before the clicked row flips,
            ' so earlier Shift selections are kept; the array needs an entry for every row index.
            For i = 0 To (BPDataGridView.Rows().Count() - 1)
                FGridSelected(i) = BPDataGridView.Rows(i).Selected
            Next i


            ' Example: clicking selected row 3 clears it and stores False in FGridSelected(3). Any
            ' selection the grid applies afterwards is undone in RowPrePaint, which copies the
            ' array back.
            If (RowHit.RowIndex >= 0) Then
                If (BPDataGridView.Rows(RowHit.RowIndex).Selected) Then
                    BPDataGridView.Rows(RowHit.RowIndex).Selected = False
                Else
                    BPDataGridView.Rows(RowHit.RowIndex).Selected = True
                End If
                FGridSelected(RowHit.RowIndex) = BPDataGridView.Rows(RowHit.RowIndex).Selected
            End If
            rdoNone3.Checked = False
            rdoAvg.Checked = False
            rdoAvgAll.Checked = False
        End If
    End Sub
    Private Sub BPDataGridView_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles BPDataGridView.RowPrePaint
        ' While Shift is held the array is not applied, and it is not refreshed from the grid
        ' until the next plain click.
        If (FShift = False) Then
            Dim i As Integer

            ' Only rows that differ are set: under Mono every set repaints the row, which would
            ' raise this handler again without end.
            For i = 0 To (BPDataGridView.Rows().Count() - 1)
                If BPDataGridView.Rows(i).Selected <> FGridSelected(i) Then BPDataGridView.Rows(i).Selected = FGridSelected(i)
            Next i
        End If
    End Sub

    Private Sub btnSelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelAll.Click
        Dim i As Integer

        ' The array is filled before SelectAll so the repaints that follow keep every row selected
        ' instead of putting back the old state.
        For i = 0 To (BPDataGridView.Rows().Count - 1)
            FGridSelected(i) = True
        Next i
        BPDataGridView.SelectAll()
    End Sub

    Private Sub btnSelNothing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelNothing.Click
        Dim i As Integer
        ' The array is cleared first for the same reason, or the next repaint would select the old
        ' rows again.
        For i = 0 To (BPDataGridView.Rows().Count - 1)
            FGridSelected(i) = False
        Next
        BPDataGridView.ClearSelection()
    End Sub
    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim PatTemp() As System.Data.DataRow
        Dim i As Integer
        Dim String1 As String = ""
        Dim check As Byte
        Dim charPos As Integer
        Dim textLength As Integer

        ' check becomes 1 at the first non-space character; text made only of spaces is emptied
        ' instead of searched.
        check = 0
        Try
            textLength = Len(txtSearch.Text)
            If (textLength <> 0) Then
                For charPos = 1 To textLength
                    If (Mid(txtSearch.Text, charPos, 1) <> " " And check = 0) Then
                        check = 1
                    End If
                    ' Quote, bracket, asterisk and percent are dropped because they would break
                    ' the LIKE expression below or act as wildcards; for example "O'Brien" becomes
                    ' "OBrien".
                    If (Mid(txtSearch.Text, charPos, 1) = "'" Or Mid(txtSearch.Text, charPos, 1) = "[" Or Mid(txtSearch.Text, charPos, 1) = "*" Or Mid(txtSearch.Text, charPos, 1) = "%") Then
                        String1 = String1 + ""
                    Else
                        String1 = String1 + Mid(txtSearch.Text, charPos, 1)
                    End If
                Next charPos
                If (check = 0) Then
                    txtSearch.Text = ""
                Else
                    ' Writing the text back can raise this handler again; on that pass nothing is
                    ' stripped.
                    txtSearch.Text = String1
                End If
            End If


            ' Substring match on either column; empty text gives '%%', which matches every row
            ' whose values are not null, so the first such row is chosen.
            PatTemp = Me.PatientDataSet1.Patient.Select("ListUser like '%" + txtSearch.Text + "%' or Patient_ID like '%" + txtSearch.Text + "%'", "")
            If (PatTemp.GetUpperBound(0) >= 0) Then
                ' Find maps the matched row's ID to its index in the binding source's view, which
                ' can differ from table order when the view is sorted.
                i = PatientBindingSource.Find("ID", PatTemp(0)("ID"))
                PatientBindingSource.Position = i
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub WeighTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HeightTextBox.KeyPress, WeighTextBox.KeyPress
        ' Fcheck is False when the last key down was Backspace, so that key is passed through
        ' unfiltered.
        If Fcheck = False Then
            Return
        End If

        ' check that only numeric value & one point are entered 

        If (Not IsNumeric(e.KeyChar) And (e.KeyChar <> "." Or sender.Text.IndexOf(".") >= 0)) Then
            ' Rejected: any non-digit other than a first point.
            e.KeyChar = ChrW(0)
        Else

            ' allow at most 3 digits before the point & 1 digit after it
            Dim iPointPos As Integer = sender.Text.IndexOf(".")
            ' Example: with text "72.5" and the caret after the point, strRight has length 1, so
            ' another digit is rejected. With "180" and no point, a fourth digit is rejected but
            ' "." is accepted.
            Dim iLen As Integer = sender.Text.Length
            If (iPointPos >= 0) Then
                Dim strLeft As String = sender.Text.Substring(0, iPointPos)
                Dim strRight As String = sender.Text.Substring(iPointPos + 1, iLen - iPointPos - 1)

                ' A caret at or before the point means the key goes into the whole-number part.
                If ((strLeft.Length >= 3) And (sender.SelectionStart <= iPointPos)) Then
                    e.KeyChar = ChrW(0)
                End If

                If ((strRight.Length >= 1) And (sender.SelectionStart > iPointPos)) Then
                    e.KeyChar = ChrW(0)
                End If

                ' only 3 digits allowed before the point
            ElseIf (sender.Text.Length >= 3) And (e.KeyChar <> ".") Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub
    Private Sub BPDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BPDataGridView.KeyDown
        ' FShift is updated on every key down and up while the grid has focus, which the mouse and
        ' paint handlers read.
        If (e.Shift = True) Then
            FShift = True
        Else
            FShift = False
        End If
    End Sub

    Private Sub BPDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BPDataGridView.KeyUp
        If (e.Shift = True) Then
            FShift = True
        Else
            FShift = False
        End If
    End Sub
    Private Sub WeighTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HeightTextBox.KeyDown, WeighTextBox.KeyDown
        ' KeyDown is raised before KeyPress, so this flag is already set when the KeyPress filter
        ' reads it.
        If (e.KeyCode <> Windows.Forms.Keys.Back) Then
            Fcheck = True
        Else
            Fcheck = False
        End If
    End Sub

    Private Sub ChangeStrech()
        ' In graph modes 0 and 1, FStrech 0 stretches the pictures to fit without scrolling, and 1
        ' shows them at full size in a scrolling panel. A different FStrech value leaves the
        ' settings as they were. Every other graph mode uses full size with no scrolling.
        If (FActivegraph = 0 Or FActivegraph = 1) Then
            Select Case (FStrech)
                Case (0)
                    Panel4.AutoScroll = False
                    PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                    PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
                    PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
                Case (1)
                    Panel4.AutoScroll = True
                    PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize
                    PictureBox2.SizeMode = PictureBoxSizeMode.AutoSize
                    PictureBox3.SizeMode = PictureBoxSizeMode.AutoSize
            End Select
        Else
            Panel4.AutoScroll = False
            PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize
            PictureBox2.SizeMode = PictureBoxSizeMode.AutoSize
            PictureBox3.SizeMode = PictureBoxSizeMode.AutoSize

        End If
    End Sub
    ''' <summary>
    ''' The patient page's fields are locked while browsing (bLock True) and open while a patient
    ''' is added or edited.
    ''' </summary>
    Sub CPage1State(ByVal bLock As Boolean)
        ' Each box in this list follows bLock; ComboBox4 and btnBirth are switched separately
        ' because they have no ReadOnly.
        For Each box As TextBox In New TextBox() {First_nameTextBox, Last_nameTextBox, Patient_IDTextBox, AddrTextBox, TelephoneTextBox, WeighTextBox, HeightTextBox, SmokerTextBox, DiabeticTextBox, CholesterolTextBox, FamilyHistoryTextBox, RemarkTextBox, txtEmail}
            box.ReadOnly = bLock
        Next
        ComboBox4.Enabled = Not bLock
        btnBirth.Enabled = Not bLock
    End Sub

    Sub ChangeState()
        ' Case Else matches state 0 except that btnPatient and txtSearch keep their current
        ' Enabled value.
        Select Case (PatientState)
            Case 0
                btnNew.Enabled = True
                btnPatient.Enabled = True
                btnSave.Enabled = False
                btnCancel.Enabled = False
                btnEdit.Enabled = True
                btnDel.Enabled = True
                btnDoc.Enabled = True
                btnTransfer.Enabled = True
                CPage1State(True)
                PatientDataGridView.Enabled = True
                btnGraph.Enabled = True
                btnTable.Enabled = True
                txtSearch.Enabled = True
            Case 1
                ' The ID box is enabled only in state 1; state 2 disables it while the other
                ' fields stay open.
                Patient_IDTextBox.Enabled = True
                btnNew.Enabled = False
                btnSave.Enabled = True
                btnCancel.Enabled = True
                btnEdit.Enabled = False
                btnDel.Enabled = False
                btnDoc.Enabled = False
                btnTransfer.Enabled = False
                CPage1State(False)
                PatientDataGridView.Enabled = False
                btnGraph.Enabled = False
                btnTable.Enabled = False
                txtSearch.Enabled = False
            Case 2
                Patient_IDTextBox.Enabled = False
                btnNew.Enabled = False
                btnSave.Enabled = True
                btnCancel.Enabled = True
                btnEdit.Enabled = False
                btnDel.Enabled = False
                btnDoc.Enabled = False
                btnTransfer.Enabled = False
                CPage1State(False)
                PatientDataGridView.Enabled = False
                btnGraph.Enabled = False
                btnTable.Enabled = False
                txtSearch.Enabled = False
            Case Else
                btnNew.Enabled = True
                btnSave.Enabled = False
                btnCancel.Enabled = False
                btnEdit.Enabled = True
                btnDel.Enabled = True
                btnDoc.Enabled = True
                btnTransfer.Enabled = True
                CPage1State(True)
                PatientDataGridView.Enabled = True
                btnGraph.Enabled = True
                btnTable.Enabled = True
        End Select
        ' Position -1 means no current patient, as with an empty table, so Delete, Edit, Print and
        ' Doc are turned off.
        If (PatientBindingSource.Position = -1) Then
            btnDel.Enabled = False
            btnEdit.Enabled = False
            btnPrint.Enabled = False
            btnDoc.Enabled = False
        Else
            btnPrint.Enabled = True
            btnDoc.Enabled = True
        End If
        ' This runs last because the block above re-enables Print and Doc whenever a row is
        ' current, which must not happen while editing.
        If (PatientState = 1 Or PatientState = 2) Then
            btnPrint.Enabled = False
            btnDoc.Enabled = False
            btnPatient.Enabled = False
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The state is reset before ChangeState below so the browsing layout is applied.
        PatientState = 0
        PatientBindingSource.CancelEdit()
        ' Under Mono the bound boxes write straight into the row: its changes are put back and shown.
        PatientDataSet1.Patient.RejectChanges()
        ' ResetBindings(False) rereads the reverted values into the bound controls.
        PatientBindingSource.ResetBindings(False)
        PatientDataGridView.Refresh()
        ChangeState()
        ' Clearing the search raises its TextChanged handler, which moves to the first row
        ' matching '%%'.
        txtSearch.Text = ""    'search reset
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        SetAge()
    End Sub

    Private Sub tbFrom2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTo2.TextChanged, tbFrom2.TextChanged

        ' Each bound is shown in display form next to its raw box.
        txtFrom2Show.Text = FormatDate(tbFrom2.Text, "")
        txtTo2Show.Text = FormatDate(tbTo2.Text, "")

        ' This compares the raw text, so the check holds only when text order matches date order,
        ' such as a fixed-width year-first form. If either bound is empty the range counts as open
        ' and the grid is filtered by it.
        If (tbTo2.Text >= tbFrom2.Text Or tbTo2.Text = "" Or tbFrom2.Text = "") Then
            SetGrid("")
        Else
            ' The message comes from the current language row and is split at its first "|": the
            ' left part is the text and the right part the caption. For example "A|B" gives text
            ' "A" and caption "B", so the value must contain a "|".
            Dim intPointPos As Integer = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Msg_P3Del_Btn_Del").ToString().IndexOf("|")
            Dim intLen As Integer = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Msg_P3Del_Btn_Del").ToString().Length
            Dim strLeft As String = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Msg_P3Del_Btn_Del").ToString().Substring(0, intPointPos)
            Dim strRight As String = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Msg_P3Del_Btn_Del").ToString().Substring(intPointPos + 1, intLen - intPointPos - 1)
            MessageBox.Show(strLeft, strRight, MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            ' Clearing From raises this handler again; with From empty it calls SetGrid.
            tbFrom2.Text = ""

            ' CanFocus is False while the box is hidden or disabled, and then focus is not moved.
            If (tbFrom2.CanFocus = True) Then
                tbFrom2.Focus()
            End If
        End If
    End Sub

End Class
