''' <summary>
''' Exports the main form's blood-pressure readings for the current patient to a Word document,
''' driving Word through late-bound COM. Each time the form becomes visible, it fills two combo
''' boxes from the first column of the main form's reading grid. The radio buttons choose between
''' exporting every row that the main form's current filter shows, or an inclusive range picked from
''' those combos. The export button gathers the rows and asks for a save path. It then builds a
''' table of header rows, headings and one row per reading, types the filter description and
''' averages into a merged header row, and saves. Labels are read from a language table whose
''' current row is copied from the main form at load.
''' </summary>
Public Class frmTranDOC

    Private Sub frmTranDOC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LanguageTableAdapter.Fill(Me.PatientDataSet2.Language)
        ' Moves to the same language row as the main form, so every label lookup through
        ' LanguageBindingSource uses the language already chosen there.
        Me.LanguageBindingSource.Position = frmMain.LanguageBindingSource.Position

    End Sub
    ''' <summary>
    ''' Both radio buttons share this handler, so the range combos are enabled only while range mode
    ''' is checked.
    ''' </summary>
    Private Sub rbOne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOne.CheckedChanged, rbFrom.CheckedChanged
        cboFrom.Enabled = rbFrom.Checked
        cboTo.Enabled = rbFrom.Checked
    End Sub
   
    ''' <summary>
    ''' This builds a landscape Word document through late-bound COM calls. Rows 1 to 5 are header
    ''' rows, row 6 holds the column headings and each reading takes one row after that. Everything
    ''' runs inside a Try, so any exception ends the export with a message and Word is closed.
    ''' </summary>
    Private Sub btnTranDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTranDoc.Click
        ' Declared outside the Try so the Finally block can still reach Word and quit it after an
        ' early exit, a cancelled dialog or an exception.
        Dim wordApp As Object = Nothing
        Try
            wordApp = CreateObject("Word.Application")
            Dim tableAttach As Object
            Dim tableContent As Object
            Dim tPt() As DataRow = Nothing
            Dim MAP As Integer
            Dim IHB As Integer
            Dim ARR As Integer
            Dim AFib As Integer
            Dim PC As Integer
            Dim TACH As Integer
            Dim BRAD As Integer
            Dim HSD As Integer
            Dim MOVEMENT As Integer
            Dim i As Integer
            Dim CountRow As Integer
            Dim tMinDIA As Integer
            Dim tMinPULSE As Integer
            Dim tMinSYS As Integer

            tPt = Nothing
            frmProgress.ProgressBar1.Value = 0
            If rbOne.Checked Then
                ' Reuses the main form's binding filter as the select expression, so the export
                ' holds exactly the readings the grid currently shows, ordered by DATE and then
                ' TIME.
                tPt = frmMain.PatientDataSet1.BP.Select(frmMain.BPBindingSource.Filter, "DATE,TIME")
                ' The maximum is the reading count plus one, because the upper bound is the count
                ' minus one.
                frmProgress.ProgressBar1.Maximum = tPt.GetUpperBound(0) + 2
            End If
            If rbFrom.Checked Then
                ' Range mode needs both combo texts to be numbers, with To not below From; any
                ' other input falls to the localized message below and no document is built.
                If IsNumeric(cboTo.Text) AndAlso IsNumeric(cboFrom.Text) AndAlso CType(cboTo.Text, Integer) >= CType(cboFrom.Text, Integer) Then
                    Dim tHHID As String
                    Dim i2 As Integer
                    ' The combo numbers are 1-based while grid rows are 0-based, so the first ID
                    ' comes from row From-1 and the loop adds rows From through To-1. For example,
                    ' From=3 and To=5 collect rows 2, 3 and 4, which are the three chosen
                    ' readings.
                    tHHID = "'" & frmMain.BPDataGridView.Rows(cboFrom.Text - 1).Cells("ID").Value.ToString & "'"
                    For i2 = CType(cboFrom.Text, Integer) To cboTo.Text - 1
                        tHHID = tHHID & "," & "'" & frmMain.BPDataGridView.Rows(i2).Cells("ID").Value.ToString & "'"
                    Next
                    ' Builds an IN list of quoted IDs, so the rows come back sorted by DATE and
                    ' TIME, not in grid order.
                    tPt = frmMain.PatientDataSet1.BP.Select("ID in (" & tHHID & ")", "DATE,TIME")
                    frmProgress.ProgressBar1.Maximum = tPt.GetUpperBound(0) + 2
                Else
                    Dim t3, t4 As Integer
                    Dim t5, t6 As String

                    ' The language text holds the message and the caption, separated by "|". For a
                    ' text like "abc|def", t3=3 and t4=7, so t5 is "abc" and t6 is Substring(4,
                    ' 3), which is "def". A text without "|" gives t3=-1, and Substring(0, -1)
                    ' throws, which the outer Catch reports.
                    t3 = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.IndexOf("|")
                    t4 = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Length
                    t5 = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Substring(0, t3)
                    t6 = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Msg_P3Del_Btn_Del").ToString.Substring(t3 + 1, t4 - t3 - 1)
                    MessageBox.Show(t5, t6, MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    ' Word is already running at this point, so this exit depends on the Finally
                    ' block to quit it.
                    Exit Sub
                End If
            End If
            ' This only suggests a file name. "HH" is the 24-hour hour.
            frmMain.SaveFileDialog1.FileName = DateTime.Now.ToString("yyyyMMdd") & "_" & DateTime.Now.ToString("HHmmss") & ".docx"
            ' If the dialog is cancelled, nothing is built and the Finally block still quits the
            ' hidden Word instance.
            If (frmMain.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
                frmProgress.Show()
                frmProgress.Refresh()
                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()
                ' Orientation 1 makes the new document landscape. The typed paragraph gives the
                ' document content ahead of the table, for the logo and the print date to sit in.
                wordApp.Documents.Add()
                tableContent = wordApp.ActiveDocument
                wordApp.ActiveDocument.PageSetup.Orientation = 1
                wordApp.Selection.TypeParagraph()

                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()

                Dim rngWordDoc As Object = tableContent.Range(Start:=0, End:=0)
                Try
                    ' The logo is optional. A missing or unreadable image file is ignored, so the
                    ' export goes on without it.
                    rngWordDoc.InlineShapes.AddPicture(FileName:=Application.StartupPath & "\galdaviologo.jpg", LinkToFile:=False, SaveWithDocument:=True)
                Catch
                End Try

                tableContent.Range(Start:=1, End:=1).InsertAfter(frmMain.DisplayName("PrintDate") & frmMain.FormatNow())
                Dim SumSYS As Integer = 0
                Dim SumDIA As Integer = 0
                Dim SumPULSE As Integer = 0
                Dim MaxSYS As Integer = 0
                Dim MaxDIA As Integer = 0
                Dim MaxPULSE As Integer = 0
                ' Minimums start from the first reading, so they are only seeded when at least one
                ' reading exists. Maximums start at 0 and rely on the readings not being negative.
                If tPt.GetUpperBound(0) >= 0 Then
                    tMinSYS = CType(tPt(0)(5), Integer)
                    tMinDIA = CType(tPt(0)(6), Integer)
                    tMinPULSE = CType(tPt(0)(7), Integer)
                End If

                ' Row 6 holds the column headings, and columns 1 to 6 are number, date, time, SYS,
                ' DIA and PULSE. The nine flag columns are numbered after them, so MAP=7, IHB=8
                ' and so on up to MOVEMENT=15, which leaves CountRow at 15 as the column count.
                CountRow = 6
                CountRow = CountRow + 1
                MAP = CountRow
                CountRow = CountRow + 1
                IHB = CountRow
                CountRow = CountRow + 1
                ARR = CountRow
                CountRow = CountRow + 1
                AFib = CountRow
                CountRow = CountRow + 1
                PC = CountRow
                CountRow = CountRow + 1
                TACH = CountRow
                CountRow = CountRow + 1
                BRAD = CountRow
                CountRow = CountRow + 1
                HSD = CountRow
                CountRow = CountRow + 1
                MOVEMENT = CountRow
                ' There is one row per reading plus six header rows. For example, 10 readings give
                ' an upper bound of 9, so 9+2+5 = 16 rows.
                tableAttach = tableContent.Tables.Add(Range:=tableContent.Range(Start:=1, End:=1), NumRows:=tPt.GetUpperBound(0) + 2 + 5, NumColumns:=CountRow)
                tableAttach.Borders.InsideLineStyle = 1
                tableAttach.Borders.OutsideLineStyle = 1
                ' Rows 1 and 5 become single full-width cells. Rows 2 to 4 first merge cells 1 and
                ' 2, which leaves one cell fewer, so the rest of the row then runs from cell 2 to
                ' CountRow-1. For 15 columns, row 2 becomes 14 cells and then 2 cells: a label
                ' cell and a value cell.
                tableAttach.Cell(1, 1).Merge(tableAttach.Cell(1, CountRow))
                tableAttach.Cell(2, 1).Merge(tableAttach.Cell(2, 2))
                tableAttach.Cell(3, 1).Merge(tableAttach.Cell(3, 2))
                tableAttach.Cell(4, 1).Merge(tableAttach.Cell(4, 2))
                tableAttach.Cell(2, 2).Merge(tableAttach.Cell(2, CountRow - 1))
                tableAttach.Cell(3, 2).Merge(tableAttach.Cell(3, CountRow - 1))
                tableAttach.Cell(4, 2).Merge(tableAttach.Cell(4, CountRow - 1))
                tableAttach.Cell(5, 1).Merge(tableAttach.Cell(5, CountRow))

                ' Selecting the whole table applies Arial bold to every cell before any text goes
                ' in.
                tableAttach.Select()

                wordApp.Selection.Font.Name = "Arial"
                wordApp.Selection.Font.Bold = 1
                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()

                ' Row 1 is the centered title. Rows 2 to 4 pair a language label with a patient
                ' field taken from the main form's current patient row.
                tableAttach.Cell(1, 1).Range.InsertAfter(frmMain.DisplayName("P2_Cop1"))
                tableAttach.Cell(1, 1).Range.ParagraphFormat.Alignment = 1
                tableAttach.Cell(1, 1).Range.Font.Size = 24
                tableAttach.Cell(1, 1).Range.Font.Colorindex = 6

                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()

                tableAttach.Cell(2, 1).Range.ParagraphFormat.Alignment = 3
                tableAttach.Cell(2, 2).Range.ParagraphFormat.Alignment = 3
                tableAttach.Cell(3, 1).Range.ParagraphFormat.Alignment = 3
                tableAttach.Cell(3, 2).Range.ParagraphFormat.Alignment = 3
                tableAttach.Cell(4, 1).Range.ParagraphFormat.Alignment = 3
                tableAttach.Cell(4, 2).Range.ParagraphFormat.Alignment = 3
                tableAttach.Cell(5, 1).Range.ParagraphFormat.Alignment = 3


                tableAttach.Cell(2, 1).Range.Font.Size = 10
                tableAttach.Cell(2, 2).Range.Font.Size = 10
                tableAttach.Cell(3, 1).Range.Font.Size = 10
                tableAttach.Cell(3, 2).Range.Font.Size = 10
                tableAttach.Cell(4, 1).Range.Font.Size = 10
                tableAttach.Cell(4, 2).Range.Font.Size = 10
                tableAttach.Cell(5, 1).Range.Font.Size = 10
                tableAttach.Cell(4, 1).Range.InsertAfter(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("user_ID").ToString)
                tableAttach.Cell(4, 2).Range.InsertAfter(frmMain.PatientDataSet1.Patient.Rows(frmMain.PatientBindingSource.Position)("Patient_ID").ToString)

                ' Width settings are best-effort. Any failure here is ignored, so the export
                ' continues.
                Try
                    tableAttach.Cell(2, 1).PreferredWidth = 100
                Catch
                End Try

                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()

                tableAttach.Cell(2, 1).Range.InsertAfter(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("FamilyName").ToString)
                tableAttach.Cell(2, 2).Range.InsertAfter(frmMain.PatientDataSet1.Patient.Rows(frmMain.PatientBindingSource.Position)("First_name").ToString)
                Try

                    tableAttach.Cell(3, 1).PreferredWidth = 100
                Catch
                End Try

                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()

                tableAttach.Cell(3, 1).Range.InsertAfter(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("GivenName").ToString)
                tableAttach.Cell(3, 2).Range.InsertAfter(frmMain.PatientDataSet1.Patient.Rows(frmMain.PatientBindingSource.Position)("Last_name").ToString)
                Try

                    tableAttach.Cell(4, 1).PreferredWidth = 100
                Catch
                End Try

                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()
                Try

                    ' Row 6 gets the localized headings for the first six columns and fixed
                    ' English abbreviations for the flag columns.
                    tableAttach.Cell(6, 1).PreferredWidth = 65
                    tableAttach.Cell(6, 2).PreferredWidth = 65
                Catch
                End Try
                tableAttach.Cell(6, 1).Range.Font.Size = 9
                tableAttach.Cell(6, 2).Range.Font.Size = 9
                tableAttach.Cell(6, 3).Range.Font.Size = 9
                tableAttach.Cell(6, 4).Range.Font.Size = 9
                tableAttach.Cell(6, 5).Range.Font.Size = 9
                tableAttach.Cell(6, 6).Range.Font.Size = 9
                tableAttach.Cell(6, 1).Range.InsertAfter(frmMain.PatientDataSet2.Language.Rows(frmMain.LanguageBindingSource.Position)("Grid_DATA").ToString)
                tableAttach.Cell(6, 2).Range.InsertAfter(frmMain.PatientDataSet2.Language.Rows(frmMain.LanguageBindingSource.Position)("Grid_DATE").ToString)
                tableAttach.Cell(6, 3).Range.InsertAfter(frmMain.PatientDataSet2.Language.Rows(frmMain.LanguageBindingSource.Position)("Grid_TIME").ToString)
                tableAttach.Cell(6, 4).Range.InsertAfter(frmMain.PatientDataSet2.Language.Rows(frmMain.LanguageBindingSource.Position)("Grid_SYS").ToString)
                tableAttach.Cell(6, 5).Range.InsertAfter(frmMain.PatientDataSet2.Language.Rows(frmMain.LanguageBindingSource.Position)("Grid_DIA").ToString)
                tableAttach.Cell(6, 6).Range.InsertAfter(frmMain.PatientDataSet2.Language.Rows(frmMain.LanguageBindingSource.Position)("Grid_PULSE").ToString)

                tableAttach.Cell(6, MAP).Range.Font.Size = 9
                tableAttach.Cell(6, MAP).Range.InsertAfter("MAP")
                tableAttach.Cell(6, IHB).Range.Font.Size = 9
                tableAttach.Cell(6, IHB).Range.InsertAfter("IHB")
                tableAttach.Cell(6, ARR).Range.Font.Size = 9
                tableAttach.Cell(6, ARR).Range.InsertAfter("ARR")
                tableAttach.Cell(6, AFib).Range.Font.Size = 9
                tableAttach.Cell(6, AFib).Range.InsertAfter("AFib")
                tableAttach.Cell(6, PC).Range.Font.Size = 9
                tableAttach.Cell(6, PC).Range.InsertAfter("PC")
                tableAttach.Cell(6, TACH).Range.Font.Size = 9
                tableAttach.Cell(6, TACH).Range.InsertAfter("TACH")
                tableAttach.Cell(6, BRAD).Range.Font.Size = 9
                tableAttach.Cell(6, BRAD).Range.InsertAfter("BRAD")
                tableAttach.Cell(6, HSD).Range.Font.Size = 9
                tableAttach.Cell(6, HSD).Range.InsertAfter("HSD")
                tableAttach.Cell(6, MOVEMENT).Range.Font.Size = 9
                tableAttach.Cell(6, MOVEMENT).Range.InsertAfter("MOVEMENT")

                ' For each reading, the loop accumulates the SYS, DIA and PULSE sums, maximums and
                ' minimums, advances the progress bar, and fills table row i+7. The first reading
                ' lands in row 7, just below the headings.
                For i = 0 To tPt.GetUpperBound(0)
                    ' SYS, DIA and PULSE are read from DataRow positions 5, 6 and 7. A value that
                    ' cannot convert to Integer throws and ends the whole export through the outer
                    ' Catch.
                    SumSYS = SumSYS + CType(tPt(i)(5), Integer)
                    If CType(tPt(i)(5), Integer) > MaxSYS Then
                        MaxSYS = CType(tPt(i)(5), Integer)
                    End If
                    If CType(tPt(i)(5), Integer) < tMinSYS Then
                        tMinSYS = CType(tPt(i)(5), Integer)
                    End If
                    SumDIA = SumDIA + CType(tPt(i)(6), Integer)
                    If CType(tPt(i)(6), Integer) > MaxDIA Then
                        MaxDIA = CType(tPt(i)(6), Integer)
                    End If
                    If CType(tPt(i)(6), Integer) < tMinDIA Then
                        tMinDIA = CType(tPt(i)(6), Integer)
                    End If
                    SumPULSE = SumPULSE + CType(tPt(i)(7), Integer)
                    If CType(tPt(i)(7), Integer) > MaxPULSE Then
                        MaxPULSE = CType(tPt(i)(7), Integer)
                    End If
                    If CType(tPt(i)(7), Integer) < tMinPULSE Then
                        tMinPULSE = CType(tPt(i)(7), Integer)
                    End If

                    frmProgress.ProgressBar1.Increment(1)
                    frmProgress.Refresh()
                    ' Font sizes and widths for the data cells are best-effort. Failures are
                    ' swallowed so that the cell text below is still written.
                    Try
                        tableAttach.Cell(i + 2 + 5, 1).Range.Font.Size = 9
                        tableAttach.Cell(i + 2 + 5, 2).Range.Font.Size = 9
                        tableAttach.Cell(i + 2 + 5, 3).Range.Font.Size = 9
                        tableAttach.Cell(i + 2 + 5, 4).Range.Font.Size = 9
                        tableAttach.Cell(i + 2 + 5, 5).Range.Font.Size = 9
                        tableAttach.Cell(i + 2 + 5, 6).Range.Font.Size = 9

                        tableAttach.Cell(i + 2 + 5, 1).PreferredWidth = 65
                        tableAttach.Cell(i + 2 + 5, 2).PreferredWidth = 65
                        tableAttach.Cell(i + 2 + 5, 3).PreferredWidth = 50
                        tableAttach.Cell(i + 2 + 5, 4).PreferredWidth = 30
                        tableAttach.Cell(i + 2 + 5, 5).PreferredWidth = 30
                        tableAttach.Cell(i + 2 + 5, 6).PreferredWidth = 50
                    Catch
                    End Try

                    ' Column 1 shows a running 1-based number, not the reading's ID.
                    tableAttach.Cell(i + 2 + 5, 1).Range.InsertAfter((i + 1).ToString)
                    ' Date and time come from DataRow positions 3 and 4 and are formatted through
                    ' the main form's helpers, with an empty second argument.
                    tableAttach.Cell(i + 2 + 5, 2).Range.InsertAfter(frmMain.FormatDate(tPt(i)(3).ToString, ""))
                    tableAttach.Cell(i + 2 + 5, 3).Range.InsertAfter(frmMain.FormatTime(tPt(i)(4).ToString, ""))
                    tableAttach.Cell(i + 2 + 5, 4).Range.InsertAfter(tPt(i)(5).ToString)
                    tableAttach.Cell(i + 2 + 5, 5).Range.InsertAfter(tPt(i)(6).ToString)
                    tableAttach.Cell(i + 2 + 5, 6).Range.InsertAfter(tPt(i)(7).ToString)

                    ' The flag columns read fixed DataRow positions. Reordering the BP table's
                    ' columns would shift the values shown under each heading.
                    tableAttach.Cell(i + 2 + 5, MAP).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, MAP).Range.InsertAfter(tPt(i)(12).ToString)
                    tableAttach.Cell(i + 2 + 5, IHB).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, IHB).Range.InsertAfter(tPt(i)(11).ToString)
                    tableAttach.Cell(i + 2 + 5, ARR).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, ARR).Range.InsertAfter(tPt(i)(11).ToString)
                    tableAttach.Cell(i + 2 + 5, AFib).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, AFib).Range.InsertAfter(tPt(i)(13).ToString)
                    tableAttach.Cell(i + 2 + 5, PC).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, PC).Range.InsertAfter(tPt(i)(8).ToString)
                    tableAttach.Cell(i + 2 + 5, TACH).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, TACH).Range.InsertAfter(tPt(i)(9).ToString)
                    tableAttach.Cell(i + 2 + 5, BRAD).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, BRAD).Range.InsertAfter(tPt(i)(10).ToString)
                    tableAttach.Cell(i + 2 + 5, HSD).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, HSD).Range.InsertAfter(tPt(i)(14).ToString)
                    tableAttach.Cell(i + 2 + 5, MOVEMENT).Range.Font.Size = 9
                    tableAttach.Cell(i + 2 + 5, MOVEMENT).Range.InsertAfter(tPt(i)(19).ToString)
                Next
                ' Auto-fit and style alignment are best-effort. A failure leaves the table as it
                ' is and does not stop the save.
                Try
                    tableAttach.AllowAutoFit = True
                Catch
                End Try
                Try
                    tableAttach.Style.ParagraphFormat.Alignment = 1
                Catch
                End Try

                ' Each sum becomes a rounded mean over the reading count, with halves rounded up.
                ' For example, SYS values of 120 and 121 give 241/2 = 120.5, which becomes 121.
                ' The results are stored back in the Sum variables for printing.
                SumSYS = Math.Round(SumSYS / (tPt.GetUpperBound(0) + 1), MidpointRounding.AwayFromZero)
                SumDIA = Math.Round(SumDIA / (tPt.GetUpperBound(0) + 1), MidpointRounding.AwayFromZero)
                SumPULSE = Math.Round(SumPULSE / (tPt.GetUpperBound(0) + 1), MidpointRounding.AwayFromZero)
                ' Selecting the merged row 5 makes the TypeText calls below write into that row.
                tableAttach.Cell(5, 1).Select()
                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()

                ' Describes the main form's date filter: either all readings, or the from and to
                ' dates. If neither option is checked, no line is written.
                If frmMain.rdoAll2.Checked Then
                    wordApp.Selection.TypeText(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("T1_View all readings").ToString)
                    wordApp.Selection.TypeParagraph()
                ElseIf frmMain.rdoTime2.Checked Then
                    wordApp.Selection.TypeText(frmMain.DisplayName("Date_period") & "  " & Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("T1_from").ToString & ":  ")
                    wordApp.Selection.TypeText("  " & frmMain.txtFrom2Show.Text & "   ")
                    wordApp.Selection.TypeText(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("T1_to").ToString & ":  ")
                    wordApp.Selection.TypeText("  " & frmMain.txtTo2Show.Text)
                    wordApp.Selection.TypeParagraph()
                End If
                frmProgress.ProgressBar1.Increment(1)
                frmProgress.Refresh()
                ' Describes the main form's time-of-day filter: morning, evening, or a from and to
                ' time built from hour and minute combos. If none is checked, nothing is added.
                If frmMain.rdoMorning2.Checked Then
                    wordApp.Selection.TypeText(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("T1_Only morning readings").ToString)
                    wordApp.Selection.TypeParagraph()
                ElseIf frmMain.rdoEvening2.Checked Then
                    wordApp.Selection.TypeText(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("T1_Only evening readings").ToString)
                    wordApp.Selection.TypeParagraph()
                ElseIf frmMain.rdoTime3.Checked Then
                    wordApp.Selection.TypeText(frmMain.DisplayName("T1_time period") & "  " & Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("T1_from").ToString & ":  ")
                    wordApp.Selection.TypeText("  " & frmMain.ComboBox9.Text)
                    wordApp.Selection.TypeText(":" & frmMain.ComboBox10.Text & "   ")

                    wordApp.Selection.TypeText(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("T1_to").ToString & ":  ")
                    wordApp.Selection.TypeText("  " & frmMain.ComboBox11.Text)
                    wordApp.Selection.TypeText(":" & frmMain.ComboBox12.Text)
                    wordApp.Selection.TypeParagraph()
                End If
                ' The averages go on the last line of row 5, with no paragraph after them.
                wordApp.Selection.TypeText(frmMain.DisplayName("AVGofTrans"))
                wordApp.Selection.TypeText("  " & frmMain.DisplayName("GRID_SYS") & "=" & SumSYS.ToString)
                wordApp.Selection.TypeText("  " & frmMain.DisplayName("GRID_DIA") & "=" & SumDIA.ToString)
                wordApp.Selection.TypeText("  " & frmMain.DisplayName("GRID_PULSE") & "=" & SumPULSE.ToString)
                ' The document is saved to the path chosen in the dialog before Word is closed.
                tableContent.SaveAs(frmMain.SaveFileDialog1.FileName)
                frmProgress.Close()
                wordApp.Visible = False
                wordApp.Quit()
                tableContent = Nothing
                ' Clearing wordApp makes the Finally block skip its second Quit after a successful
                ' export.
                wordApp = Nothing
                Me.Close()
            End If
        Catch ex As Exception
            ' Any failure in the export closes the progress form and shows the exception's message
            ' under this form's title. Word is then quit, unsaved, in the Finally block.
            frmProgress.Close()
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs on every path that still holds Word, including the validation exit and a
            ' cancelled dialog. It quits without saving, and errors from an instance that is
            ' already gone are ignored.
            If wordApp IsNot Nothing Then
                Try
                    wordApp.Quit(False)
                Catch
                End Try
            End If
        End Try
    End Sub



    Private Sub frmTranDOC_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Dim tBP() As DataRow = frmMain.PatientDataSet1.BP.Select(frmMain.SBPWhere, "DATA")
            Dim i As Integer
            cboFrom.Items.Clear()
            cboTo.Items.Clear()
            ' Both combos list the grid's first-column values in grid order, so item n matches
            ' grid row n-1. The export button later reads the chosen texts as those 1-based
            ' positions.
            For i = 0 To frmMain.BPDataGridView.Rows.Count - 1
                cboFrom.Items.Add(frmMain.BPDataGridView.Rows(i).Cells(0).FormattedValue)
                cboTo.Items.Add(frmMain.BPDataGridView.Rows(i).Cells(0).FormattedValue)
            Next
            ' Export is allowed only when the grid has rows, and both combos then start on the
            ' first item, so the default range is a single reading.
            If frmMain.BPDataGridView.Rows.Count > 0 Then
                btnTranDoc.Enabled = True
                If cboFrom.Items.Count > 0 Then
                    cboFrom.SelectedIndex = 0
                End If
                If cboTo.Items.Count > 0 Then
                    cboTo.SelectedIndex = 0
                End If
            Else
                btnTranDoc.Enabled = False
            End If
        End If
    End Sub
End Class
