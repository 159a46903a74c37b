' Builds a Word document for the patient currently selected in PatientBindingSource, using
' late-bound COM automation, and saves it to a path the user picks. Word starts first, so each
' early exit (no current patient, dialog cancelled) must quit it before returning. The body is a
' 14-row table. Its left column takes label text from the Language row at
' LanguageBindingSource.Position. Its right side takes values from the Patient row or from form
' controls. frmProgress is shown and stepped along the way, and the outer Catch quits Word, closes
' the progress form and shows the error message.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub btnDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoc.Click

        Dim oDoc, oCell, rngCell, oWord As Object

        Try

            ' Start Word
            oWord = CreateObject("Word.Application")
            ' A Position below zero means the binding source has no current row, so there is
            ' nothing to export; without the Quit a Word process would stay running.
            If PatientBindingSource.Position < 0 Then
                oWord.Quit()
                Exit Sub

            End If

            ' The suggested name follows the pattern yyyyMMdd_HHmmss.docx, and the user may
            ' replace it in the dialog.
            SaveFileDialog1.FileName = Date.Now.ToString("yyyyMMdd") & "_" & Date.Now.ToString("HHmmss") & ".docx"


            If Not SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                oWord.Quit()
                Exit Sub
            End If

            ' The bar is reset before Show so a previous export's position does not carry over;
            ' Increment does not move the bar past Maximum.
            frmProgress.ProgressBar1.Value = 0
            frmProgress.ProgressBar1.Maximum = 12
            frmProgress.Show()
            frmProgress.Refresh()
            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            ' Add a document
            oWord.Documents.Add()

            oDoc = oWord.ActiveDocument
            oWord.ActiveDocument.PageSetup.Orientation = 1

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()
            ' Create a paragraph in the document
            oWord.Selection.TypeParagraph()

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            ' Adding a picture

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            rngCell = oDoc.Range(Start:=0, End:=0)

            ' The picture goes at position 0, the very start of the document, and is loaded from
            ' the application's startup folder; any failure here is swallowed so the export
            ' continues without the image.
            Try

                rngCell.InlineShapes.AddPicture(FileName:=Application.StartupPath & "\galdaviologo.jpg", LinkToFile:=False, SaveWithDocument:=True)

            Catch

            End Try

            ' Position 1 lies just after the inline picture, so both the date text and the table
            ' are placed after it.
            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()
            ' Add Date
            oDoc.Range(Start:=1, End:=1).InsertAfter(DisplayName("PrintDate") & FormatNow())

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Start of Table

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Add a table
            oCell = oDoc.Tables.Add(Range:=oDoc.Range(Start:=1, End:=1), NumRows:=14, NumColumns:=2)

            With oCell

                ' Row 1 is merged into one title cell; Select covers the whole table so the
                ' following Selection font settings apply to every cell.
                .Cell(1, 1).Merge(.Cell(1, 2))
                .Select()
            End With

            oWord.Selection.Font.Name = "MS Serif"
            oWord.Selection.Font.Bold = 1


            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            oCell.Cell(1, 1).Range.InsertAfter(DisplayName("P2_Cop1"))
            oCell.Cell(1, 1).Range.ParagraphFormat.Alignment = 1
            oCell.Cell(1, 1).Range.Font.Size = 24

            oCell.Cell(1, 1).Range.Font.ColorIndex = 6

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()
            ' Each row pairs a label from the Language row with a value from the Patient row;
            ' ToString turns a DBNull field into an empty string rather than failing.
            oCell.Cell(2, 1).Range.InsertAfter(PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("user_ID").ToString)
            oCell.Cell(2, 2).Range.InsertAfter(PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Patient_ID").ToString)
            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            oCell.Cell(3, 1).Range.InsertAfter(PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("FamilyName").ToString)
            oCell.Cell(3, 2).Range.InsertAfter(PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("First_name").ToString)
            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            oCell.Cell(4, 1).Range.InsertAfter(PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("GivenName").ToString)
            oCell.Cell(4, 2).Range.InsertAfter(PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Last_name").ToString)
            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            oCell.Cell(5, 1).Range.InsertAfter(PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("DateOfBirth").ToString)
            ' Splitting cell (5,2) in two gives row 5 three cells, which is why Cell(5, 3) is
            ' valid for the age while other rows still have two.
            oCell.Cell(5, 2).Split(NumRows:=1, NumColumns:=2)

            oCell.Cell(5, 2).Range.InsertAfter(FormatDate(txtBirth.Text, ""))
            oCell.Cell(5, 3).Range.InsertAfter(lblAge.Text & ": " & TextBox_Age.Text)
            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            oCell.Cell(6, 1).Range.InsertAfter(PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Address").ToString)
            oCell.Cell(6, 2).Range.InsertAfter(PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Addr").ToString)
            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            oCell.Cell(7, 1).Range.InsertAfter(PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("PhoneEmail").ToString)
            oCell.Cell(7, 2).Range.InsertAfter(PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Telephone").ToString)
            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            oCell.Cell(8, 1).Range.InsertAfter(PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("Email").ToString)
            oCell.Cell(8, 2).Range.InsertAfter(PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Email").ToString)

            oCell.Cell(9, 1).Range.InsertAfter(PatientDataSet2.Language.Rows(LanguageBindingSource.Position)("PersonalDate").ToString)
            ' Splitting (9,2) into three gives row 9 four cells: label, weight, height and sex.
            oCell.Cell(9, 2).Split(NumRows:=1, NumColumns:=3)

            oCell.Cell(9, 2).Range.InsertAfter(lblWeigh.Text & ": " & PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Weigh").ToString)
            oCell.Cell(9, 3).Range.InsertAfter(lblHeight.Text & ": " & PatientDataSet1.Patient.Rows(PatientBindingSource.Position)("Height").ToString)

            oCell.Cell(9, 4).Range.InsertAfter(lblSex.Text & ": " & ComboBox4.Text)

            ' Rows 10 to 13 are filled in column 2 first; afterward their column 1 cells are
            ' merged into one tall cell holding only the risk heading.
            oCell.Cell(10, 1).Range.InsertAfter(lblRisk.Text)
            oCell.Cell(10, 2).Range.InsertAfter(lblSmoker.Text & ":" & SmokerTextBox.Text)


            oCell.Cell(11, 2).Range.InsertAfter(lblDiabetic.Text & ":" & DiabeticTextBox.Text)
            oCell.Cell(12, 2).Range.InsertAfter(lblCholesterol.Text & ":" & CholesterolTextBox.Text)
            oCell.Cell(13, 2).Range.InsertAfter(lblFamily.Text & ":" & FamilyHistoryTextBox.Text)


            oCell.Cell(10, 1).Merge(oCell.Cell(13, 1))

            ' The last row becomes one wide cell. Once it is selected, the notes label, the remark
            ' text and three empty paragraphs are typed into that cell.
            oCell.Cell(14, 1).Merge(oCell.Cell(14, 2))
            oCell.Cell(14, 1).Select()
            oWord.Selection.TypeText(lblNotes.Text & ":")

            oWord.Selection.TypeParagraph()
            oWord.Selection.TypeText(RemarkTextBox.Text)
            oWord.Selection.TypeParagraph()
            oWord.Selection.TypeParagraph()
            oWord.Selection.TypeParagraph()

            oCell.Borders.InsideLineStyle = 1
            oCell.Borders.OutsideLineStyle = 1

            ' Make the first column thinner
            Try
                ' Column 1 of rows 2 to 10 is narrowed, along with the weight and height cells of
                ' row 9; if Word rejects any width, the error is ignored so the document is still
                ' saved.
                For i As Integer = 2 To 10

                    oCell.Cell(i, 1).PreferredWidth = 100
                Next

                oCell.Cell(9, 2).PreferredWidth = 100
                oCell.Cell(9, 3).PreferredWidth = 100

            Catch

            End Try

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()
            ' Saving must come before Quit, because Quit closes the unsaved document.
            oDoc.SaveAs(SaveFileDialog1.FileName)

            frmProgress.ProgressBar1.Increment(1)
            frmProgress.Refresh()

            oWord.Visible = False
            oWord.Quit()

            oDoc = Nothing
            oWord = Nothing
            frmProgress.Close()


        Catch ex As Exception
            ' Close the hidden Word instance without saving, then report the error.
            If oWord IsNot Nothing Then
                ' Quit is wrapped separately so that a Word instance that no longer responds
                ' cannot stop the cleanup and the error message below.
                Try
                    oWord.Quit(SaveChanges:=0)
                Catch
                End Try
                oDoc = Nothing
                oWord = Nothing
            End If
            ' The progress form is closed before the message box so it is not left open behind it.
            frmProgress.Close()
            MessageBox.Show(ex.Message)

        End Try

    End Sub

End Class
