' Pulls stored readings from a USB HID monitor into two temporary tables, shows them in frmZone1
' and frmZone2, and handles a few grid and graph-option events on the main form. btnTransfer_Click
' opens frmProgress and calls DoTransfer, which runs the whole exchange. DoTransfer finds the
' device, sends command bytes through OutputReportData and WriteReport, and gathers ReadReport
' payloads into a. It then checks the frame and decodes each 8-byte record into a Temp1 or Temp2
' row. DoTransfer reports back only through the shared flags FSuccess, FRestart and
' MyDeviceDetected, which the click handler reads to pick its message. The remaining handlers
' reformat BPDataGridView cells and redraw the graph when a time-of-day option changes.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private b As Integer

    ''' <summary>
    ''' Takes the readings from the monitor into frmZone1 and frmZone2. With no monitor found, or a
    ''' transfer that did not succeed, the progress window closes and the message for it shows.
    ''' </summary>
    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        ' Both flags are cleared here because DoTransfer sets FSuccess only at the end of a good
        ' transfer and swallows any exception, so a leftover True would hide a failure.
        FSuccess = False
        FRestart = False
        frmProgress.ProgressBar1.Value = 0
        ' The bar runs from 0 to 10; DoTransfer moves it one step per stage and sets it to 10 on
        ' success.
        frmProgress.ProgressBar1.Maximum = 10
        frmProgress.Show()
        ' Refresh paints the window now, because DoTransfer runs on the UI thread and blocks until
        ' it returns.
        frmProgress.Refresh()
        DoTransfer()
        ' FSuccess False covers every early end of DoTransfer: no device, four failed attempts,
        ' FRestart, or an exception.
        If FSuccess = False Then
            frmProgress.Close()
            ' MyDeviceDetected, set by FindTheHid inside DoTransfer, chooses between the
            ' transfer-failure and no-device messages; FRestart also counts as a failure of a
            ' found device.
            If MyDeviceDetected Or FRestart Then
                MsgBox(DisplayName("Msg_DataForwardingfailure"))
            Else
                MsgBox(DisplayName("Msg_No USBdeviceisdetected"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the whole download on the UI thread. Each attempt sends 5A and collects report bytes
    ''' into a until the device goes quiet. The frame is accepted only if its header byte is 5A, 5B
    ''' or 5C, its length fits a, and the 16-bit sum of its record bytes equals the two checksum
    ''' bytes after them. A good frame is decoded into Temp1 for the first a(1) records and Temp2
    ''' for the next a(2); a bad one leads to a retry, up to four attempts.
    ''' </summary>
    Private Sub DoTransfer()
        Try
            Dim i As Integer, j As Integer, iY As Integer, iM As Integer, iD As Integer, l As Integer
            Dim iii As Long, dOldDate As Date, dNewDate As Date, dZero As Double
            Dim buf As DataRow = Nothing, ff As String, iBcount As Integer, iPid As Integer, iLimit As Integer
            ' Trace text is appended to TT.Text throughout, recording commands sent, raw bytes and
            ' both checksums.
            TT.Text &= "test" & Chr(13)
            ' Open zone forms are closed first so they are shown again with the new rows at the
            ' end.
            If frmZone1.Visible = True Then frmZone1.Close()
            If frmZone2.Visible = True Then frmZone2.Close()
            iBcount = 0
            iLimit = 3
            l = 0
            j = 0
            ' DoEvents lets the progress window finish painting before the device search.
            Application.DoEvents()
            ' The result goes into the shared flag that btnTransfer_Click reads to choose its
            ' message.
            MyDeviceDetected = FindTheHid()
            Sleep(170)
            If MyDeviceDetected Then
                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()
                ' iBcount counts attempts from 0 to iLimit, so there are at most four passes; a
                ' good frame ends the loop by pushing iBcount past iLimit.
                Do While iBcount <= iLimit And FRestart = False
                    frmProgress.ProgressBar1.Increment(1)
                    frmProgress.Refresh()
                    ' One FF write and read happen before the request. InputReportData(0) holds
                    ' the count of payload bytes that follow, and the copy is capped by the length
                    ' of both arrays.
                    OutputReportData(0) = Val("&hff")
                    WriteReport()
                    ReadReport()
                    If InputReportData(0) <> 0 Then
                        For i = 1 To Math.Min(CInt(InputReportData(0)), Math.Min(InputReportData.Length, a.Length) - 1)
                            a(i) = InputReportData(i)
                        Next
                    End If
                    ' Clears a(0) through a(1000) so bytes from the read above or an earlier
                    ' attempt cannot pass for part of the new frame.
                    For i = 0 To 1000
                        a(i) = 0
                    Next
                    ' su1 is the next write index into a; su2 counts empty reports.
                    su1 = 0
                    su2 = 0
                    iii = 0
                    TT.Text &= vbCr & "send 5a" & Chr(13)
                    OutputReportData(0) = Val("&h5a")
                    WriteReport()
                    ' Polls every 17 ms with an FF write and a read. su2 is never reset, so the
                    ' loop ends after 25 empty reports in total, not in a row, or at once if
                    ' MyDeviceDetected turns False.
                    Do Until su2 = 25
                        Sleep(17)
                        OutputReportData(0) = Val("&hff")
                        WriteReport()
                        ReadReport()
                        If InputReportData(0) <> 0 Then
                            ' Each report's payload is appended to a at su1; bytes beyond the end
                            ' of a are dropped rather than raising.
                            For i = 1 To Math.Min(CInt(InputReportData(0)), InputReportData.Length - 1)
                                If su1 < a.Length Then
                                    a(su1) = InputReportData(i)
                                    su1 += 1
                                End If
                            Next
                        Else
                            su2 += 1
                        End If
                        If MyDeviceDetected = False Then su2 = 25
                    Loop
                    ' With n = a(1)+a(2), records are 8 bytes each from a(3), the checksum sits at
                    ' a(n*8+9) high and a(n*8+10) low, and a year byte at a(n*8+11). The length
                    ' test keeps that last index inside a. For example a(1)=2 and a(2)=1 give n=3,
                    ' records in a(3) to a(26), checksum at a(33) and a(34), year byte at a(35).
                    Dim bFrame As Boolean = (a(0) = &H5A Or a(0) = &H5B Or a(0) = &H5C) AndAlso (CInt(a(1)) + CInt(a(2))) * 8 + 11 < a.Length
                    If bFrame Then
                        For i = 0 To Math.Min(su1, a.Length - 1)
                            TT.Text &= "a:" & i.ToString & ":" & a(i).ToString & Chr(13)
                        Next
                        iii = 0
                        ' Sums record bytes a(3) through a(n*8+2).
                        For i = 3 To (a(1) + a(2)) * 8 + 2
                            iii += a(i)
                        Next
                        ' Two subtractions fold the sum into 16 bits for totals up to 2FFFF hex;
                        ' for example 12345 hex becomes 2345 hex.
                        If iii > &HFFFF& Then iii -= &H10000
                        If iii > &HFFFF& Then iii -= &H10000
                        TT.Text &= "machine checksum:" & (a(((a(1) + a(2)) * 8) + 9) * 256 + a(((a(1) + a(2)) * 8) + 10)).ToString & Chr(13)
                        TT.Text &= "software checksum:" & iii.ToString & Chr(13)
                        TT.Text &= "a0 code checksum:" & a(0).ToString & Chr(13) & Chr(13)
                    Else
                        TT.Text &= "a(0) Error:"
                    End If
                    frmProgress.ProgressBar1.Increment(1)
                    frmProgress.Refresh()
                    ' The device checksum is a(n*8+9)*256 + a(n*8+10), so bytes 12 and 34 hex give
                    ' 1234 hex. bFrame is tested first so AndAlso keeps these indexes inside a.
                    If bFrame AndAlso iii = a(((a(1) + a(2)) * 8) + 9) * 256 + a(((a(1) + a(2)) * 8) + 10) Then
                        ' Both combo boxes get column 2 of each Patient row, in row order.
                        frmZone1.cboID.Items.Clear()
                        frmZone2.cboID.Items.Clear()
                        For i = 0 To Me.PatientDataSet1.Patient.Rows.Count - 1
                            frmZone1.cboID.Items.Add(Me.PatientDataSet1.Patient.Rows(i).Item(2))
                            frmZone2.cboID.Items.Add(Me.PatientDataSet1.Patient.Rows(i).Item(2))
                        Next
                        frmProgress.ProgressBar1.Increment(1)
                        frmProgress.Refresh()
                        If Me.PatientDataSet1.Patient.Rows.Count >= 1 Then
                            frmZone1.cboID.SelectedIndex = 0
                            frmZone2.cboID.SelectedIndex = 0
                        End If
                        ' The grid's current row index is reused as the combo index, which relies
                        ' on the combo list having been built in Patient row order above.
                        If PatientDataGridView.CurrentRow IsNot Nothing AndAlso PatientDataGridView.CurrentRow.Index >= 0 Then
                            frmZone1.cboID.SelectedIndex = PatientDataGridView.CurrentRow.Index
                            frmZone2.cboID.SelectedIndex = PatientDataGridView.CurrentRow.Index
                        End If
                        iii = 0
                        ' Fill reloads Temp1 from its table adapter before the decoded rows are
                        ' appended.
                        frmZone1.Temp1TableAdapter.Fill(frmZone1.PatientDataSet1.Temp1)
                        For i = 0 To (a(1) + a(2)) * 8 - 1
                            iii += a(3 + i)
                        Next
                        frmProgress.ProgressBar1.Increment(1)
                        frmProgress.Refresh()
                        ' Dates of records without a year are worked out backwards from today; iY,
                        ' iM and iD hold the last date placed and start at today.
                        dOldDate = Now
                        l = 0
                        iY = dOldDate.Year
                        iM = dOldDate.Month
                        iD = dOldDate.Day
                        ' Record i starts at a(3+i*8). Bytes 0 and 1 give year, month and day,
                        ' bytes 2 and 3 the time text, and byte 4 is a flag byte. Byte 5 plus 256
                        ' times flag character 7 gives column 2, and bytes 6 and 7 fill columns 3
                        ' and 4.
                        For i = 0 To a(1) - 1
                            Try
                                buf = frmZone1.PatientDataSet1.Temp1.NewRow
                                ' With a zero year byte, iPid comes from the first three
                                ' characters of ByteToBin of byte 1 and the first four of byte 0.
                                ' Otherwise it is the year byte plus the value of the first four
                                ' characters of byte 0.
                                If Not a(((a(1) + a(2)) * 8) + 11) > 0 Then
                                    iPid = BinToByte("0" + ByteToBin(a(4 + (i * 8))).Substring(0, 3) + ByteToBin(a(3 + (i * 8))).Substring(0, 4))
                                Else
                                    iPid = a(((a(1) + a(2)) * 8) + 11) + BinToByte("0000" + ByteToBin(a(3 + (i * 8))).Substring(0, 4))
                                End If
                                ' iPid 0 means bytes 0 and 1 are taken whole as month and day, and
                                ' the year is inferred. A month later than the last placed one, or
                                ' the same month with a later day, belongs to the year before.
                                ' With today on day 10 of month 3, a record for month 4 day 12
                                ' drops iY by one, and a following record for month 2 keeps that
                                ' year.
                                If iPid = 0 Then
                                    If a(3 + (i * 8)) >= iM Then
                                        If a(3 + (i * 8)) = iM Then
                                            If a(4 + (i * 8)) > iD Then iY -= 1
                                        Else
                                            iY -= 1
                                        End If
                                    End If
                                    ' An invalid month or day throws here and is handled by the
                                    ' Catch below.
                                    dNewDate = New Date(iY, a(3 + (i * 8)), a(4 + (i * 8)))
                                    dOldDate = dNewDate
                                    iY = dOldDate.Year
                                    iM = dOldDate.Month
                                    iD = dOldDate.Day
                                    ' Column 0 joins year, month and day; columns 9 to 11 hold
                                    ' them separately.
                                    buf(0) = dNewDate.Year.ToString & Zeroatfirst(a(3 + (i * 8)).ToString) & Zeroatfirst(a(4 + (i * 8)).ToString)
                                    buf(9) = dNewDate.Year.ToString
                                    buf(10) = Zeroatfirst(a(3 + (i * 8)).ToString)
                                    buf(11) = Zeroatfirst(a(4 + (i * 8)).ToString)
                                    ' Week of year counts from the week holding the first of
                                    ' January, with weeks starting on Sunday. If that day is a
                                    ' Wednesday (3), day of year 5 gives (3+4)\7+1 = 2.
                                    buf(12) = Zeroatfirst(CInt(((New Date(dNewDate.Year, 1, 1)).DayOfWeek + dNewDate.DayOfYear - 1) \ 7 + 1).ToString)
                                Else
                                    ' With a nonzero iPid the year is "20" before Zeroatfirst of
                                    ' iPid. The month is the last four characters of byte 0's
                                    ' binary text and the day the last five of byte 1's.
                                    buf(0) = "20" & Zeroatfirst(iPid.ToString) & Zeroatfirst(BinToByte("0000" + ByteToBin(a(3 + (i * 8))).Substring(4, 4)).ToString) & Zeroatfirst(BinToByte("000" + ByteToBin(a(4 + (i * 8))).Substring(3, 5)).ToString)
                                    buf(9) = "20" & Zeroatfirst(iPid.ToString)
                                    buf(10) = Zeroatfirst(BinToByte("0000" + ByteToBin(a(3 + (i * 8))).Substring(4, 4)).ToString)
                                    buf(11) = Zeroatfirst(BinToByte("000" + ByteToBin(a(4 + (i * 8))).Substring(3, 5)).ToString)
                                    dNewDate = New Date(CInt("20" & Zeroatfirst(iPid.ToString)), BinToByte("0000" + ByteToBin(a(3 + (i * 8))).Substring(4, 4)), BinToByte("000" + ByteToBin(a(4 + (i * 8))).Substring(3, 5)))
                                    buf(12) = Zeroatfirst(CInt(((New Date(CInt("20" & Zeroatfirst(iPid.ToString)), 1, 1)).DayOfWeek + dNewDate.DayOfYear - 1) \ 7 + 1).ToString)
                                End If
                                buf.Item(1) = Zeroatfirst(a(5 + (i * 8)).ToString) & Zeroatfirst(a(6 + (i * 8)).ToString)
                                ' Characters 0, 2, 3, 4 and 5 of byte 4's binary text each set a
                                ' "●" mark in their own column; character 7 is used as a
                                ' multiplier below.
                                ff = (ByteToBin(a(7 + (i * 8))))
                                If ff(0) = "1" Then buf.Item(5) = "●"
                                If ff(5) = "1" Then buf.Item(7) = "●"
                                If ff(2) = "1" Then buf.Item(8) = "●"
                                If ff(3) = "1" Then buf.Item(13) = "●"
                                If ff(4) = "1" Then buf.Item(14) = "●"
                                ' Byte 7 above 100 marks column 15, and at or below 55 marks
                                ' column 16; values in between leave both empty.
                                If a(10 + (i * 8)) > 100 Then buf.Item(15) = "●"
                                If a(10 + (i * 8)) <= 55 Then buf.Item(16) = "●"
                                ' Flag character 7 of "1" and byte 5 of 20 give 276.
                                buf.Item(2) = (CInt(ff(7).ToString) * &H100 + a(8 + (i * 8))).ToString
                                buf.Item(3) = a(9 + (i * 8)).ToString
                                buf.Item(4) = a(10 + (i * 8)).ToString
                                ' Column 6 is floor((x - y)/3 + y), with x the column 2 value and
                                ' y byte 6. For example x=130 and y=85 give floor(45/3+85) = 100;
                                ' when x is below y it is 0.
                                If (CInt(ff(7).ToString) * &H100 + a(8 + (i * 8))) >= a(9 + (i * 8)) Then
                                    dZero = Math.Floor(((CInt(ff(7).ToString) * &H100 + a(8 + (i * 8))) - a(9 + (i * 8))) / 3 + a(9 + (i * 8)))
                                Else
                                    dZero = 0
                                End If
                                buf.Item(6) = dZero
                                ' Rows are added one at a time, so a failed record leaves earlier
                                ' rows in place.
                                frmZone1.PatientDataSet1.Temp1.AddTemp1Row(buf)
                            Catch ex As Exception
                                ' A bad record shows a message and is skipped. iM and iD take its
                                ' raw month and day so the next inferred year is compared against
                                ' it, and l counts skipped rows for lblCount.
                                MsgBox(DisplayName("P2_Cop2"))
                                iY = iY : iM = a(3 + (i * 8)) : iD = a(4 + (i * 8)) : l += 1
                                buf.CancelEdit()
                            End Try
                        Next
                        frmProgress.ProgressBar1.Increment(1)
                        frmProgress.Refresh()
                        frmZone2.Temp2TableAdapter.Fill(frmZone2.PatientDataSet1.Temp2)
                        ' Year inference restarts from today for the second set, independent of
                        ' the first.
                        dOldDate = Now
                        j = 0
                        iY = dOldDate.Year
                        iM = dOldDate.Month
                        iD = dOldDate.Day
                        ' Same decoding as the first set, for records that start after the first
                        ' a(1) records at a(3+(a(1)+i)*8); j counts the skipped rows here.
                        For i = 0 To a(2) - 1
                            Try
                                buf = frmZone2.PatientDataSet1.Temp2.NewRow
                                If Not a(((a(1) + a(2)) * 8) + 11) > 0 Then
                                    iPid = BinToByte("0" + ByteToBin(a(4 + (a(1) + i) * 8)).Substring(0, 3) + ByteToBin(a(3 + (a(1) + i) * 8)).Substring(0, 4))
                                Else
                                    iPid = a(((a(1) + a(2)) * 8) + 11) + BinToByte("0000" + ByteToBin(a(3 + (a(1) + i) * 8)).Substring(0, 4))
                                End If
                                If iPid = 0 Then
                                    If a(3 + (a(1) + i) * 8) >= iM Then
                                        If a(3 + (a(1) + i) * 8) = iM Then
                                            If a(4 + (a(1) + i) * 8) > iD Then iY -= 1
                                        Else
                                            iY -= 1
                                        End If
                                    End If
                                    dNewDate = New Date(iY, a(3 + (a(1) + i) * 8), a(4 + (a(1) + i) * 8))
                                    dOldDate = dNewDate
                                    iY = dOldDate.Year
                                    iM = dOldDate.Month
                                    iD = dOldDate.Day
                                    buf(0) = dNewDate.Year.ToString & Zeroatfirst(a(3 + (a(1) + i) * 8).ToString) & Zeroatfirst(a(4 + (a(1) + i) * 8).ToString)
                                    buf(9) = dNewDate.Year.ToString
                                    buf(10) = Zeroatfirst(a(3 + (a(1) + i) * 8).ToString)
                                    buf(11) = Zeroatfirst(a(4 + (a(1) + i) * 8).ToString)
                                    buf(12) = Zeroatfirst(CInt(((New Date(dNewDate.Year, 1, 1)).DayOfWeek + dNewDate.DayOfYear - 1) \ 7 + 1).ToString)
                                Else
                                    buf(0) = "20" & Zeroatfirst(iPid.ToString) & Zeroatfirst(BinToByte("0000" + ByteToBin(a(3 + (a(1) + i) * 8)).Substring(4, 4)).ToString) & Zeroatfirst(BinToByte("000" + ByteToBin(a(4 + (a(1) + i) * 8)).Substring(3, 5)).ToString)
                                    buf(9) = "20" & Zeroatfirst(iPid.ToString)
                                    buf(10) = Zeroatfirst(BinToByte("0000" + ByteToBin(a(3 + (a(1) + i) * 8)).Substring(4, 4)).ToString)
                                    buf(11) = Zeroatfirst(BinToByte("000" + ByteToBin(a(4 + (a(1) + i) * 8)).Substring(3, 5)).ToString)
                                    dNewDate = New Date(CInt("20" & Zeroatfirst(iPid.ToString)), BinToByte("0000" + ByteToBin(a(3 + (a(1) + i) * 8)).Substring(4, 4)), BinToByte("000" + ByteToBin(a(4 + (a(1) + i) * 8)).Substring(3, 5)))
                                    buf(12) = Zeroatfirst(CInt(((New Date(CInt("20" & Zeroatfirst(iPid.ToString)), 1, 1)).DayOfWeek + dNewDate.DayOfYear - 1) \ 7 + 1).ToString)
                                End If
                                buf.Item(1) = Zeroatfirst(a(5 + (a(1) + i) * 8).ToString) & Zeroatfirst(a(6 + (a(1) + i) * 8).ToString)
                                ff = (ByteToBin(a(7 + (a(1) + i) * 8)))
                                If ff(0) = "1" Then buf.Item(5) = "●"
                                If ff(5) = "1" Then buf.Item(7) = "●"
                                If ff(2) = "1" Then buf.Item(8) = "●"
                                If ff(3) = "1" Then buf.Item(13) = "●"
                                If ff(4) = "1" Then buf.Item(14) = "●"
                                If a(10 + (a(1) + i) * 8) > 100 Then buf.Item(15) = "●"
                                If a(10 + (a(1) + i) * 8) <= 55 Then buf.Item(16) = "●"
                                buf.Item(2) = (CInt(ff(7).ToString) * &H100 + a(8 + (a(1) + i) * 8)).ToString
                                buf.Item(3) = a(9 + (a(1) + i) * 8).ToString
                                buf.Item(4) = a(10 + (a(1) + i) * 8).ToString
                                If (CInt(ff(7).ToString) * &H100 + a(8 + (a(1) + i) * 8)) >= a(9 + (a(1) + i) * 8) Then
                                    dZero = Math.Floor(((CInt(ff(7).ToString) * &H100 + a(8 + (a(1) + i) * 8)) - a(9 + (a(1) + i) * 8)) / 3 + a(9 + (a(1) + i) * 8))
                                Else
                                    dZero = 0
                                End If
                                buf.Item(6) = dZero
                                frmZone2.PatientDataSet1.Temp2.AddTemp2Row(buf)
                            Catch ex As Exception
                                MsgBox(DisplayName("P2_Cop2"))
                                iY = iY : iM = a(3 + (a(1) + i) * 8) : iD = a(4 + (a(1) + i) * 8) : j += 1
                                buf.CancelEdit()
                            End Try
                        Next
                        frmProgress.ProgressBar1.Increment(1)
                        frmProgress.Refresh()
                        ' Pushes iBcount past iLimit so the attempt loop ends after this
                        ' successful pass.
                        iBcount = iLimit + 1
                        TT.Text &= vbCr & "send 5a close" & Chr(13)
                        If MyDeviceDetected = True Then
                            OutputReportData(0) = Val("&h5a")
                            WriteReport()
                        End If

                        frmProgress.ProgressBar1.Value = 10
                        frmProgress.Refresh()
                        frmProgress.Close()
                        ' Validate and EndEdit commit pending edits on both forms' bindings before
                        ' they are shown.
                        frmZone1.Validate()
                        frmZone1.Temp1BindingSource.EndEdit()
                        frmZone2.Validate()
                        frmZone2.Temp2BindingSource.EndEdit()
                        ' GetLanguageString fills lo and hi with the text placed before and after
                        ' the count. The count is the records received less the ones skipped.
                        Dim lo As String = "", hi As String = ""
                        GetLanguageString("MZ1_MemoryZon1", lo, hi)
                        frmZone1.lblCount.Text = lo & (a(1) - l).ToString & hi
                        GetLanguageString("MZ2_MemoryZon1", lo, hi)
                        frmZone2.lblCount.Text = lo & (a(2) - j).ToString & hi

                        If (a(1) > 0) Then
                            ' Headers for the first five columns come from the Language row at
                            ' LanguageBindingSource's current position.
                            frmZone1.Temp1DataGridView.Columns(0).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_DATE").ToString()
                            frmZone1.Temp1DataGridView.Columns(1).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_TIME").ToString()
                            frmZone1.Temp1DataGridView.Columns(2).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_SYS").ToString()
                            frmZone1.Temp1DataGridView.Columns(3).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_DIA").ToString()
                            frmZone1.Temp1DataGridView.Columns(4).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_PULSE").ToString()
                            frmZone1.Show()
                        End If
                        If (a(2) > 0) Then
                            frmZone2.Temp2DataGridView.Columns(0).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_DATE").ToString()
                            frmZone2.Temp2DataGridView.Columns(1).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_TIME").ToString()
                            frmZone2.Temp2DataGridView.Columns(2).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_SYS").ToString()
                            frmZone2.Temp2DataGridView.Columns(3).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_DIA").ToString()
                            frmZone2.Temp2DataGridView.Columns(4).HeaderText = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Grid_PULSE").ToString()
                            frmZone2.Show()
                        End If
                        ' When both sets are empty, only the NoData message appears and neither
                        ' zone form is shown.
                        If (a(1) = 0) And (a(2) = 0) Then
                            MsgBox(DisplayName("NoData"))
                        End If
                        ' FSuccess is set only here, so btnTransfer_Click treats any other exit as
                        ' a failure.
                        FSuccess = True
                    Else
                        ' Checksum error
                        TT.Text &= vbCr & "mretry" & iBcount.ToString & Chr(13)
                        ' While the device is still present, the last of the four attempts sends
                        ' 5A when FRetry is 2. Every other failed attempt sends 5B before looping.
                        If MyDeviceDetected = True Then
                            If FRetry = 2 And iBcount = iLimit Then
                                TT.Text &= vbCr & "send 5a retry end" & iBcount.ToString & Chr(13)
                                OutputReportData(0) = Val("&h5a")
                                WriteReport()
                                Sleep(17)
                            Else
                                TT.Text &= vbCr & "send 5b retry" & iBcount.ToString & Chr(13)
                                OutputReportData(0) = Val("&h5b")
                                WriteReport()
                                Sleep(17)
                            End If
                        End If
                        iBcount += 1
                    End If
                Loop
                ' Reached after the loop ends by success, by four failed attempts, or by FRestart.
                Exit Sub

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Moves to the next Language row; DoTransfer takes its column headers from the row at this
        ' position.
        LanguageBindingSource.MoveNext()
    End Sub

    Private Sub BPDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles BPDataGridView.CellFormatting
        ' A negative column index cannot be passed to Columns(), so such cells are left as they
        ' are.
        If e.ColumnIndex < 0 Then
            Exit Sub
        End If
        Dim oCol As DataGridViewColumn
        oCol = Me.BPDataGridView.Columns(e.ColumnIndex)
        ' Formatting goes by DataPropertyName rather than position, so reordering the columns does
        ' not change it.
        Select Case oCol.DataPropertyName
            Case "DATA", "DATE", "TIME"
                ' DATA shows the 1-based row number in place of its stored value.
                If oCol.DataPropertyName = "DATA" And e.RowIndex >= 0 Then e.Value = e.RowIndex + 1
                ' Only 8-character DATE and 4-character TIME values are reformatted; other lengths
                ' show as stored.
                If oCol.DataPropertyName = "DATE" And e.RowIndex >= 0 And e.Value.ToString.Length = 8 Then
                    e.Value = FormatDate(e.Value, "")
                End If
                If oCol.DataPropertyName = "TIME" And e.RowIndex >= 0 And e.Value.ToString.Length = 4 Then
                    e.Value = FormatTime(e.Value, "")
                End If
        End Select
    End Sub

    Private Sub rdoAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoAll.CheckedChanged
        ' Runs on both checking and unchecking; for graph modes 1 and 3 the matching start box is
        ' reset to 1.
        If FActivegraph = 1 Then
            txtfirst1.Text = 1
        ElseIf FActivegraph = 3 Then
            txtFirst.Text = 1
        End If
        If rdoAll.Checked = True Then
            ' FShowgraph is False while tbFrom and tbTo are cleared and True again before
            ' ShowGraph redraws with no range set.
            FShowgraph = False
            tbFrom.Text = ""
            tbTo.Text = ""
            FShowgraph = True
            ShowGraph()
        End If
    End Sub

    Private Sub rdoMorning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMorning.CheckedChanged
        ' As in rdoAll, the start box for graph modes 1 and 3 is reset on any change of this
        ' button.
        If FActivegraph = 1 Then
            txtfirst1.Text = 1
        ElseIf FActivegraph = 3 Then
            txtFirst.Text = 1
        End If
        If rdoMorning.Checked = True Then
            ' Checking rdoMorning also checks rdoNone2 before the redraw.
            rdoNone2.Checked = True
            ShowGraph()
        End If
    End Sub
End Class
