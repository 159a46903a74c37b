' Event handlers on the main form for patient records and blood-pressure readings. They keep the
' sex combo box and its text field in step, cap the height and weight fields, strip a fixed set of
' characters from the name, ID and search boxes, toggle graph stretching, and switch
' reading-selection modes. They also delete BP rows from a local Access file. Shared form flags
' carry state between handlers: FsexControl and FTime3Control mark when a field is being reset,
' Fcheck passes the last key from KeyDown to KeyPress, and FGridSelected, FActivegraph and FStrech
' are set before ShowGraph, AVGSelect or SetGrid is called.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Data.OleDb


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Currently Selected Combo Box

    Private Sub PatientDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles PatientDataGridView.DataBindingComplete
        ' The combo box and the Edit/Delete buttons are synced only while PatientState is 0; any
        ' other value leaves them untouched after binding.
        If PatientState = 0 Then
            If PatientDataGridView.Rows.Count > 0 Then
                Try
                    ' txtSex holds the index as text and is converted to Integer implicitly;
                    ' non-numeric or out-of-range text throws and falls back to index 0.
                    ComboBox4.SelectedIndex = txtSex.Text
                Catch
                    ComboBox4.SelectedIndex = 0
                End Try
                ' Edit and Delete are enabled only when the bound grid has at least one row.
                btnEdit.Enabled = True
                btnDel.Enabled = True
            Else
                btnEdit.Enabled = False
                btnDel.Enabled = False
            End If
        End If
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim xTitle As String = ""
        Dim xMsg As String = ""

        '"退出"
        GetLanguageString("Msg_P1_Btn_quit", xMsg, xTitle)
        ' Button2 is the default, so a plain Enter answers No; Yes runs Shutdown, and any other
        ' answer sets e.Cancel to keep the form open.
        If MessageBox.Show(xMsg, xTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Shutdown()
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub rdoAvg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoAvg.CheckedChanged
        ' Reuses the cboFrom handler, so the From/To range check and AVGSelect run again whenever
        ' this option is checked or unchecked.
        cboFrom_SelectedIndexChanged(cboFrom, e)
    End Sub

    Private Sub rdoAvgAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoAvgAll.CheckedChanged
        If rdoAvgAll.Checked Then
            Dim i As Integer
            ' Every row is marked in FGridSelected, which must have at least Rows.Count entries or
            ' the loop throws.
            For i = 0 To BPDataGridView.Rows.Count - 1
                FGridSelected(i) = True
            Next

            BPDataGridView.SelectAll()
        End If


    End Sub

    Private Sub cboFrom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom.TextChanged
    End Sub

    Private Sub cboTo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTo.TextChanged

    End Sub

    Private Sub WeighTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeighTextBox.TextChanged
        ' A lone dot is cleared before the numeric check.
        If WeighTextBox.Text = "." Then
            WeighTextBox.Text = ""
        End If

        If WeighTextBox.Text <> "" Then
            Try
                ' Values above 999.9 are clamped; for example "1234" becomes "999.9". Setting Text
                ' raises this event again, but the second pass sees 999.9, which is not greater,
                ' so it stops. Text that CSng cannot parse, such as "12a", is cleared in the
                ' Catch.
                If CSng(WeighTextBox.Text) > 999.9 Then
                    WeighTextBox.Text = "999.9"
                End If
            Catch
                WeighTextBox.Text = ""
            End Try
        End If
    End Sub

    Private Sub rdoAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoAll.Click
    End Sub

    Private Sub rdoAll2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoAll2.Click
    End Sub

    Private Sub rdoWeekly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoWeekly.Click
    End Sub

    Private Sub rdoMonthly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoMonthly.Click
    End Sub

    Private Sub rdoYearly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoYearly.Click
    End Sub


    ' Strech click
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2 and Button3 swap visibility so only one stretch toggle shows at a time; FStrech
        ' and AutoScroll are set before ChangeStrech and ShowGraph run.
        Button3.Visible = True
        Button3.Select()
        Button2.Visible = False
        FStrech = 1
        Panel4.AutoScroll = True
        ChangeStrech()
        ShowGraph()
    End Sub

    'clear  click
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button2.Visible = True
        Button2.Select()
        Button3.Visible = False
        ' The reverse of the stretch click: FStrech goes back to 0 and scrolling is turned off
        ' before the graph is redrawn.
        FStrech = 0
        Panel4.AutoScroll = False
        ChangeStrech()
        ShowGraph()
    End Sub

    Private Sub rdoNone1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoNone1.CheckedChanged
        ' The start field for the active graph is reset to 1 (txtfirst1 when FActivegraph is 1,
        ' txtFirst when it is 3; other values change neither). This happens on both check and
        ' uncheck, but the redraw below runs only on check.
        If FActivegraph = 1 Then
            txtfirst1.Text = 1
        ElseIf FActivegraph = 3 Then
            txtFirst.Text = 1
        End If

        If rdoNone1.Checked Then
            ShowGraph()
        End If
    End Sub

    Private Sub rdoNone2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoNone2.CheckedChanged
        If FActivegraph = 1 Then
            txtfirst1.Text = 1
        ElseIf FActivegraph = 3 Then
            txtFirst.Text = 1
        End If

        If rdoNone2.Checked Then
            ShowGraph()
        End If
    End Sub

    Private Sub rdoTime_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTime.CheckedChanged
        If FActivegraph = 1 Then
            txtfirst1.Text = 1
        ElseIf FActivegraph = 3 Then
            txtFirst.Text = 1
        End If

        If rdoTime.Checked Then
            ' Instead of redrawing directly, this reuses btnFrom_Click whenever the time option
            ' becomes checked.
            btnFrom_Click(btnFrom, e)
        End If
    End Sub

  
    ''' <summary>
    ''' The graph is redrawn on resize only while PictureBox1 is visible.
    ''' </summary>
    Private Sub frmMain_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        'NOTE: 调整大小可能导致跑版! 必要时应加上picturebox1'size topleft 等
        If PictureBox1.Visible Then ShowGraph()
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

  
    Private Sub rdoNone3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoNone3.CheckedChanged
        If rdoNone3.Checked Then
            Dim i As Integer
            ' Clears every FGridSelected entry and the grid selection, then zeroes all nine SYS,
            ' DIA and PUL min, max and average labels.
            For i = 0 To BPDataGridView.Rows.Count - 1
                FGridSelected(i) = False
            Next
            BPDataGridView.ClearSelection()
            labSYSmin2.Text = 0
            labSYSmax2.Text = 0
            labSYSaver2.Text = 0
            labDIAmin2.Text = 0
            labDIAmax2.Text = 0
            labDiaaver2.Text = 0
            labPULmin2.Text = 0
            labPULmax2.Text = 0
            labPULaver2.Text = 0
        End If
    End Sub
    Private Sub rdoTime2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTime2.CheckedChanged
        If rdoTime2.Checked Then
            btnFrom2_Click(btnFrom2, e)
        End If
    End Sub

    Private Sub rdoNone4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoNone4.CheckedChanged
        If rdoNone4.Checked Then
            SetGrid("")
        End If
    End Sub

    Private Sub rdoTime3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTime3.CheckedChanged
        If rdoTime3.Checked Then
            ' SetGrid with an empty argument runs when either rdoNone4 or rdoTime3 becomes
            ' checked.
            SetGrid("")
        Else
            ' FTime3Control is lowered while ComboBox9 and ComboBox11 are reset to "00" and "24",
            ' and is raised again afterwards, so it is True when the handler exits.
            FTime3Control = False
            ComboBox9.Text = "00"
            ComboBox11.Text = "24"
            FTime3Control = True
        End If
    End Sub

    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub

    Private Sub frmCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs)

    End Sub

    Private Sub btnBirth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBirth.Click
        'Selected combo = txtbirth

        frmCalendar1.Top = Panel1.Top + txtBirth.Top
        ' Places the calendar at txtBirth's position offset by Panel1's origin; Top is set just
        ' before this line.
        frmCalendar1.Left = Panel1.Left + txtBirth.Left

        ' SelectedCombo is assigned before ShowDialog, which blocks until the calendar closes.
        SelectedCombo = txtBirth
        frmCalendar1.ShowDialog()


    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

        ' FsexControl is lowered while txtSex is written, so txtSex_TextChanged does not set
        ' ComboBox4 back and start a loop between the two handlers.
        FsexControl = False
        txtSex.Text = ComboBox4.SelectedIndex.ToString
        FsexControl = True
    End Sub

    Private Sub txtSex_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSex.TextChanged
        ' Applies txtSex to the combo box only when the change did not come from ComboBox4 itself.
        If FsexControl Then
            Try
                ComboBox4.SelectedIndex = txtSex.Text
            Catch
                ComboBox4.SelectedIndex = 0
            End Try
        End If
    End Sub

    Private Sub txtBirth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBirth.TextChanged
        ' Each change to txtBirth refreshes the formatted copy in txtBirthShow and then recomputes
        ' the age through SetAge.
        txtBirthShow.Text = FormatDate(txtBirth.Text, "")
        SetAge()
    End Sub

    Private Sub txtBirthShow_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBirthShow.TextChanged

    End Sub
    Public Sub DeleteBP(ByVal xWhere As String)
        Dim MyConnect As System.Data.OleDb.OleDbConnection
        Dim MyCmd As System.Data.OleDb.OleDbCommand

        ' Opens Patient.mdb in the application's startup folder through the Jet OLE DB provider on
        ' every call.
        MyConnect = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Patient.mdb")
        MyCmd = New OleDb.OleDbCommand

        MyConnect.Open()
        Try
            MyCmd.Connection = MyConnect
            ' xWhere is appended directly after "delete from BP ", so it must be a complete WHERE
            ' clause or empty; an empty string deletes every row in BP.
            MyCmd.CommandText = "delete from BP " & xWhere
            MyCmd.ExecuteNonQuery()
        Finally
            ' Closes the connection and disposes the command even if ExecuteNonQuery throws; the
            ' exception then propagates and the refill below is skipped.
            MyConnect.Close()
            MyCmd.Dispose()
        End Try

        ' Refills the BP table in PatientDataSet1 after the connection is closed, so bound
        ' controls show the rows left after the delete.
        Me.BPTableAdapter.Fill(Me.PatientDataSet1.BP)
    End Sub

    Private Sub cboFrom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom.SelectedIndexChanged

        ' If either end of the range is empty, AVGSelect runs without a range check.
        If (cboTo.Text = "" Or cboFrom.Text = "") Then
            AVGSelect()
        ElseIf (CInt(cboTo.Text) >= CInt(cboFrom.Text) Or cboTo.Text = "" Or cboFrom.Text = "") Then
            AVGSelect()
        Else
            Dim xMsg As String = ""
            Dim xTitle As String = ""
            GetLanguageString("Msg_P3Del_Btn_Del", xMsg, xTitle)
            ' An invalid range shows a message, skips AVGSelect, and returns focus to cboFrom when
            ' it can take focus.
            MessageBox.Show(xMsg, xTitle, MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If cboFrom.CanFocus Then
                cboFrom.Focus()
            End If
            
        End If
    End Sub

    Private Sub cboFrom_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom.SelectedValueChanged

    End Sub

    Private Sub cboTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTo.SelectedIndexChanged
        ' Same range check as for cboFrom, but focus returns to cboTo when the range is rejected.
        If (cboTo.Text = "" Or cboFrom.Text = "") Then
            AVGSelect()
        ElseIf (CInt(cboTo.Text) >= CInt(cboFrom.Text) Or cboTo.Text = "" Or cboFrom.Text = "") Then
            AVGSelect()
        Else
            Dim xMsg As String = ""
            Dim xTitle As String = ""
            GetLanguageString("Msg_P3Del_Btn_Del", xMsg, xTitle)
            MessageBox.Show(xMsg, xTitle, MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If cboTo.CanFocus Then
                cboTo.Focus()
            End If
        End If
    End Sub


    Private Sub btnSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSize.Click
        ' Builds a new font that keeps the name, style and unit, with its size from txtSize and
        ' its GDI charset from txtCharset. Both go through CInt and throw on non-numeric text; the
        ' charset must also fit in a Byte (0 to 255).
        lblPatientID.Font = New Font(lblPatientID.Font.Name, CInt(txtSize.Text), lblPatientID.Font.Style, lblPatientID.Font.Unit, CInt(txtCharset.Text))

    End Sub

    Private Sub First_nameTextBox_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles First_nameTextBox.TextChanged
        'invide character
        Dim strItem As String
        Dim i, iMax As Integer
        Dim HasChar As Byte = 0

        strItem = ""
        ' Len of an empty box is 0, so nothing is scanned or rewritten.
        iMax = Len(First_nameTextBox.Text)
        If iMax <> 0 Then
            For i = 1 To iMax
                ' HasChar records whether any character is not a space; if none is, the whole box
                ' is cleared.
                If Mid(First_nameTextBox.Text, i, 1) <> " " And HasChar = 0 Then
                    HasChar = 1
                End If

                ' Drops every ' [ * and % character and keeps the rest in order; for example
                ' "O'Ne*il" becomes "ONeil".
                If Mid(First_nameTextBox.Text, i, 1) = "'" Or _
                        Mid(First_nameTextBox.Text, i, 1) = "[" Or _
                        Mid(First_nameTextBox.Text, i, 1) = "*" Or _
                        Mid(First_nameTextBox.Text, i, 1) = "%" Then
                    strItem = strItem
                Else
                    strItem &= Mid(First_nameTextBox.Text, i, 1)
                End If

            Next

            If HasChar = 0 Then
                First_nameTextBox.Text = ""
            Else
                ' Writing the scrubbed text raises TextChanged again, and the second pass finds
                ' nothing left to remove.
                First_nameTextBox.Text = strItem
            End If
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub pnlTop_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlTop.Paint

    End Sub

    Private Sub BPDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BPDataGridView.CellContentClick

    End Sub

    Private Sub TextBox_Age_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Age.TextChanged

    End Sub

    Private Sub First_nameTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles First_nameTextBox.KeyDown, Last_nameTextBox.KeyDown, Patient_IDTextBox.KeyDown, txtSearch.KeyDown
        ' One KeyDown handler serves all four boxes. Fcheck is True for any key except Backspace
        ' and is read by the KeyPress handlers that follow.
        If e.KeyCode <> Keys.Back Then
            Fcheck = True
        Else
            Fcheck = False
        End If
    End Sub

    Private Sub First_nameTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles First_nameTextBox.KeyPress
        If Fcheck Then
            ' When Fcheck is set, a typed ' [ * or % is replaced by assigning an empty string to
            ' KeyChar.
            If e.KeyChar = "'" Or _
                    e.KeyChar = "[" Or _
                    e.KeyChar = "*" Or _
                    e.KeyChar = "%" Then
                e.KeyChar = ""
            End If
        End If

        ' A space typed into an empty box is replaced the same way, so the box cannot start with a
        ' space.
        If e.KeyChar = " " And First_nameTextBox.Text = "" Then
            e.KeyChar = ""
        End If
    End Sub
    Private Sub Patient_IDTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Patient_IDTextBox.TextChanged
        'invide character
        Dim strItem As String
        Dim i, iMax As Integer
        Dim HasChar As Byte = 0

        strItem = ""
        iMax = Len(Patient_IDTextBox.Text)
        If iMax <> 0 Then
            For i = 1 To iMax
                ' Same scrub as for the first name: the four characters are dropped, and a box
                ' with only spaces is cleared.
                If Mid(Patient_IDTextBox.Text, i, 1) <> " " And HasChar = 0 Then
                    HasChar = 1
                End If

                If Mid(Patient_IDTextBox.Text, i, 1) = "'" Or _
                        Mid(Patient_IDTextBox.Text, i, 1) = "[" Or _
                        Mid(Patient_IDTextBox.Text, i, 1) = "*" Or _
                        Mid(Patient_IDTextBox.Text, i, 1) = "%" Then
                    strItem = strItem
                Else
                    strItem &= Mid(Patient_IDTextBox.Text, i, 1)
                End If

            Next

            If HasChar = 0 Then
                Patient_IDTextBox.Text = ""
            Else
                Patient_IDTextBox.Text = strItem
            End If
        End If
    End Sub

    Private Sub Last_nameTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Last_nameTextBox.KeyPress
        If Fcheck Then
            ' Same key filter as for the first name, applied to the last-name box.
            If e.KeyChar = "'" Or _
                    e.KeyChar = "[" Or _
                    e.KeyChar = "*" Or _
                    e.KeyChar = "%" Then
                e.KeyChar = ""
            End If
        End If

        If e.KeyChar = " " And Last_nameTextBox.Text = "" Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub Patient_IDTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Patient_IDTextBox.KeyPress
        If Fcheck Then
            ' Same key filter, applied to the patient ID box.
            If e.KeyChar = "'" Or _
                    e.KeyChar = "[" Or _
                    e.KeyChar = "*" Or _
                    e.KeyChar = "%" Then
                e.KeyChar = ""
            End If
        End If

        If e.KeyChar = " " And Patient_IDTextBox.Text = "" Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub txtSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSearch.KeyPress
        If Fcheck Then
            ' Same key filter, applied to the search box, which shares the KeyDown handler that
            ' sets Fcheck.
            If e.KeyChar = "'" Or _
                    e.KeyChar = "[" Or _
                    e.KeyChar = "*" Or _
                    e.KeyChar = "%" Then
                e.KeyChar = ""
            End If
        End If

        If e.KeyChar = " " And txtSearch.Text = "" Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub Last_nameTextBox_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Last_nameTextBox.TextChanged
        'invide character
        Dim strItem As String
        Dim i, iMax As Integer
        Dim HasChar As Byte = 0

        strItem = ""
        iMax = Len(Last_nameTextBox.Text)
        If iMax <> 0 Then
            For i = 1 To iMax
                ' Same scrub as for the first name, applied to the last-name box.
                If Mid(Last_nameTextBox.Text, i, 1) <> " " And HasChar = 0 Then
                    HasChar = 1
                End If

                If Mid(Last_nameTextBox.Text, i, 1) = "'" Or _
                        Mid(Last_nameTextBox.Text, i, 1) = "[" Or _
                        Mid(Last_nameTextBox.Text, i, 1) = "*" Or _
                        Mid(Last_nameTextBox.Text, i, 1) = "%" Then
                    strItem = strItem
                Else
                    strItem &= Mid(Last_nameTextBox.Text, i, 1)
                End If

            Next

            If HasChar = 0 Then
                Last_nameTextBox.Text = ""
            Else
                Last_nameTextBox.Text = strItem
            End If
        End If
    End Sub

    Private Sub HeightTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HeightTextBox.TextChanged
        ' Same rules as for weight: a lone dot is cleared, values are capped at 999.9, and
        ' unparsable text is cleared.
        If HeightTextBox.Text = "." Then
            HeightTextBox.Text = ""
        End If

        If HeightTextBox.Text <> "" Then
            Try
                If CSng(HeightTextBox.Text) > 999.9 Then
                    HeightTextBox.Text = "999.9"
                End If
            Catch
                HeightTextBox.Text = ""
            End Try
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

End Class
