' Works out blood-pressure statistics for one patient, filters that patient's readings, derives an
' age from a birth-date text and pages graph data back and forth. SetGrid builds the
' BPBindingSource filter from the patient ID, the date boxes, the time combos and the
' morning/evening radios. It then refills cboFrom/cboTo from the filtered grid and calls
' AVGSelect, which sets the FGridSelected flags and selects grid rows; btnAvg_Click later reads
' those selected rows. FActivegraph decides which pair of first/last boxes the paging buttons
' move, and by what step. The btnstat fields hold the open/closed state of each toggled panel, and
' each calendar button sets SelectedCombo before it shows frmCalendar1.
Imports System.IO.Ports

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes min, max and rounded average of cells 3 (SYS), 4 (DIA) and 5 (PULSE) over the
    ''' grid's selected rows; MAP in cell 6 is collected the same way. Each of these cells must
    ''' convert to Integer, or CType raises an exception.
    ''' </summary>
    Private Sub btnAvg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvg.Click
        Dim i As Integer
        Dim SYSsum, DIAsum, PULsum, MAPsum As Integer
        Dim SYSmax, DIAmax, PULmax, MAPmax As Integer
        Dim SYSmin, DIAmin, PULmin, MAPmin As Integer
        Dim SYSaver, DIAaver, PULaver, MAPaver As Integer

        ' Labels are zeroed first, so stale figures from an earlier run never stay on screen.
        labSYSmin2.Text = 0
        labSYSmax2.Text = 0
        labSYSaver2.Text = 0

        labDIAmin2.Text = 0
        labDIAmax2.Text = 0
        labDiaaver2.Text = 0

        labPULmin2.Text = 0
        labPULmax2.Text = 0
        labPULaver2.Text = 0

        DIAsum = 0
        MAPsum = 0
        PULsum = 0
        SYSsum = 0

        DIAmax = 0
        MAPmax = 0
        PULmax = 0
        SYSmax = 0

        ' Minimums are seeded from a real selected row; a seed of 0 would never be undercut by
        ' positive readings. Maximums start at 0 instead.
        If BPDataGridView.SelectedRows.Count > 0 Then
            SYSmin = BPDataGridView.SelectedRows(0).Cells(3).Value
            DIAmin = BPDataGridView.SelectedRows(0).Cells(4).Value
            PULmin = BPDataGridView.SelectedRows(0).Cells(5).Value
            MAPmin = BPDataGridView.SelectedRows(0).Cells(6).Value
        End If

        ' A single pass over the selected rows updates sum, max and min for all four columns; the
        ' order of rows in SelectedRows does not affect the result.
        For i = 0 To BPDataGridView.SelectedRows.Count - 1
            SYSsum = SYSsum + CType(BPDataGridView.SelectedRows(i).Cells(3).Value, Integer)
            If CType(BPDataGridView.SelectedRows(i).Cells(3).Value, Integer) > SYSmax Then
                SYSmax = BPDataGridView.SelectedRows(i).Cells(3).Value
            End If
            If CType(BPDataGridView.SelectedRows(i).Cells(3).Value, Integer) < SYSmin Then
                SYSmin = BPDataGridView.SelectedRows(i).Cells(3).Value
            End If

            DIAsum = DIAsum + CType(BPDataGridView.SelectedRows(i).Cells(4).Value, Integer)
            If CType(BPDataGridView.SelectedRows(i).Cells(4).Value, Integer) > DIAmax Then
                DIAmax = BPDataGridView.SelectedRows(i).Cells(4).Value
            End If
            If CType(BPDataGridView.SelectedRows(i).Cells(4).Value, Integer) < DIAmin Then
                DIAmin = BPDataGridView.SelectedRows(i).Cells(4).Value
            End If

            PULsum = PULsum + CType(BPDataGridView.SelectedRows(i).Cells(5).Value, Integer)
            If CType(BPDataGridView.SelectedRows(i).Cells(5).Value, Integer) > PULmax Then
                PULmax = BPDataGridView.SelectedRows(i).Cells(5).Value
            End If
            If CType(BPDataGridView.SelectedRows(i).Cells(5).Value, Integer) < PULmin Then
                PULmin = BPDataGridView.SelectedRows(i).Cells(5).Value
            End If

            MAPsum = MAPsum + CType(BPDataGridView.SelectedRows(i).Cells(6).Value, Integer)
            If CType(BPDataGridView.SelectedRows(i).Cells(6).Value, Integer) > MAPmax Then
                MAPmax = BPDataGridView.SelectedRows(i).Cells(6).Value
            End If
            If CType(BPDataGridView.SelectedRows(i).Cells(6).Value, Integer) < MAPmin Then
                MAPmin = BPDataGridView.SelectedRows(i).Cells(6).Value
            End If
        Next i

        If BPDataGridView.SelectedRows.Count > 0 Then
            labSYSmin2.Text = SYSmin
            labSYSmax2.Text = SYSmax
            ' The `/` gives a Double, and AwayFromZero rounds halves up: sums of 241 over 2 rows
            ' give 120.5, shown as 121 rather than the banker's 120.
            labSYSaver2.Text = Math.Round(SYSsum / BPDataGridView.SelectedRows.Count, MidpointRounding.AwayFromZero)

            labDIAmin2.Text = DIAmin
            labDIAmax2.Text = DIAmax
            labDiaaver2.Text = Math.Round(DIAsum / BPDataGridView.SelectedRows.Count, MidpointRounding.AwayFromZero)

            labPULmin2.Text = PULmin
            labPULmax2.Text = PULmax
            labPULaver2.Text = Math.Round(PULsum / BPDataGridView.SelectedRows.Count, MidpointRounding.AwayFromZero)
        Else
            ' With no rows selected, a localized message is taken from the Language table row at
            ' the current language position.
            MsgBox(PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Msg_St_Btn_Age").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Expects txtBirth to hold the year in characters 0-3, the month in 4-5 and the day in 6-7.
    ''' The age drops by one when this year's birthday has not yet come: born in month 6 and checked
    ''' in month 3, forty-four years on, gives 43.
    ''' </summary>
    Sub SetAge()
        If txtBirth.Text = "" Then
            TextBox_Age.Text = ""
        Else
            ' Any failure, such as text shorter than eight characters or a non-numeric year,
            ' blanks the age instead of raising.
            Try
                If txtBirth.Text.Substring(4, 2) < Zeroatfirst(Now.Month) Then
                    TextBox_Age.Text = CStr(Now.Year - CInt(txtBirth.Text.Substring(0, 4)))
                ElseIf txtBirth.Text.Substring(4, 2) > Zeroatfirst(Now.Month) Then
                    TextBox_Age.Text = CStr(Now.Year - CInt(txtBirth.Text.Substring(0, 4)) - 1)
                Else
                    ' In the birth month, a birthday falling today or earlier counts as a
                    ' completed year.
                    If txtBirth.Text.Substring(6, 2) <= Zeroatfirst(Now.Day) Then
                        TextBox_Age.Text = CStr(Now.Year - CInt(txtBirth.Text.Substring(0, 4)))
                    Else
                        TextBox_Age.Text = CStr(Now.Year - CInt(txtBirth.Text.Substring(0, 4)) - 1)
                    End If
                End If
            Catch ex As Exception
                TextBox_Age.Text = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the readings filter for the current patient and then refreshes the range combos,
    ''' the averaging selection and the button states.
    ''' </summary>
    Sub SetGrid(ByVal s As String)
        Dim i, j, fromlen, idxSlash1, idxSlash2, tolen, idxSlash3, idxSlash4 As Integer
        Dim strdatabase, WhereFrom, WhereTo As String

        strdatabase = ""
        WhereFrom = ""
        WhereTo = ""
        frmCalendar1.Hide()

        ' With no current patient, an empty Patient_ID filter hides every reading, and the range
        ' combos and output buttons are disabled before returning.
        If PatientBindingSource.Position < 0 Then
            BPBindingSource.Filter = "Patient_ID=''"
            cboFrom.Items.Clear()
            cboTo.Items.Clear()

            cboFrom.Enabled = False
            cboTo.Enabled = False
            btnPrint.Enabled = False
            Button21.Enabled = False
            Button26.Enabled = False
            Exit Sub
        End If

        ' SBPWhere is a shared field that holds the patient clause; every other condition is
        ' appended after it.
        SBPWhere = "Patient_ID='" + PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("Patient_ID").ToString + "'"

        ' cboFrom, cboTo の内容

        If tbFrom2.Text.Length > 0 Then
            ' Turns year/month/day text with one- or two-digit parts into a zero-padded
            ' eight-character string. For "yyyy/3/15": idxSlash1=4, the search in "3/1" gives
            ' idxSlash2=1, so "0" is added, then "3", and the remaining two characters "15" need
            ' no padding, giving "yyyy0315". The text must contain two slashes, or Substring
            ' raises an exception.
            fromlen = tbFrom2.Text.Length
            idxSlash1 = tbFrom2.Text.IndexOf("/")
            idxSlash2 = tbFrom2.Text.Substring(idxSlash1 + 1, fromlen - idxSlash1 - 2).IndexOf("/")
            strdatabase = tbFrom2.Text.Substring(0, idxSlash1)
            If idxSlash2 = 1 Then strdatabase = strdatabase + "0"
            strdatabase = strdatabase + tbFrom2.Text.Substring(idxSlash1 + 1, idxSlash2)
            If fromlen - idxSlash1 - idxSlash2 - 2 = 1 Then strdatabase = strdatabase + "0"
            strdatabase = strdatabase + tbFrom2.Text.Substring(idxSlash1 + idxSlash2 + 2, fromlen - idxSlash1 - idxSlash2 - 2)
            ' DATE is compared as text, so the zero padding is what makes string order match
            ' calendar order; the bound is inclusive.
            WhereFrom = " and DATE>='" + strdatabase + "'"
        End If

        ' Same conversion for the upper date bound, also inclusive.
        If tbTo2.Text.Length > 0 Then
            tolen = tbTo2.Text.Length
            idxSlash3 = tbTo2.Text.IndexOf("/")
            idxSlash4 = tbTo2.Text.Substring(idxSlash3 + 1, tolen - idxSlash3 - 2).IndexOf("/")
            strdatabase = tbTo2.Text.Substring(0, idxSlash3)
            If idxSlash4 = 1 Then strdatabase = strdatabase + "0"
            strdatabase = strdatabase + tbTo2.Text.Substring(idxSlash3 + 1, idxSlash4)
            If tolen - idxSlash3 - idxSlash4 - 2 = 1 Then strdatabase = strdatabase + "0"
            strdatabase = strdatabase + tbTo2.Text.Substring(idxSlash3 + idxSlash4 + 2, tolen - idxSlash3 - idxSlash4 - 2)
            WhereTo = " and DATE<='" + strdatabase + "'"
        End If

        ' ComboBox9+ComboBox10 form the lower TIME bound and ComboBox11+ComboBox12 the upper one,
        ' concatenated and compared as text. The parts must therefore have fixed width for the
        ' comparison to order correctly.
        Me.BPBindingSource.Filter = SBPWhere + WhereFrom + WhereTo + " and TIME >='" + ComboBox9.Text + ComboBox10.Text + _
            "' and TIME <='" + ComboBox11.Text + ComboBox12.Text + "'"
        ' The morning and evening radios narrow the window further to four-digit times before or
        ' after noon.
        If rdoMorning2.Checked Then Me.BPBindingSource.Filter = Me.BPBindingSource.Filter + " and TIME<='1159' and TIME>='0000'"
        If rdoEvening2.Checked Then Me.BPBindingSource.Filter = Me.BPBindingSource.Filter + " and TIME>='1200' and TIME<='2359'"

        ' The grid reflects the new filter, so the combos are refilled only after it is applied.
        ' They receive each row's first-column text, which AVGSelect reads as 1-based row
        ' positions.
        cboFrom.Items.Clear()
        cboTo.Items.Clear()
        For i = 0 To BPDataGridView.Rows.Count - 1
            cboFrom.Items.Add(BPDataGridView.Rows(i).Cells(0).FormattedValue)
            cboTo.Items.Add(BPDataGridView.Rows(i).Cells(0).FormattedValue)
        Next i

        ' Runs after the refill, so AVGSelect can default both combos to their first item.
        Call AVGSelect()

        ' Position -1 means the filter left no rows. Print stays enabled in that case except on
        ' tab index 2, while the other two buttons are disabled.
        If BPBindingSource.Position = -1 Then
            If TabControl1.SelectedIndex = 2 Then
                btnPrint.Enabled = False
            Else
                btnPrint.Enabled = True
            End If
            Button21.Enabled = False
            Button26.Enabled = False
        Else
            btnPrint.Enabled = True
            Button21.Enabled = True
            Button26.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' In range mode the combos choose rows: "3" to "5" flags indices 2, 3 and 4. When From is
    ''' greater than To, the loop runs zero times and no row is flagged. Each flag is cleared before
    ''' the range is set, and FGridSelected is rewritten before SelectAll is called.
    ''' </summary>
    Private Sub AVGSelect()
        Dim i, j As Integer

        If rdoAvg.Checked = True Then
            ' グリッドからのFROM-TO 
            cboFrom.Enabled = True
            cboTo.Enabled = True
            If (cboFrom.Items.Count > 0) And (cboFrom.SelectedIndex < 0) Then cboFrom.SelectedIndex = 0
            If (cboTo.Items.Count > 0) And (cboTo.SelectedIndex < 0) Then cboTo.SelectedIndex = 0

            ' グリッドの再選択(選択した項目のSYS,DIA,PULSEの平均を求める)
            If IsNumeric(cboFrom.Text) And IsNumeric(cboTo.Text) Then
                For i = 0 To BPDataGridView.Rows.Count - 1
                    FGridSelected(i) = False
                Next
                ' CDbl then CInt accepts decimal text; subtracting 1 turns the 1-based combo value
                ' into a 0-based index.
                For j = CInt(CDbl(cboFrom.Text) - 1) To CInt(CDbl(cboTo.Text) - 1)
                    FGridSelected(j) = True
                Next
                '選択されている全てのデータを平均に集計する
                Me.BPDataGridView.SelectAll()
            End If
        Else
            ' Outside range mode the combos are locked. The all-rows radio flags and selects every
            ' row; with neither radio checked, the selection is left as it was.
            cboFrom.Enabled = False
            cboTo.Enabled = False
            If rdoAvgAll.Checked = True Then
                For i = 0 To BPDataGridView.Rows.Count - 1
                    FGridSelected(i) = True
                Next
                '全てのデータを選択する
                Me.BPDataGridView.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches to the date-range radio and aligns the calendar with tbFrom2, offset by its panel.
    ''' SelectedCombo tells the calendar which box receives the chosen date; Button29 does the same
    ''' for tbTo2.
    ''' </summary>
    Private Sub btnFrom2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrom2.Click
        rdoTime2.Checked = True
        frmCalendar1.Top = Panel11.Top + tbFrom2.Top
        frmCalendar1.Left = tbFrom2.Left
        SelectedCombo = tbFrom2
        frmCalendar1.Show()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        rdoTime2.Checked = True
        frmCalendar1.Top = Panel11.Top + tbTo2.Top
        frmCalendar1.Left = tbTo2.Left
        SelectedCombo = tbTo2
        frmCalendar1.Show()
    End Sub

    ''' <summary>
    ''' tbFrom sits inside Panel9, which sits inside Panel8, so both panel offsets are added;
    ''' Button28 repeats this for tbTo.
    ''' </summary>
    Private Sub btnFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFrom.Click
        rdoTime.Checked = True
        frmCalendar1.Top = Panel8.Top + Panel9.Top + tbFrom.Top
        frmCalendar1.Left = Panel8.Left + Panel9.Left + tbFrom.Left
        SelectedCombo = tbFrom
        frmCalendar1.Show()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        rdoTime.Checked = True
        frmCalendar1.Top = Panel8.Top + Panel9.Top + tbTo.Top
        frmCalendar1.Left = Panel8.Left + Panel9.Left + tbTo.Left
        SelectedCombo = tbTo
        frmCalendar1.Show()
    End Sub

    ''' <summary>
    ''' Shared by the four time combos, and only acts on tab index 2 while FTime3Control is True.
    ''' Only the start and end parts in ComboBox9 and ComboBox11 are compared. A valid order
    ''' reapplies the filter through SetGrid; otherwise a message is shown and focus returns to the
    ''' combo that changed.
    ''' </summary>
    Private Sub ComboBox9_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ComboBox11.SelectedIndexChanged, ComboBox9.SelectedIndexChanged, ComboBox10.SelectedIndexChanged, ComboBox12.SelectedIndexChanged
        If TabControl1.SelectedIndex = 2 Then
            If FTime3Control = True Then
                If CInt(ComboBox9.Text) <= CInt(ComboBox11.Text) Then
                    rdoTime3.Checked = True
                    Call SetGrid("")
                Else
                    Dim mess As String = ""
                    Dim tit As String = ""
                    Call GetLanguageString("Msg_P3Del_Btn_Del", mess, tit)
                    MessageBox.Show(mess, tit, MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    ' sender is an Object, so CanFocus and Focus are resolved late-bound at run
                    ' time.
                    If sender.CanFocus Then sender.Focus() 'IFルートに入ったのでsenderは日付入力の時間欄である
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the age from txtBirth whenever a patient cell is clicked.
    ''' </summary>
    Private Sub PatientDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Call SetAge()
    End Sub


    ''' <summary>
    ''' In graph mode 3 it steps txtFirst/txtLast back by 20 and redraws the correlation; in mode 1
    ''' it steps txtfirst1/txtlast1 back by 120 and reruns btnGraph2_Click. The empty Catch discards
    ''' any conversion error, leaving the boxes as they were.
    ''' </summary>
    Private Sub btnLast20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast20.Click
        Try
            If FActivegraph = 3 Then
                ' For a first row of 41, the new first row is 21. Below 21 it snaps to 1, and the
                ' back button is disabled.
                If Val(txtFirst.Text) >= 21.0! Then
                    txtFirst.Text = (Val(txtFirst.Text) - 20.0!).ToString
                    If Val(txtFirst.Text) = 1.0! Then btnLast20.Enabled = False
                Else
                    txtFirst.Text = 1
                    btnLast20.Enabled = False
                End If
                ' The last row becomes first+19, capped at the total: with 55 found rows and a
                ' first row of 21 it is 40, and with only 12 rows it is 12.
                If 20 >= FFoundrowCount Then
                    txtLast.Text = FFoundrowCount.ToString
                Else
                    txtLast.Text = (Val(txtFirst.Text) + 19).ToString
                    btnNext20.Enabled = True
                End If
                Call CreateCorrelation()
            ElseIf FActivegraph = 1 Then
                ' In mode 1 a first row under 121 stays unchanged; only the button state and last
                ' row are refreshed.
                If Val(txtfirst1.Text) >= 121.0! Then
                    txtfirst1.Text = (Val(txtfirst1.Text) - 120.0!).ToString
                    If Val(txtfirst1.Text) = 1.0! Then btnLast20.Enabled = False
                End If
                If Val(txtfirst1.Text) = 1.0! Then btnLast20.Enabled = False
                If 120 >= FFoundrowCount1 Then
                    txtlast1.Text = FFoundrowCount1.ToString
                Else
                    txtlast1.Text = (Val(txtfirst1.Text) + 119).ToString
                    btnNext20.Enabled = True
                End If
                Call btnGraph2_Click(btnGraph2, e) 'rdoTrendを検索するため
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Moves the window forward in steps of 20 (mode 3) or 120 (mode 1). The last row is clamped to
    ''' the found count, and the forward button is disabled once the end is reached. With 55 rows
    ''' and a window of 21-40, 40+20 is not below 55, so the window becomes 41-55 and the button is
    ''' disabled.
    ''' </summary>
    Private Sub btnNext20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext20.Click
        Try
            If FActivegraph = 3 Then
                If Val(txtLast.Text) = FFoundrowCount Then
                    btnNext20.Enabled = False
                ElseIf Val(txtLast.Text) > FFoundrowCount Then
                    btnNext20.Enabled = False
                    txtLast.Text = FFoundrowCount.ToString
                ElseIf Val(txtLast.Text) + 20 < FFoundrowCount Then
                    txtFirst.Text = (Val(txtFirst.Text) + 20).ToString
                    txtLast.Text = (Val(txtLast.Text) + 20).ToString
                Else
                    txtFirst.Text = (Val(txtFirst.Text) + 20).ToString
                    txtLast.Text = FFoundrowCount.ToString
                    btnNext20.Enabled = False
                End If
                If Val(txtFirst.Text) >= 21.0! Then btnLast20.Enabled = True
                Call CreateCorrelation()
            ElseIf FActivegraph = 1 Then
                If Val(txtlast1.Text) = FFoundrowCount1 Then
                    btnNext20.Enabled = False
                ElseIf Val(txtlast1.Text) > FFoundrowCount1 Then
                    btnNext20.Enabled = False
                    txtlast1.Text = FFoundrowCount1.ToString
                ElseIf Val(txtlast1.Text) + 120 < FFoundrowCount1 Then
                    txtfirst1.Text = (Val(txtfirst1.Text) + 120).ToString
                    txtlast1.Text = (Val(txtlast1.Text) + 120).ToString
                Else
                    txtfirst1.Text = (Val(txtfirst1.Text) + 120).ToString
                    txtlast1.Text = FFoundrowCount1.ToString
                    btnNext20.Enabled = False
                End If
                ' The text is converted to a number for this comparison; a first row of 121 or
                ' more re-enables the back button.
                If txtfirst1.Text >= 121.0! Then btnLast20.Enabled = True
                Call btnGraph2_Click(btnGraph2, e) 'rdoTrendを検索するため
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the radio is checked and when it is cleared, so the active
    ''' graph's first row is reset to 1 each time. The graph is redrawn only on check, and only when
    ''' a patient is current.
    ''' </summary>
    Private Sub rdoWeekly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeekly.CheckedChanged
        If FActivegraph = 1 Then
            txtfirst1.Text = 1
        ElseIf FActivegraph = 3 Then
            txtFirst.Text = 1
        End If
        If rdoWeekly.Checked = True Then
            rdoNone1.Checked = True
            If PatientBindingSource.Position < 0 Then
                Exit Sub
            End If
            Call ShowGraph()

        End If
    End Sub

    ''' <summary>
    ''' Same reset and redraw as the weekly handler, for the monthly view.
    ''' </summary>
    Private Sub rdoMonthly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMonthly.CheckedChanged
        If FActivegraph = 1 Then
            txtfirst1.Text = 1
        ElseIf FActivegraph = 3 Then
            txtFirst.Text = 1
        End If
        If rdoMonthly.Checked = True Then
            rdoNone1.Checked = True
            If PatientBindingSource.Position < 0 Then
                Exit Sub
            End If
            Call ShowGraph()

        End If
    End Sub

    ''' <summary>
    ''' Clears the overlay radio and redraws the yearly view when a patient is current; it leaves
    ''' the first-row boxes alone.
    ''' </summary>
    Private Sub rdoYearly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoYearly.CheckedChanged
        If rdoYearly.Checked = True Then
            rdoNone1.Checked = True
            If PatientBindingSource.Position < 0 Then
                Exit Sub
            End If
            Call ShowGraph()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list name whenever either name box is validated. Language positions 7 and 8
    ''' give last+first with no separator, and every other language gives first.last.
    ''' </summary>
    Private Sub First_nameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Last_nameTextBox.Validating, First_nameTextBox.Validating
        If LanguageBindingSource.Position = 7 Or LanguageBindingSource.Position = 8 Then 'チェコ語,スロバキア語
            ListUserTextBox.Text = Last_nameTextBox.Text + First_nameTextBox.Text
        Else
            ListUserTextBox.Text = First_nameTextBox.Text + "." + Last_nameTextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' Toggles Panel5 over Panel8's spot and copies the current date range into its labels;
    ''' btnstat1 holds 1 while the panel is shown.
    ''' </summary>
    Private Sub btnComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComment.Click
        If btnstat1 = 0 Then
            Panel5.Location = Panel8.Location
            labFrom.Text = tbFrom.Text
            labTo.Text = tbTo.Text
            Panel5.Visible = True
            btnstat1 = 1
        Else
            Panel5.Visible = False
            btnstat1 = 0
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for Panel12 over Panel11, with btnstat11 holding the state.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If btnstat11 = 0 Then
            Panel12.Location = Panel11.Location
            labFrom2.Text = tbFrom2.Text
            labTo2.Text = tbTo2.Text

            Panel12.Visible = True
            btnstat11 = 1
        Else
            Panel12.Visible = False
            btnstat11 = 0
        End If
    End Sub

    ''' <summary>
    ''' When opening Panel15, it computes statistics over BP rows matching FFilter. A click with
    ''' btnstat2 at 1 just hides the panel.
    ''' </summary>
    Private Sub btnStatistic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatistic.Click
        If btnstat2 = 0 Then
            Dim ResultArray() As DataRow
            Dim SYSsum, DIAsum, PULSEsum, MAPsum As Object
            Dim SYSaver, DiaAver, PULaver, MAPaver As Integer

            SYSsum = 0
            DIAsum = 0
            MAPsum = 0
            PULSEsum = 0

            ' Sorting the Select result by SYS puts the minimum first and the maximum last.
            ResultArray = PatientDataSet1.BP.Select(FFilter, "SYS")
            ' GetUpperBound(0) is -1 for an empty result, which sends control to the branch that
            ' blanks every label.
            If ResultArray.GetUpperBound(0) >= 0 Then
                labSYSmin.Text = ResultArray(0).Item("SYS").ToString
                labSYSmax.Text = ResultArray(ResultArray.GetUpperBound(0)).Item("SYS").ToString

                ' One Select can sort by only one column, so each column is fetched again with its
                ' own sort order. The sums use the last array, and row order does not change them.
                ResultArray = PatientDataSet1.BP.Select(FFilter, "DIA")
                labDIAmin.Text = ResultArray(0).Item("DIA").ToString
                labDIAmax.Text = ResultArray(ResultArray.GetUpperBound(0)).Item("DIA").ToString

                ResultArray = PatientDataSet1.BP.Select(FFilter, "PULSE")
                labPULmin.Text = ResultArray(0).Item("PULSE").ToString
                labPULmax.Text = ResultArray(ResultArray.GetUpperBound(0)).Item("PULSE").ToString

                ResultArray = PatientDataSet1.BP.Select(FFilter, "MAP")
                labMAPmin.Text = ResultArray(0).Item("MAP").ToString
                labMAPmax.Text = ResultArray(ResultArray.GetUpperBound(0)).Item("MAP").ToString

                Dim i As Integer

                For i = 0 To ResultArray.GetUpperBound(0)
                    SYSsum = SYSsum + IsZero(ResultArray(i).Item("SYS").ToString)
                    DIAsum = DIAsum + IsZero(ResultArray(i).Item("DIA").ToString)
                    PULSEsum = PULSEsum + IsZero(ResultArray(i).Item("PULSE").ToString)
                    MAPsum = MAPsum + IsZero(ResultArray(i).Item("MAP").ToString)
                Next i

                If IsNumeric(SYSsum) Then
                    ' Assigning the Double quotient to an Integer rounds halves to even, so an
                    ' average of 120.5 shows 120. btnAvg_Click would show 121 for the same
                    ' readings.
                    SYSaver = SYSsum / (ResultArray.GetUpperBound(0) + 1)
                    labSYSaver.Text = SYSaver
                Else
                    labSYSaver.Text = ""
                End If
                If IsNumeric(DIAsum) Then
                    DiaAver = DIAsum / (ResultArray.GetUpperBound(0) + 1)
                    labDiaAver.Text = DiaAver
                Else
                    labDiaAver.Text = ""
                End If
                If IsNumeric(PULSEsum) Then
                    PULaver = PULSEsum / (ResultArray.GetUpperBound(0) + 1)
                    labPULaver.Text = PULaver
                Else
                    labPULaver.Text = ""
                End If
                If IsNumeric(MAPsum) Then
                    MAPaver = MAPsum / (ResultArray.GetUpperBound(0) + 1)
                    labMAPaver.Text = MAPaver
                Else
                    labMAPaver.Text = ""
                End If
            Else
                ' With no matching rows, every minimum, maximum and average label is cleared.
                labSYSmin.Text = ""
                labSYSmax.Text = ""
                labDIAmin.Text = ""
                labDIAmax.Text = ""
                labPULmin.Text = ""
                labPULmax.Text = ""
                labMAPmin.Text = ""
                labMAPmax.Text = ""

                labSYSaver.Text = ""
                labDiaAver.Text = ""
                labPULaver.Text = ""
                labMAPaver.Text = ""
            End If


            Panel15.Visible = True
            btnstat2 = 1
        Else
            Panel15.Visible = False
            btnstat2 = 0
        End If
    End Sub

End Class
