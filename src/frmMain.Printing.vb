' Draws one printed page for whichever tab of TabControl1 is selected. Every page gets a shared
' header band with the logo and the current time, and each tab except 0 adds a patient identity
' block. Each tab then adds its own content: a patient ID list (tab 5), a profile sheet (6), a
' stretched snapshot of a panel (0), a chart with its filter settings (1), or a readings table
' (2). Tabs 5 and 2 print across several pages using the form-level FPrintpage counter, which is
' advanced when more pages follow and set back to zero on the last page. DrawChildrenToBitmap adds
' child controls to panel snapshots. PageImagePrintController has OnStartPage hand PrintPage a
' bitmap to draw on, and OnEndPage copies that bitmap to the printer.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.DateAndTime
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per page. Another call follows only if e.HasMorePages is left True, and only tabs
    ''' 5 and 2 set it, so every other tab prints a single page. FPrintpage keeps its value between
    ''' these calls and is the zero-based index of the page being drawn.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim pic As Image
        Dim InputString As String = "test"
        Dim myFont, myFont_date, myfont_grid, myFont_GridData As Font
        Dim LeftMargin, TopMargin As Integer
        Dim PrintLineNum As Integer = 0

        ' Font sizes are in points. myfont_grid is used only for the flag columns of the tab 2
        ' table, and myFont_GridData only for titles.
        myFont = New Font("times new roman", 8)
        myFont_date = New Font("times new roman", 7)
        myfont_grid = New Font("新細明體", 8)
        myFont_GridData = New Font("arial", 16)


        ' PaperSize and Margins are in hundredths of an inch, so every coordinate below is in
        ' those units.
        Dim pageSettings As System.Drawing.Printing.PageSettings = PrintDocument1.DefaultPageSettings

        ' Height uses the top and bottom margins, which this method does not change. For example,
        ' a paper height of 1100 with 100-unit top and bottom margins gives 900.
        Dim Height As Integer = pageSettings.PaperSize.Height - pageSettings.Margins.Top - pageSettings.Margins.Bottom

        pageSettings.Margins.Left = 75
        pageSettings.Margins.Right = 75
        ' Width is computed after the side margins are set to 75. A paper width of 850 gives 850 -
        ' 75 - 75 = 700.
        Dim Width As Integer = pageSettings.PaperSize.Width - pageSettings.Margins.Left - pageSettings.Margins.Right
        LeftMargin = pageSettings.Margins.Left
        TopMargin = pageSettings.Margins.Top
        pageSettings = Nothing

        ' PaperSize is reported in portrait, so for landscape the two sizes are swapped to
        ' describe the turned page. A 700 x 900 area becomes 900 wide and 700 high.
        If PrintDocument1.DefaultPageSettings.Landscape = True Then
            Dim temp As Integer = Height
            Height = Width
            Width = temp
        End If
        ' This one brush is reused throughout, with its Color changed along the way. Each later
        ' fill uses whichever color was set last. After the identity block below, that color is
        ' white.
        Dim FillBrush As New SolidBrush(Color.FromArgb(213, 214, 215))

        ' Header band, 60 units high across the full printable width. Content further down is
        ' placed relative to it.
        e.Graphics.FillRectangle(FillBrush, LeftMargin, TopMargin, Width, 60)
        ' The logo is loaded from a jpg folder under the application's start-up path.
        ' Image.FromFile throws if the file is missing, which aborts the page.
        pic = System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "jpg", "Galdavio-Logo_small1_blue_170.jpg"))
        e.Graphics.DrawImage(pic, LeftMargin + 10, TopMargin)

        ' The time text starts 80 units in from the right edge, 30 units below the top.
        e.Graphics.DrawString(FormatNow, myFont, Brushes.Black, LeftMargin + Width - 80, TopMargin + 30)

        ' Identity block for every tab except 0. A gray panel runs from 60 to 230 below TopMargin.
        ' A white box on the left holds three localized labels, and three white 25-unit rows on
        ' the right hold the values. The rows start 30 units apart, at 75, 105 and 135. Tabs 1 and
        ' 2 later write their filter text at 165 and 200, inside the lower part of this gray
        ' panel.
        If Me.TabControl1.SelectedIndex <> 0 Then
            'print user name and ID 
            FillBrush.Color = Color.FromArgb(255, 220, 220, 220)
            e.Graphics.FillRectangle(FillBrush, LeftMargin, TopMargin + 60, Width, 170)
            FillBrush.Color = Color.FromArgb(255, 255, 255, 255)
            e.Graphics.FillRectangle(FillBrush, LeftMargin + 10, TopMargin + 70, 150, 85)

            e.Graphics.DrawString(DisplayName("FamilyName"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 75)
            e.Graphics.DrawString(DisplayName("GivenName"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 105)
            e.Graphics.DrawString(DisplayName("user_ID"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 135)

            e.Graphics.FillRectangle(FillBrush, LeftMargin + 165, TopMargin + 70, Width - 175, 25)
            e.Graphics.FillRectangle(FillBrush, LeftMargin + 165, TopMargin + 100, Width - 175, 25)
            e.Graphics.FillRectangle(FillBrush, LeftMargin + 165, TopMargin + 130, Width - 175, 25)

            e.Graphics.DrawString(First_nameTextBox.Text, myFont, Brushes.Black, LeftMargin + 168, TopMargin + 75)
            e.Graphics.DrawString(Last_nameTextBox.Text, myFont, Brushes.Black, LeftMargin + 168, TopMargin + 105)
            e.Graphics.DrawString(Patient_IDTextBox.Text, myFont, Brushes.Black, LeftMargin + 168, TopMargin + 135)
        End If
        ' Tab 5 lists one Patient_ID per line. formHeight is the number of lines that fit on a
        ' page, after three line heights are kept for the title. For example, with Height 900 and
        ' a font line height of 12, CInt(75) - 3 gives 72 lines.
        If Me.TabControl1.SelectedIndex = 5 Then
            '刪除patient


            Dim formHeight As Integer = CInt(Height / myFont.Height) - 3
            Dim rectFoo As New System.Drawing.RectangleF(LeftMargin, TopMargin, Width, Height)
            Dim myFormat As System.Drawing.StringFormat = _
                      New System.Drawing.StringFormat(System.Drawing.StringFormatFlags.LineLimit)
            Dim middle As Integer = CInt(Width / 2)

            ' The title sits between two rules that are two line heights apart. The text starts 8
            ' units left of the page centre and is not measured for centring.
            e.Graphics.DrawLine(Pens.Black, LeftMargin, TopMargin, Width + LeftMargin, TopMargin)
            e.Graphics.DrawString(DisplayName("P2_Cop1"), myFont_GridData, Brushes.Blue, LeftMargin + middle - 8, TopMargin + myFont.Height - 12, myFormat)
            e.Graphics.DrawLine(Pens.Black, LeftMargin, TopMargin + myFont.Height * 2, Width + LeftMargin, TopMargin + myFont.Height * 2)
            PrintLineNum = 0
            ' The row index continues across pages as FPrintpage * formHeight + PrintLineNum. With
            ' 72 lines per page, page index 1 prints rows 72 to 143. Each line is drawn three line
            ' heights down, below the title.
            Do While PrintLineNum < formHeight And FPrintpage * formHeight + PrintLineNum < PatientDataSet1.Patient.Count
                e.Graphics.DrawString(PatientDataSet1.Patient.Rows(PrintLineNum + FPrintpage * formHeight).Item("Patient_ID").ToString, myFont, Brushes.Black, LeftMargin, TopMargin + myFont.Height * (PrintLineNum + 3), myFormat)
                PrintLineNum += 1
            Loop

            ' If rows remain, another page is requested and the page index advances. With 100
            ' rows, page 0 prints 72 rows, and since 72 < 100 a second page follows. That page
            ' prints 28 rows, 100 < 100 is false, and so FPrintpage (and e_count) are reset. An
            ' empty table prints only the title.
            If FPrintpage * formHeight + PrintLineNum < PatientDataSet1.Patient.Count Then
                e.HasMorePages = True
                FPrintpage = FPrintpage + 1
            Else
                e.HasMorePages = False
                e_count = 0
                FPrintpage = 0
            End If
        End If
        ' Tab 6 prints the profile of the current patient. It prints nothing further when the
        ' binding source has no current row.
        If Me.TabControl1.SelectedIndex = 6 Then
            '書打profile
            If Me.PatientBindingSource.Position < 0 Then Exit Sub
            Dim formHeight As Integer = CInt(Height / myFont.Height) - 3
            Dim rectFoo As New System.Drawing.RectangleF(LeftMargin, TopMargin, Width, Height)
            Dim myFormat As System.Drawing.StringFormat = _
                      New System.Drawing.StringFormat(System.Drawing.StringFormatFlags.LineLimit)
            Dim middle As Integer = CInt(Width / 2)
            PrintLineNum = 0

            ' FillBrush is white at this point, because it was last set to white in the identity
            ' block. This fill therefore paints over the top 40 units of the header band and the
            ' logo before the title is drawn.
            e.Graphics.FillRectangle(FillBrush, LeftMargin, TopMargin, Width, 40)
            e.Graphics.DrawString("Blood Pressure Analyser", myFont_GridData, Brushes.Black, LeftMargin, TopMargin + myFont.Height - 12, myFormat)
            ' The date's x position is Width - 20 with no LeftMargin added.
            e.Graphics.DrawString(Now.ToShortDateString, myFont_GridData, Brushes.Black, Width - 20, TopMargin + myFont.Height - 12, myFormat)

            '背景 
            FillBrush.Color = Color.FromArgb(255, 211, 211, 211)
            ' These two gray columns start 40 units down and are 19 line heights tall, so they
            ' cover the identity block drawn earlier. Labels go in the left column and values 200
            ' units to the right.
            e.Graphics.FillRectangle(FillBrush, LeftMargin, TopMargin + 40, 190, myFont.Height * 19)
            e.Graphics.FillRectangle(FillBrush, LeftMargin + 200, TopMargin + 40, Width - 200, myFont.Height * 19)


            e.Graphics.DrawString(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("user_ID").ToString, myFont, Brushes.Black, LeftMargin, TopMargin + myFont.Height * (PrintLineNum + 3), myFormat)
            e.Graphics.DrawString(Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("patient_ID").ToString, myFont, Brushes.Black, LeftMargin + 200, TopMargin + myFont.Height * (PrintLineNum + 3), myFormat)


            e.Graphics.DrawString(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("FamilyName").ToString, myFont, Brushes.Black, LeftMargin, TopMargin + myFont.Height * 5, myFormat)
            e.Graphics.DrawString(Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("First_name").ToString, myFont, Brushes.Black, LeftMargin + 200, TopMargin + myFont.Height * 5, myFormat)

            e.Graphics.DrawString(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("GivenName").ToString, myFont, Brushes.Black, LeftMargin, TopMargin + myFont.Height * 7, myFormat)
            e.Graphics.DrawString(Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("Last_name").ToString, myFont, Brushes.Black, LeftMargin + 200, TopMargin + myFont.Height * 7, myFormat)

            e.Graphics.DrawString(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("DateOfBirth").ToString, myFont, Brushes.Black, LeftMargin, TopMargin + myFont.Height * 9, myFormat)
            e.Graphics.DrawString(Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("Day of birth").ToString, myFont, Brushes.Black, LeftMargin + 200, TopMargin + myFont.Height * 9, myFormat)

            e.Graphics.DrawString(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Address").ToString, myFont, Brushes.Black, LeftMargin, TopMargin + myFont.Height * 11, myFormat)
            e.Graphics.DrawString(Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("Addr").ToString, myFont, Brushes.Black, LeftMargin + 200, TopMargin + myFont.Height * 11, myFormat)

            e.Graphics.DrawString(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("PhoneEmail").ToString, myFont, Brushes.Black, LeftMargin, TopMargin + myFont.Height * 13, myFormat)
            e.Graphics.DrawString(Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("Telephone").ToString, myFont, Brushes.Black, LeftMargin + 200, TopMargin + myFont.Height * 13, myFormat)

            e.Graphics.DrawString(Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("Remoark").ToString, myFont, Brushes.Black, LeftMargin, TopMargin + myFont.Height * 15, myFormat)
            e.Graphics.DrawString(Me.PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("Remark").ToString, myFont, Brushes.Black, LeftMargin + 200, TopMargin + myFont.Height * 15, myFormat)

            ' PictureBox4's image is drawn at the control's on-screen size, 21 line heights down
            ' and 100 units left of Width. DrawImage throws if PictureBox4.Image is Nothing.
            e.Graphics.DrawImage(PictureBox4.Image, Width - 100, TopMargin + myFont.Height * 21, PictureBox4.Width, PictureBox4.Height)

        End If

        ' Tab 0 prints a picture of Panel1 and its child controls, scaled into the area below the
        ' 60-unit header.
        If Me.TabControl1.SelectedIndex = 0 Then
            If Me.PatientBindingSource.Position < 0 Then Exit Sub
            Dim bm As New Bitmap(Panel1.Width, Panel1.Height)
            Dim rectToDraw As Rectangle = New Rectangle(0, 0, Panel1.Width, Panel1.Height)
            Panel1.DrawToBitmap(bm, rectToDraw)
            DrawChildrenToBitmap(Panel1, bm, Point.Empty)
            '將Picture side copy 落來

            Dim ps As New PictureBox
            ps.Width = Width
            ps.Height = Height - 60
            ps.SizeMode = PictureBoxSizeMode.StretchImage
            ps.Image = bm
            ' bm now refers to the new target bitmap, while ps.Image still holds the panel
            ' snapshot being stretched.
            bm = New Bitmap(ps.Width, ps.Height)
            rectToDraw = New Rectangle(0, 0, ps.Width, ps.Height)
            ps.DrawToBitmap(bm, rectToDraw)
            e.Graphics.DrawImage(bm, LeftMargin, TopMargin + 60, ps.Width, ps.Height)


        End If
        ' Tab 1 prints the chart's filter settings, then the chart. The first text row gives the
        ' date range: either all readings, or the from and to values. The second row, at 200, gets
        ' the reading-type choice and the weekly/monthly/yearly choice at the same position, so
        ' when both groups have a selection the two strings are drawn over each other.
        If Me.TabControl1.SelectedIndex = 1 Then
            If Me.PatientBindingSource.Position < 0 Then Exit Sub
            '1顯示格式
            e.Graphics.FillRectangle(FillBrush, LeftMargin + 10, TopMargin + 165, Width - 20, 55)
            If Me.rdoAll.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_View all readings"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 170)
            ElseIf Me.rdoTime.Checked = True Then
                Dim str As String = DisplayName("Date_period") & "  " & DisplayName("T1_from") & ":  "
                str = str & "  " & Me.txtFromShow.Text & "   "
                str = str & DisplayName("T1_to") & ":  "
                str = str & "  " & Me.txtToShow.Text
                e.Graphics.DrawString(str, myFont, Brushes.Black, LeftMargin + 15, TopMargin + 170)
            End If
            If Me.rdoMorning.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_Only morning readings"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            ElseIf Me.rdoEvening.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_Only evening readings"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            ElseIf Me.rdoCompare.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_Compare"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            End If
            If Me.rdoWeekly.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_Weekly"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            ElseIf Me.rdoMonthly.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_Monthly"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            ElseIf Me.rdoYearly.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_Yearly"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            End If
            '柱
            Dim bm As New Bitmap(Me.Panel4.Width, Me.Panel4.Height)
            Dim rectTodraw As Rectangle = New Rectangle(0, 0, Me.Panel4.Width, Me.Panel4.Height)
            Me.Panel4.DrawToBitmap(bm, rectTodraw)
            DrawChildrenToBitmap(Panel4, bm, Point.Empty)
            Dim ps As New PictureBox
            ps.Width = Width
            ps.Height = Height - 230
            ps.SizeMode = PictureBoxSizeMode.StretchImage
            ps.Image = bm
            bm = New Bitmap(ps.Width, ps.Height)
            rectTodraw = New Rectangle(0, 0, ps.Width, ps.Height)
            ps.DrawToBitmap(bm, rectTodraw)
            e.Graphics.DrawImage(bm, LeftMargin, TopMargin + 230, ps.Width, ps.Height)
            ' The first and last date boxes under the chart are copied through one bitmap sized to
            ' txtFirst. txtLast is drawn into the same bitmap over the first image, so it is
            ' clipped to txtFirst's size. The pair is placed at 227, 3 units above the chart
            ' image.
            If Me.txtFirst.Visible = True Then
                '柱下面的日期
                Dim b As New Bitmap(Me.txtFirst.Width, Me.txtFirst.Height)
                Dim r As Rectangle = New Rectangle(0, 0, Me.txtFirst.Width, Me.txtFirst.Height)
                Me.txtFirst.DrawToBitmap(b, r)
                e.Graphics.DrawImage(b, LeftMargin + 100, TopMargin + 227)
                e.Graphics.DrawString("~", New Font("Arial", 11, FontStyle.Regular), Brushes.Blue, LeftMargin + 158, TopMargin + 227)
                Me.txtLast.DrawToBitmap(b, r)
                e.Graphics.DrawImage(b, LeftMargin + 180, TopMargin + 227)
            End If
            ' This pair uses the same positions as txtFirst/txtLast, so if both pairs are visible
            ' the second pair covers the first.
            If Me.txtfirst1.Visible = True Then
                '柱下面的日期
                Dim b As New Bitmap(Me.txtfirst1.Width, Me.txtfirst1.Height)
                Dim r As Rectangle = New Rectangle(0, 0, Me.txtfirst1.Width, Me.txtfirst1.Height)
                Me.txtfirst1.DrawToBitmap(b, r)
                e.Graphics.DrawImage(b, LeftMargin + 100, TopMargin + 227)
                e.Graphics.DrawString("~", New Font("Arial", 11, FontStyle.Regular), Brushes.Blue, LeftMargin + 158, TopMargin + 227)
                Me.txtlast1.DrawToBitmap(b, r)
                e.Graphics.DrawImage(b, LeftMargin + 180, TopMargin + 227)
            End If


            Me.Panel4.AutoScroll = True
        End If
        ' Tab 2 prints the reading rows from frmPrint.foundRows as a ruled table, 25 rows per
        ' page, with each row 25 units tall. formHeight and addH are Object, so the arithmetic
        ' that uses them is resolved at run time under Option Strict Off.
        If Me.TabControl1.SelectedIndex = 2 Then
            '數據
            Dim formHeight As Object = 25
            PrintLineNum = 0
            e.Graphics.FillRectangle(FillBrush, LeftMargin + 10, TopMargin + 165, Width - 20, 55)
            If Me.rdoAll2.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_View all readings"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 170)
            ElseIf Me.rdoTime2.Checked = True Then
                ' From/to dates of the selected date range. Both text rows are written inside the
                ' white box filled just above.
                Dim str As String = DisplayName("Date_period") & "  " & Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("T1_from").ToString & ":  "
                str = str & "  " & Me.txtFrom2Show.Text & "   "
                str = str & Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("T1_to").ToString & ":  "
                str = str & "  " & Me.txtTo2Show.Text
                e.Graphics.DrawString(str, myFont, Brushes.Black, LeftMargin + 15, TopMargin + 170)
            End If
            If Me.rdoMorning2.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_Only morning readings"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            ElseIf Me.rdoEvening2.Checked = True Then
                e.Graphics.DrawString(DisplayName("T1_Only evening readings"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            ElseIf Me.rdoTime3.Checked = True Then
                ' A time-of-day range, printed as ComboBox9:ComboBox10 to ComboBox11:ComboBox12.
                Dim str As String = DisplayName("T1_time period") & "  " & Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("T1_from").ToString & ":  "
                str = str & "  " & Me.ComboBox9.Text
                str = str & ":" & Me.ComboBox10.Text & "   "
                str = str & Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("T1_to").ToString & ":  "
                str = str & "  " & Me.ComboBox11.Text
                str = str & ":" & Me.ComboBox12.Text
                e.Graphics.DrawString(str, myFont, Brushes.Black, LeftMargin + 15, TopMargin + 200)
            End If
            ' addH moves the table down by 100 on the first page only, to make room for the
            ' summary block. On later pages the table header starts at 245.
            Dim addH As Object = 0
            ' The summary block of the first page: SYS, DIA and pulse rows at 265, 290 and 315.
            ' The average, minimum and maximum columns come from frmPrint's i, n and m fields and
            ' sit at x offsets 100, 180 and 260.
            If Me.FPrintpage = 0 Then
                addH = 100
                '印平均 
                e.Graphics.DrawString(DisplayName("ST_average"), myFont, Brushes.Black, LeftMargin + 100, TopMargin + 240)
                e.Graphics.DrawString(DisplayName("ST_min"), myFont, Brushes.Black, LeftMargin + 100 + 80, TopMargin + 240)
                e.Graphics.DrawString(DisplayName("ST_max"), myFont, Brushes.Black, LeftMargin + 100 + 160, TopMargin + 240)

                e.Graphics.DrawString(DisplayName("Grid_SYS"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 265)
                e.Graphics.DrawString(DisplayName("Grid_DIA"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 290)
                e.Graphics.DrawString(DisplayName("Grid_PULSE"), myFont, Brushes.Black, LeftMargin + 15, TopMargin + 315)

                e.Graphics.DrawString(frmPrint.iSYS.ToString, myFont, Brushes.Black, LeftMargin + 100, TopMargin + 265)
                e.Graphics.DrawString(frmPrint.iDIA.ToString, myFont, Brushes.Black, LeftMargin + 100, TopMargin + 290)
                e.Graphics.DrawString(frmPrint.iPulse.ToString, myFont, Brushes.Black, LeftMargin + 100, TopMargin + 315)

                e.Graphics.DrawString(frmPrint.nSYS.ToString, myFont, Brushes.Black, LeftMargin + 100 + 80, TopMargin + 265)
                e.Graphics.DrawString(frmPrint.nDIA.ToString, myFont, Brushes.Black, LeftMargin + 100 + 80, TopMargin + 290)
                e.Graphics.DrawString(frmPrint.nPulse.ToString, myFont, Brushes.Black, LeftMargin + 100 + 80, TopMargin + 315)

                e.Graphics.DrawString(frmPrint.mSYS.ToString, myFont, Brushes.Black, LeftMargin + 100 + 160, TopMargin + 265)
                e.Graphics.DrawString(frmPrint.mDIA.ToString, myFont, Brushes.Black, LeftMargin + 100 + 160, TopMargin + 290)
                e.Graphics.DrawString(frmPrint.mPulse.ToString, myFont, Brushes.Black, LeftMargin + 100 + 160, TopMargin + 315)
            End If

            ' Header row of the table. There are 16 vertical rules, at fixed offsets 0 through 610
            ' plus the right edge, which bound the 15 header cells drawn next. The fixed offsets
            ' assume Width is more than 610; with 700, the last column is 90 wide. Changing a
            ' column means changing these rules, the per-row rules and the text positions
            ' together.
            e.Graphics.DrawLine(Pens.Black, LeftMargin, TopMargin + 245 + addH, LeftMargin + Width, TopMargin + 245 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin, TopMargin + 245 + addH, LeftMargin, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 50, TopMargin + 245 + addH, LeftMargin + 50, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 110, TopMargin + 245 + addH, LeftMargin + 110, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 150, TopMargin + 245 + addH, LeftMargin + 150, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 195, TopMargin + 245 + addH, LeftMargin + 195, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 240, TopMargin + 245 + addH, LeftMargin + 240, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 285, TopMargin + 245 + addH, LeftMargin + 285, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 330, TopMargin + 245 + addH, LeftMargin + 330, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 370, TopMargin + 245 + addH, LeftMargin + 370, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 410, TopMargin + 245 + addH, LeftMargin + 410, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 450, TopMargin + 245 + addH, LeftMargin + 450, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 490, TopMargin + 245 + addH, LeftMargin + 490, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 530, TopMargin + 245 + addH, LeftMargin + 530, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 570, TopMargin + 245 + addH, LeftMargin + 570, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + 610, TopMargin + 245 + addH, LeftMargin + 610, TopMargin + 270 + addH)
            e.Graphics.DrawLine(Pens.Black, LeftMargin + Width, TopMargin + 245 + addH, LeftMargin + Width, TopMargin + 270 + addH)
            e.Graphics.DrawString(DisplayName("Grid_DATA"), myFont_date, Brushes.Black, LeftMargin + 2, TopMargin + 250 + addH)
            e.Graphics.DrawString(DisplayName("Grid_DATE"), myFont_date, Brushes.Black, LeftMargin + 53, TopMargin + 250 + addH)
            e.Graphics.DrawString(DisplayName("Grid_TIME"), myFont_date, Brushes.Black, LeftMargin + 113, TopMargin + 250 + addH)
            e.Graphics.DrawString(DisplayName("Grid_SYS"), myFont_date, Brushes.Black, LeftMargin + 153, TopMargin + 250 + addH)
            e.Graphics.DrawString(DisplayName("Grid_DIA"), myFont_date, Brushes.Black, LeftMargin + 198, TopMargin + 250 + addH)
            e.Graphics.DrawString(DisplayName("Grid_PULSE"), myFont_date, Brushes.Black, LeftMargin + 243, TopMargin + 250 + addH)
            e.Graphics.DrawString("MAP", myFont_date, Brushes.Black, LeftMargin + 288, TopMargin + 250 + addH)
            e.Graphics.DrawString("IHB", myFont_date, Brushes.Black, LeftMargin + 333, TopMargin + 250 + addH)
            e.Graphics.DrawString("ARR", myFont_date, Brushes.Black, LeftMargin + 373, TopMargin + 250 + addH)
            e.Graphics.DrawString("AFib", myFont_date, Brushes.Black, LeftMargin + 413, TopMargin + 250 + addH)
            e.Graphics.DrawString("PC", myFont_date, Brushes.Black, LeftMargin + 453, TopMargin + 250 + addH)
            e.Graphics.DrawString("TACH", myFont_date, Brushes.Black, LeftMargin + 493, TopMargin + 250 + addH)
            e.Graphics.DrawString("BRAD", myFont_date, Brushes.Black, LeftMargin + 533, TopMargin + 250 + addH)
            e.Graphics.DrawString("HSD", myFont_date, Brushes.Black, LeftMargin + 573, TopMargin + 250 + addH)
            e.Graphics.DrawString("MOVEMENT", myFont_date, Brushes.Black, LeftMargin + 613, TopMargin + 250 + addH)
            ' GetUpperBound(0) + 1 is the number of rows found. A zero-length array gives -1 + 1 =
            ' 0, so only the headers print. Row n spans y = 245 + (n+1)*25 + addH to 245 +
            ' (n+2)*25 + addH. On the first page, row 24 ends 995 units below TopMargin.
            Do While PrintLineNum < formHeight And FPrintpage * formHeight + PrintLineNum < frmPrint.foundRows.GetUpperBound(0) + 1
                e.Graphics.DrawLine(Pens.Black, LeftMargin, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + Width, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 50, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 50, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 110, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 110, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 150, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 150, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 195, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 195, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 240, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 240, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 285, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 285, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 330, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 330, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 370, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 370, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)

                e.Graphics.DrawLine(Pens.Black, LeftMargin + 410, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 410, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 450, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 450, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 490, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 490, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 530, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 530, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 570, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 570, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + 610, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + 610, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)
                e.Graphics.DrawLine(Pens.Black, LeftMargin + Width, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + Width, TopMargin + 245 + (PrintLineNum + 2) * 25 + addH)


                ' The running number is 1-based across pages. Row 0 of page index 1 prints 26.
                e.Graphics.DrawString((PrintLineNum + FPrintpage * formHeight + 1).ToString, myFont, Brushes.Black, LeftMargin + 10, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH)
                ' Each cell reads a fixed field index of the found row. Date 3, time 4, SYS 5, DIA
                ' 6 and pulse 7 are printed with myFont. MAP 12, then 11 under both IHB and ARR,
                ' 13, 8, 9, 10, 14 and 19 fill the remaining columns in order.
                e.Graphics.DrawString(FormatDate(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(3).ToString, ""), myFont, Brushes.Black, LeftMargin + 53, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH)
                e.Graphics.DrawString(FormatTime(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(4).ToString, ""), myFont, Brushes.Black, LeftMargin + 113, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) '時間
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(5).ToString, myFont, Brushes.Black, LeftMargin + 153, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'sys
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(6).ToString, myFont, Brushes.Black, LeftMargin + 198, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'Dia
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(7).ToString, myFont, Brushes.Black, LeftMargin + 243, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH)
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(12).ToString, myFont, Brushes.Black, LeftMargin + 288, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'map
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(11).ToString, myfont_grid, Brushes.Black, LeftMargin + 340, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'IHB
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(11).ToString, myfont_grid, Brushes.Black, LeftMargin + 380, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'ARR
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(13).ToString, myfont_grid, Brushes.Black, LeftMargin + 420, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'AFib

                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(8).ToString, myfont_grid, Brushes.Black, LeftMargin + 460, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'PC
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(9).ToString, myfont_grid, Brushes.Black, LeftMargin + 500, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'TACH
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(10).ToString, myfont_grid, Brushes.Black, LeftMargin + 540, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'BRAD
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(14).ToString, myfont_grid, Brushes.Black, LeftMargin + 580, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'HSD
                e.Graphics.DrawString(frmPrint.foundRows(PrintLineNum + FPrintpage * formHeight)(19).ToString, myfont_grid, Brushes.Black, LeftMargin + 620, TopMargin + 250 + (PrintLineNum + 1) * 25 + addH) 'MOV

                PrintLineNum += 1
            Loop
            ' Both branches close the last printed row with a horizontal rule. The branch only
            ' decides whether another page is needed. With 60 rows, pages 0 and 1 take 25 each,
            ' and page 2 prints 10, after which 60 < 60 is false and FPrintpage goes back to 0.
            If FPrintpage * formHeight + PrintLineNum < frmPrint.foundRows.GetUpperBound(0) + 1 Then
                '再有一行
                e.Graphics.DrawLine(Pens.Black, LeftMargin, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + Width, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH)
                e.HasMorePages = True
                FPrintpage = FPrintpage + 1
            Else
                e.Graphics.DrawLine(Pens.Black, LeftMargin, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH, LeftMargin + Width, TopMargin + 245 + (PrintLineNum + 1) * 25 + addH)
                e.HasMorePages = False
                FPrintpage = 0
            End If
        End If


    End Sub

    ''' <summary>
    ''' Draws the visible children of a control (and theirs) onto a bitmap that DrawToBitmap drew
    ''' the control on at the given place, the lowest in the z-order first. Mono's
    ''' Control.DrawToBitmap draws only the control itself; on Windows it has drawn the children
    ''' already, and drawing them again gives the same picture.
    ''' </summary>
    Private Sub DrawChildrenToBitmap(ByVal parent As Control, ByVal bm As Bitmap, ByVal at As Point)
        ' In a WinForms Controls collection, index 0 is the front-most child. Walking from the
        ' last index down therefore paints back-most children first, so front children end up on
        ' top.
        For i As Integer = parent.Controls.Count - 1 To 0 Step -1
            Dim child As Control = parent.Controls(i)
            If child.Visible Then
                ' Left and Top are relative to the parent, so adding the parent's offset gives
                ' bitmap coordinates. Passing place.Location down adds up the offsets through each
                ' level. A child at (10, 20) holding a child at (5, 5) draws that inner child at
                ' (15, 25). An invisible child is skipped together with everything inside it.
                Dim place As New Rectangle(at.X + child.Left, at.Y + child.Top, child.Width, child.Height)
                child.DrawToBitmap(bm, place)
                DrawChildrenToBitmap(child, bm, place.Location)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mono only (nothing general works there): libgdiplus's printer graphics places text in
    ''' points while lines, boxes and images are in hundredths of an inch, and Mono's preview
    ''' pages are portrait at 100 dpi, so landscape pages lose their right side. Each page is
    ''' drawn as the preview draws it, on a bitmap at the printer's resolution turned with the
    ''' paper, and the bitmap is printed.
    ''' </summary>
    Friend Class PageImagePrintController
        Inherits System.Drawing.Printing.StandardPrintController
        ''' <summary>
        ''' The printer's real page Graphics, taken from the base controller in OnStartPage and kept
        ''' until OnEndPage draws the finished bitmap on it.
        ''' </summary>
        Private printer As Graphics
        ''' <summary>
        ''' The bitmap the current page is drawn on. A new one is created for each page and disposed
        ''' at the end of that page.
        ''' </summary>
        Private page As Bitmap
        ''' <summary>
        ''' Paper size in hundredths of an inch, with width and height swapped for landscape pages.
        ''' It is the destination size when the bitmap is copied to the printer.
        ''' </summary>
        Private pageSize As Size

        ''' <summary>
        ''' The Graphics returned here is what PrintPage receives as e.Graphics, so all page drawing
        ''' goes to the bitmap rather than the printer. Only PrinterResolution.X is used, for both
        ''' axes. For example, Letter 850 x 1100 in landscape at 600 dpi becomes 1100 x 850, and the
        ''' bitmap is 6600 x 5100 pixels.
        ''' </summary>
        Public Overrides Function OnStartPage(ByVal document As System.Drawing.Printing.PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Graphics
            printer = MyBase.OnStartPage(document, e)
            pageSize = New Size(e.PageSettings.PaperSize.Width, e.PageSettings.PaperSize.Height)
            If e.PageSettings.Landscape Then pageSize = New Size(pageSize.Height, pageSize.Width)
            Dim dpi As Integer = e.PageSettings.PrinterResolution.X
            page = New Bitmap(pageSize.Width * dpi \ 100, pageSize.Height * dpi \ 100)
            page.SetResolution(dpi, dpi)
            Dim g As Graphics = Graphics.FromImage(page)
            ' A new bitmap starts out transparent, so it is cleared to white before any drawing.
            g.Clear(Color.White)
            ' This scale lets PrintPage keep using hundredths of an inch. At 600 dpi the factor is
            ' 6, so x = 100 lands on pixel 600, one inch in.
            g.ScaleTransform(dpi / 100.0F, dpi / 100.0F)
            Return g
        End Function

        ''' <summary>
        ''' OnStartPage must have run for this page, because it sets printer, page and pageSize.
        ''' e.Graphics here is the bitmap's Graphics from OnStartPage, and it is disposed before the
        ''' bitmap is copied. The bitmap is drawn to fill pageSize on the printer, and the base
        ''' OnEndPage, which finishes the printer page, is called last so the image is already on
        ''' the page.
        ''' </summary>
        Public Overrides Sub OnEndPage(ByVal document As System.Drawing.Printing.PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
            e.Graphics.Dispose()
            printer.DrawImage(page, New Rectangle(Point.Empty, pageSize))
            page.Dispose()
            MyBase.OnEndPage(document, e)
        End Sub
    End Class

End Class
