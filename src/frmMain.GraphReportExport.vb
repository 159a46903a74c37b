' Exports the selected patient's graph report to a Word document by driving Word through
' late-bound COM automation. The Word document gets a landscape page, a logo, the print date, and
' a table of localized labels beside patient fields. The table's bottom row holds the active
' filter text and a snapshot of the graph panel, pasted in through the clipboard. Labels come from
' the language row at the language binding position, and values from the patient row at the
' patient binding position. A progress form advances as each stage finishes, and the Finally block
' quits Word on any path that leaves it running.
Imports System.Data.SqlClient
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.io


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Private Sub btnP2Doc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP2Doc.Click
        ' Kept as Object for late binding, and starts as Nothing so Finally can tell whether Word
        ' was ever started.
        Dim x As Object = Nothing
        Try
            ' With no patient selected the export stops here, before Word is launched.
            If Me.PatientBindingSource.Position < 0 Then Exit Sub

            ' Needs Word installed; if creation fails the outer Catch shows the error message.
            x = CreateObject("Word.Application")

            ' The default name follows yyyyMMdd_HHmmss.docx, on the 24-hour clock.
            SaveFileDialog1.FileName = Now.ToString("yyyyMMdd") & "_" & Now.ToString("HHmmss") & ".docx"
            ' Cancelling exits inside the Try, so Finally still quits the Word instance started
            ' above.
            If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub


            frmProgress.ProgressBar1.Value = 0
            ' Twelve matches the twelve Increment calls below, the last one coming right after the
            ' save.
            frmProgress.ProgressBar1.Maximum = 12
            frmProgress.Show()
            frmProgress.Refresh()

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            x.Documents.Add()  'Creates a new document

            Dim d = x.ActiveDocument

            ' Orientation 1 is Word's landscape setting, giving the wide graph room.
            x.ActiveDocument.PageSetup.Orientation = 1

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            Dim oRng
            ' A collapsed range at position 0, so the logo lands at the very top of the document.
            oRng = d.Range(Start:=0, End:=0)

            Try
                ' A missing or unreadable logo is swallowed, so the report is still produced
                ' without it.
                oRng.InlineShapes.AddPicture(FileName:=Application.StartupPath & "\galdaviologo.jpg", LinkToFile:=False, _
                SaveWithDocument:=True)
            Catch ex As Exception

            End Try

            ' Position 1 sits just after the one-character inline picture, so the date follows the
            ' logo.
            d.Range(Start:=1, End:=1).InsertAfter(DisplayName("PrintDate") & FormatNow())
            ' Row 1 holds the title, rows 2 to 4 pair a language label with a patient value, and
            ' row 5 takes the filter text and graph.
            Dim t = d.Tables.Add(Range:=d.Range(Start:=1, End:=1), NumRows:=5, NumColumns:=2)

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()
            'defining table range
            t.Cell(1, 1).Merge(t.Cell(1, 2))

            ' Merging row 5 lets the filter lines and the pasted graph span the full table width.
            t.Cell(5, 1).Merge(t.Cell(5, 2))

            ' Selecting the whole table makes the font settings below apply to every cell at once.
            t.Select()

            x.Selection.Font.Name = "MS Serif"
            x.Selection.Font.Bold = 1

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            t.Cell(1, 1).Range.InsertAfter(DisplayName("P2_Cop1"))
            ' Alignment 1 centres the title, while rows 2 to 4 use 3, justified.
            t.Cell(1, 1).Range.ParagraphFormat.Alignment = 1
            t.Cell(1, 1).Range.Font.Size = 24
            t.Cell(1, 1).Range.Font.Colorindex = 6

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            t.Cell(2, 1).Range.ParagraphFormat.Alignment = 3
            t.Cell(2, 2).Range.ParagraphFormat.Alignment = 3
            t.Cell(3, 1).Range.ParagraphFormat.Alignment = 3
            t.Cell(3, 2).Range.ParagraphFormat.Alignment = 3
            t.Cell(4, 1).Range.ParagraphFormat.Alignment = 3
            t.Cell(4, 2).Range.ParagraphFormat.Alignment = 3

            Try
                ' Width failures are ignored so a layout tweak never aborts the export.
                t.Cell(2, 1).PreferredWidth = 100
            Catch
            End Try
            ' Row 4 pairs the user_ID label with Patient_ID; rows 2 and 3 follow the same
            ' label-then-value pattern.
            t.Cell(4, 1).Range.InsertAfter(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("user_ID").ToString)
            t.Cell(4, 2).Range.InsertAfter(Me.PatientDataSet1.Patient.Rows(Me.PatientBindingSource.Position).Item("Patient_ID").ToString)

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()
            Try
                t.Cell(3, 1).PreferredWidth = 100
            Catch
            End Try

            t.Cell(2, 1).Range.InsertAfter(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("FamilyName").ToString)
            t.Cell(2, 2).Range.InsertAfter(Me.PatientDataSet1.Patient.Rows(Me.PatientBindingSource.Position).Item("First_name").ToString)

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()
            Try
                t.Cell(4, 1).PreferredWidth = 100
            Catch
            End Try

            t.Cell(3, 1).Range.InsertAfter(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("GivenName").ToString)
            t.Cell(3, 2).Range.InsertAfter(Me.PatientDataSet1.Patient.Rows(Me.PatientBindingSource.Position).Item("Last_name").ToString)

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            ' Moving the selection into merged row 5 makes every TypeText and the Paste below
            ' write there.
            t.Cell(5, 1).Select()


            ' Describes the date scope; if neither option is checked, nothing is typed.
            If rdoAll.Checked = True Then
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_View all readings").ToString)
                x.Selection.TypeParagraph()
            ElseIf rdoTime.Checked = True Then
                x.Selection.TypeText(DisplayName("Date_period") & "  " & Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_from").ToString & ":  ")
                x.Selection.TypeText("  " & txtFromShow.Text)
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_to").ToString & ":  ")
                x.Selection.TypeText("  " & txtToShow.Text)
                x.Selection.TypeParagraph()
            End If

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            ' Adds the time-of-day filter, at most one line.
            If rdoMorning.Checked = True Then
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_Only morning readings").ToString)
                x.Selection.TypeParagraph()
            ElseIf rdoEvening.Checked = True Then
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_Only evening readings").ToString)
                x.Selection.TypeParagraph()
            ElseIf rdoCompare.Checked = True Then
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_Compare").ToString)
                x.Selection.TypeParagraph()
            End If

            ' Adds the grouping period, at most one line.
            If rdoWeekly.Checked = True Then
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_Weekly").ToString)
                x.Selection.TypeParagraph()
            ElseIf rdoMonthly.Checked = True Then
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_Monthly").ToString)
                x.Selection.TypeParagraph()
            ElseIf rdoYearly.Checked = True Then
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_Yearly").ToString)
                x.Selection.TypeParagraph()
            End If

            Dim bmp As New Bitmap(Panel4.Width, Panel4.Height)
            Dim rect As New Rectangle(0, 0, Panel4.Width, Panel4.Height)
            ' The panel is drawn first, then DrawChildrenToBitmap draws its children onto the same
            ' bitmap starting at the origin.
            Panel4.DrawToBitmap(bmp, rect)
            DrawChildrenToBitmap(Panel4, bmp, Point.Empty)

            Dim PB As New PictureBox

            ' Stretching into a fixed 3628 by 1100 box rescales the capture without keeping its
            ' aspect: a 900 by 300 panel grows about 4.03 times wide and 3.67 times tall.
            PB.Width = 3628
            PB.Height = 1100
            PB.SizeMode = PictureBoxSizeMode.StretchImage
            PB.Image = bmp

            ' Redrawing the PictureBox yields the stretched bitmap; the first capture is released
            ' through PB.Image.Dispose.
            bmp = New Bitmap(PB.Width, PB.Height)
            rect = New Rectangle(0, 0, PB.Width, PB.Height)
            PB.DrawToBitmap(bmp, rect)
            PB.Image.Dispose()
            PB.Dispose()

            ' These range lines are typed before the pasted image, so they appear above the graph
            ' in row 5.
            If FActivegraph = 3 Then '' Date between 1 and 2
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_from").ToString & "  ")
                x.Selection.TypeText(txtFirst.Text & "  ")
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_to").ToString & "  ")
                x.Selection.TypeText(txtLast.Text)
                x.Selection.TypeParagraph()
            End If
            If FActivegraph = 1 And pnlNextData.Visible = True Then '' Date between 1 and 2
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_from").ToString & "  ")
                x.Selection.TypeText(txtfirst1.Text & "  ")
                x.Selection.TypeText(Me.PatientDataSet2.Language.Rows(Me.LanguageBindingSource.Position).Item("T1_to").ToString & "  ")
                x.Selection.TypeText(txtlast1.Text)
                x.Selection.TypeParagraph()
            End If

            ' Putting the bitmap on the clipboard replaces whatever the user had copied there, and
            ' it is cleared again after the paste.
            Clipboard.Clear()
            Clipboard.SetData(DataFormats.Bitmap, bmp)
            x.Selection.Paste()
            Panel4.AutoScroll = True

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()
            Clipboard.Clear()
            bmp.Dispose()
            ' Line style 1 draws single borders inside and around the table.
            t.Borders.InsideLineStyle = 1
            t.Borders.OutsideLineStyle = 1

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            ' Saves to the full path chosen in the dialog.
            d.SaveAs(SaveFileDialog1.FileName)

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            x.Visible = False
            ' Setting x to Nothing afterwards stops Finally from calling Quit a second time.
            x.Quit()
            d = Nothing
            x = Nothing
            frmProgress.Close()
        Catch ex As Exception
            ' On any failure the progress form closes and the message is shown, and Finally then
            ' quits Word without saving.
            frmProgress.Close()
            MessageBox.Show(ex.Message)
        Finally
            If x IsNot Nothing Then x.Quit(False)
        End Try

    End Sub


End Class
