''' <summary>
''' Settings (btnSet -> Form2): language, date and time format, classification, kept between runs;
''' and the date and time formats FormatDate and FormatTime give.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub ChosenSettingsShowOnTheMainWindowAndHoldAfterARestart()
        ' FreshDatabase deletes Patient.mdb and resets My.Settings, so the test starts from the
        ' default choices. The added Language row is a second copy of the first with every text
        ' prefixed "DE ", and the test expects language index 1 to select it.
        FreshDatabase()
        AddLanguageRow("DE ")
        Dim data As New galdavio.PatientDataSet1()
        Dim patient As galdavio.PatientDataSet1.PatientRow = data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        ' The birth date is stored as yyyyMMdd; under date format 1 it is expected back as
        ' 02/15/1980.
        patient("Day of birth") = "19800215"
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Update(data.Patient)
        ' Values go by column position: Nothing for the first column, then 1, patient P1, date
        ' 20250102, time 1830, SYS 120, DIA 80, PULSE 60.
        data.BP.Rows.Add(Nothing, 1, "P1", "20250102", "1830", 120, 80, 60)
        Call New galdavio.PatientDataSet1TableAdapters.BPTableAdapter().Update(data.BP)

        ' keepDatabase:=True skips a second FreshDatabase, which would delete the rows and the
        ' Language row added above.
        Dim main As galdavio.frmMain = StartMainForm(keepDatabase:=True)
        AnswerSettings(main, Sub(settings)
                                 settings.cboLanguage.SelectedIndex = 1
                                 settings.cboDateFormat.SelectedIndex = 1
                                 settings.rdo12.Checked = True
                                 ' With rdo12 and RadioButton5 chosen, the stored TimeFormat is
                                 ' expected to be 0 and WHO to be False.
                                 settings.RadioButton5.Checked = True
                                 settings.btnOK.PerformClick()
                             End Sub)
        AssertChosenSettingsShown(main)

        ' A new MySettings instance loads the saved values, so the assertion checks what was kept
        ' rather than the running form's state. The expected values are Language 1, DateFormat 1
        ' and TimeFormat 0.
        Dim kept As New galdavio.My.MySettings()
        Assert.Equal({1, 1, 0}, {kept.Language, kept.DateFormat, kept.TimeFormat})
        Assert.False(kept.WHO)
        ' StartMainForm disposes the open windows and shows a new default frmMain, so the choices
        ' must be read again at start.
        AssertChosenSettingsShown(StartMainForm(keepDatabase:=True))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub CancelLeavesTheKeptChoicesInEffect()
        ' Without keepDatabase, StartMainForm resets the settings, so the kept choices are the
        ' defaults: date format 0 and WHO checked.
        Dim main As galdavio.frmMain = StartMainForm()
        AnswerSettings(main, Sub(settings)
                                 settings.cboDateFormat.SelectedIndex = 2
                                 settings.RadioButton5.Checked = True
                                 settings.btnCancel.PerformClick()
                             End Sub)
        Assert.Equal(0, main.FDateFormat)
        ' After Cancel, Form2's combo is back at its index 0 text, and index 2 is not kept.
        Assert.Equal("dd/MM/yyyy", galdavio.My.MyProject.Forms.Form2.cboDateFormat.Text)
        Assert.True(galdavio.My.MyProject.Forms.Form2.rdoWHO.Checked)
        CloseMainForm()
    End Sub

    ''' <summary>Opens Form2 as btnSet does and answers it with the given action once it shows.</summary>
    Private Shared Sub AnswerSettings(ByVal main As galdavio.frmMain, ByVal answer As Action(Of galdavio.Form2))
        ' The timer starts before the click so its ticks can reach Form2 while btnSet's handler is
        ' still running; each tick only looks at whether Form2 is visible yet.
        Using timer As New Timer() With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       If Not galdavio.My.MyProject.Forms.Form2.Visible Then Exit Sub
                                       ' The timer stops before the action runs, so the action
                                       ' runs once even if Form2 stays visible while it works.
                                       timer.Stop()
                                       answer(galdavio.My.MyProject.Forms.Form2)
                                   End Sub
            timer.Start()
            main.btnSet.PerformClick()
        End Using
    End Sub

    Private Shared Sub AssertChosenSettingsShown(ByVal main As galdavio.frmMain)
        Assert.Equal("DE Blood Pressure Manager", main.Text)
        Assert.Equal("DE Search", main.lblSearch.Text)
        ' With date format 1 and the 12-hour clock: 19800215 becomes 02/15/1980, 20250102 becomes
        ' 01/02/2025, and 1830 becomes 06:30 PM.
        Assert.Equal("02/15/1980", main.txtBirthShow.Text)
        ' The date and time cells are read from the table page, where BPDataGridView shows the
        ' readings.
        main.btnTable.PerformClick()
        Assert.Equal("01/02/2025", main.BPDataGridView.Rows(0).Cells(1).FormattedValue)
        Assert.Equal("06:30 PM", main.BPDataGridView.Rows(0).Cells(2).FormattedValue)
        Assert.False(galdavio.My.MyProject.Forms.Form2.rdoWHO.Checked)
    End Sub

    ''' <summary>Adds a copy of the first Language row with every text after the given prefix.</summary>
    Private Shared Sub AddLanguageRow(ByVal prefix As String)
        Dim language As New galdavio.PatientDataSet2()
        Call New galdavio.PatientDataSet2TableAdapters.LanguageTableAdapter().Fill(language.Language)
        ' ID is left out of the copy, so the inserted row does not repeat the first row's ID.
        Dim columns As List(Of DataColumn) = language.Language.Columns.Cast(Of DataColumn)().Where(Function(c) c.ColumnName <> "ID").ToList()
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Application.StartupPath, "Patient.mdb"))
            Dim command As Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
            ' Each column name is bracketed and gets one "?" placeholder, so the unnamed
            ' parameters below bind by position in the same column order.
            command.CommandText = "INSERT INTO [Language] (" & String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "]")) &
                ") VALUES (" & String.Join(", ", columns.Select(Function(c) "?")) & ")"
            For Each column As DataColumn In columns
                ' Each value is the prefix followed by the first row's text, for example "DE " &
                ' "Search" gives "DE Search". A DBNull value becomes the prefix alone.
                command.Parameters.AddWithValue(Nothing, prefix & language.Language.Rows(0)(column).ToString())
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    <Theory>
    <InlineData(0, "15/02/1980")>
    <InlineData(1, "02/15/1980")>
    <InlineData(2, "1980/02/15")>
    Public Sub FormatDateShowsADateInTheChosenFormat(ByVal dateFormat As Integer, ByVal shown As String)
        Using main As New galdavio.frmMain()
            main.FDateFormat = dateFormat
            ' frmMain's FDateFormat and Form2's combo get the same index, so they agree whichever
            ' one FormatDate reads.
            galdavio.My.MyProject.Forms.Form2.cboDateFormat.SelectedIndex = dateFormat
            Assert.Equal(shown, main.FormatDate("19800215", ""))
            Assert.Equal(shown, main.FormatDate("1980-02-15", ""))
            Assert.Equal("", main.FormatDate("", ""))
        End Using
    End Sub

    ''' <summary>
    ''' Format 0 is the 12-hour clock: hour 00 becomes 12 AM, and 1200 becomes 12 PM. Format 1 puts
    ''' a colon into four digits. A three-digit "183" comes back unchanged.
    ''' </summary>
    <Theory>
    <InlineData(0, "0905", "09:05 AM")>
    <InlineData(0, "0010", "12:10 AM")>
    <InlineData(0, "1200", "12:00 PM")>
    <InlineData(0, "1830", "06:30 PM")>
    <InlineData(1, "1830", "18:30")>
    <InlineData(1, "183", "183")>
    Public Sub FormatTimeShowsATimeInTheChosenFormat(ByVal timeFormat As Integer, ByVal stored As String, ByVal shown As String)
        Using main As New galdavio.frmMain()
            main.FTimeFormat = timeFormat
            Assert.Equal(shown, main.FormatTime(stored, ""))
        End Using
    End Sub
End Class
