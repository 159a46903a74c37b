''' <summary>
''' The patient page: add, edit, cancel, delete, search, the birth date from the calendar, and the
''' date ranges the calendar gives the graph and table pages.
''' </summary>
Public Class PatientTests
    Implements IDisposable

    <Fact>
    Public Sub TwoPatientsAddedAreListedAfterARestart()
        ' Both patients go through the form's own New and Save path, with each Save answered Yes.
        Dim main As galdavio.frmMain = StartMainForm()
        AddPatient(main, "Ann", "Lee", "P1")
        AddPatient(main, "Bo", "Kim", "P2")
        ' After the second save the form stays on P2 and leaves editing: New is back on and Save
        ' is off.
        Assert.Equal("P2", main.Patient_IDTextBox.Text)
        Assert.True(main.btnNew.Enabled)
        Assert.False(main.btnSave.Enabled)

        ' A second start on the kept database reads the patients back, showing that both saves
        ' reached the database.
        main = StartMainForm(keepDatabase:=True)
        Assert.Equal(2, main.PatientDataGridView.Rows.Count)
        Assert.Equal({"Ann.Lee", "Bo.Kim"}, Stored().Select(Function(p) p.ListUser))
    End Sub

    <Fact>
    Public Sub ANewPatientIsStoredOnlyWithAnIDOfItsOwnAndAYes()
        ' SeedTwoPatients runs first as the argument and returns True, so the form starts on the
        ' seeded database.
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients())
        main.btnNew.PerformClick()
        TypeInto(main.First_nameTextBox, "Cy")
        TypeInto(main.Last_nameTextBox, "Ng")
        ' An ID already in use (P1) and an empty ID each bring exactly one input-error box with
        ' only OK, and no save question follows.
        For Each id As String In {"P1", ""}
            TypeInto(main.Patient_IDTextBox, id)
            Using answer As New DialogAnswerer(DialogResult.OK)
                main.btnSave.PerformClick()
                Assert.Equal("galdavio|OK|Input error", answer.Seen.Single())
            End Using
        Next
        TypeInto(main.Patient_IDTextBox, "P3")
        ' Answering No to the save question stores nothing and keeps Save enabled, so the same
        ' entry can still be saved.
        Using answer As New DialogAnswerer(DialogResult.No)
            main.btnSave.PerformClick()
            Assert.Equal("Save|Yes|No|Save this patient?", answer.Seen.Single())
        End Using
        Assert.Equal(2, Stored().Count)
        Assert.True(main.btnSave.Enabled)

        Using answer As New DialogAnswerer(DialogResult.Yes)
            main.btnSave.PerformClick()
        End Using
        ' The form builds ListUser from the names as first.last.
        Assert.Equal("Cy.Ng", Stored().Single(Function(p) p.Patient_ID = "P3").ListUser)
    End Sub

    <Fact>
    Public Sub AnEditedPatientIsStoredUnderTheSameID()
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients())
        ' Position 1 is P2. Edit disables the ID box, so the row keeps its key.
        main.PatientBindingSource.Position = 1
        main.btnEdit.PerformClick()
        Assert.False(main.Patient_IDTextBox.Enabled)
        TypeInto(main.Last_nameTextBox, "Park")
        Using answer As New DialogAnswerer(DialogResult.Yes)
            main.btnSave.PerformClick()
        End Using

        Assert.Equal("P2", main.Patient_IDTextBox.Text)
        Assert.True(main.btnEdit.Enabled)
        Dim patients = Stored()
        ' There are still two patients, so the save updated P2 in place rather than adding a row.
        Assert.Equal(2, patients.Count)
        Assert.Equal("Bo.Park", patients.Single(Function(p) p.Patient_ID = "P2").ListUser)
    End Sub

    <Fact>
    Public Sub ACancelledEditLeavesThePatientAsItWasWhenAnotherIsSaved()
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients())
        main.PatientBindingSource.Position = 1
        main.btnEdit.PerformClick()
        TypeInto(main.First_nameTextBox, "Zed")
        TypeInto(main.AddrTextBox, "9 Low Road")
        ' Cancel must restore both the changed first name and the address that was empty before.
        main.btnCancel.PerformClick()

        Assert.Equal({"Bo", ""}, {main.First_nameTextBox.Text, main.AddrTextBox.Text})
        Assert.True(main.btnEdit.Enabled)
        Assert.False(main.btnSave.Enabled)
        main.PatientBindingSource.Position = 0
        main.btnEdit.PerformClick()
        TypeInto(main.Last_nameTextBox, "Park")
        Using answer As New DialogAnswerer(DialogResult.Yes)
            main.btnSave.PerformClick()
        End Using
        Dim bo As galdavio.PatientDataSet1.PatientRow = Stored().Single(Function(p) p.Patient_ID = "P2")
        ' Saving P1 afterwards must not carry P2's cancelled changes into the database. Addr is
        ' read with ToString because an unset column holds DBNull, whose ToString is empty.
        Assert.Equal({"Bo", ""}, {bo.First_name, bo("Addr").ToString()})
    End Sub

    <Fact>
    Public Sub APatientGoesWithItsReadingsOnlyAfterAYes()
        ' Each patient gets two readings, so the delete's effect on the reading table can be
        ' counted.
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients("20240301", "20240315"))
        Using answer As New DialogAnswerer(DialogResult.No)
            main.btnDel.PerformClick()
            Assert.Equal("Delete|Yes|No|Delete this patient and all the readings?", answer.Seen.Single())
        End Using
        Assert.Equal(2, Stored().Count)

        Using answer As New DialogAnswerer(DialogResult.Yes)
            main.btnDel.PerformClick()
        End Using
        ' Yes removes the current patient P1 with its two readings, leaves P2's readings, and
        ' moves the form to P2.
        Assert.Equal("P2", Stored().Single().Patient_ID)
        Assert.Equal({"P2", "P2"}, StoredReadings().Select(Function(r) r.Patient_ID))
        Assert.Equal("P2", main.Patient_IDTextBox.Text)

        ' With the last patient gone there is nothing left to edit or delete.
        Using answer As New DialogAnswerer(DialogResult.Yes)
            main.btnDel.PerformClick()
        End Using
        Assert.Empty(Stored())
        Assert.Empty(StoredReadings())
        ' Once no patient remains, Edit and Delete are disabled.
        Assert.False(main.btnEdit.Enabled)
        Assert.False(main.btnDel.Enabled)
    End Sub

    <Fact>
    Public Sub SearchMovesToThePatientWhoseNameOrIDMatches()
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients())
        ' Setting the search text alone moves the form. The lowercase "kim" finds Kim, so the name
        ' match ignores case.
        main.txtSearch.Text = "kim"
        Assert.Equal("P2", main.Patient_IDTextBox.Text)
        main.txtSearch.Text = "P1"
        Assert.Equal("P1", main.Patient_IDTextBox.Text)
    End Sub

    <Fact>
    Public Sub SearchByIDShowsThatPatientAndNotANamesake()
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients())
        AddPatient(main, "Ann", "Lee", "P3")
        ' P3 has the same name as P1, yet the search must land on P3 itself.
        main.txtSearch.Text = "P3"
        Assert.Equal("P3", main.Patient_IDTextBox.Text)
    End Sub

    <Fact>
    Public Sub ABirthDatePickedInTheCalendarShowsTheAgeAndIsStored()
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients())
        ' Born forty years and one day ago, the patient turned 40 yesterday.
        Dim born As Date = Today.AddYears(-40).AddDays(-1)
        main.btnEdit.PerformClick()
        ' The picker's timer must be running before the click, because btnBirth shows the calendar
        ' modally and PerformClick returns only after a date is picked.
        Using picker As New CalendarPicker(born)
            main.btnBirth.PerformClick()
        End Using
        Assert.Equal(born.ToString("yyyyMMdd"), main.txtBirth.Text)
        Assert.Equal("40", main.TextBox_Age.Text)
        Using answer As New DialogAnswerer(DialogResult.Yes)
            main.btnSave.PerformClick()
        End Using

        ' After a restart, the stored birth date yields the same age again.
        main = StartMainForm(keepDatabase:=True)
        Assert.Equal(born.ToString("yyyyMMdd"), Stored().Single(Function(p) p.Patient_ID = "P1").Day_of_birth)
        Assert.Equal("40", main.TextBox_Age.Text)
    End Sub

    <Fact>
    Public Sub TheAgeCountsAYearFromTheBirthdayOn()
        Dim main As galdavio.frmMain = StartMainForm()
        ' A birthday that falls today counts the full 30 years, while one falling tomorrow still
        ' leaves 29.
        main.txtBirth.Text = Today.AddYears(-30).ToString("yyyyMMdd")
        Assert.Equal("30", main.TextBox_Age.Text)
        main.txtBirth.Text = Today.AddYears(-30).AddDays(1).ToString("yyyyMMdd")
        Assert.Equal("29", main.TextBox_Age.Text)
        ' An empty birth date leaves the age empty.
        main.txtBirth.Text = ""
        Assert.Equal("", main.TextBox_Age.Text)
    End Sub

    <Fact>
    Public Sub ADateRangePickedForTheGraphsIsKeptInDateOrder()
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients("20230301", "20240315", "20250101"))
        ' This is the calendar form's default instance, the one whose visibility and picked date
        ' the test drives.
        Dim calendar As galdavio.frmCalendar1 = galdavio.My.MyProject.Forms.frmCalendar1
        main.btnGraph.PerformClick()
        ' Unlike btnBirth, btnFrom and Button28 return at once, so PickDate is called directly on
        ' the shown calendar.
        main.btnFrom.PerformClick()
        calendar.PickDate(#3/5/2024#)
        main.Button28.PerformClick()
        calendar.PickDate(#4/6/2024#)
        ' Picking a range switches the graph to rdoTime and writes both ends as yyyyMMdd, and the
        ' calendar is hidden after each pick.
        Assert.True(main.rdoTime.Checked)
        Assert.Equal("20240305", main.tbFrom.Text)
        Assert.Equal("20240406", main.tbTo.Text)
        Assert.False(calendar.Visible)
        ' The yearly averages keep to the range.
        Assert.Equal({"2024"}, main.PatientDataSet1.BPYEAR.Rows.Cast(Of DataRow)().Select(Function(y) y("YEAR").ToString).ToArray())

        ' A To before the From is refused: the From is cleared.
        Using answer As New DialogAnswerer(DialogResult.OK)
            ' Picking 1 March 2024 as the To date, before the 5 March From, shows one message and
            ' clears the From.
            main.Button28.PerformClick()
            calendar.PickDate(#3/1/2024#)
            Assert.Single(answer.Seen)
        End Using
        Assert.Equal("", main.tbFrom.Text)
    End Sub

    <Fact>
    Public Sub ADateRangePickedForTheTableFiltersTheReadings()
        Dim main As galdavio.frmMain = StartMainForm(SeedTwoPatients("20240301", "20240315", "20240401"))
        Dim calendar As galdavio.frmCalendar1 = galdavio.My.MyProject.Forms.frmCalendar1
        main.btnTable.PerformClick()
        ' The table lists only the current patient's three readings, not P2's.
        Assert.Equal(3, main.BPDataGridView.Rows.Count)
        main.btnFrom2.PerformClick()
        calendar.PickDate(#3/10/2024#)
        main.Button29.PerformClick()
        calendar.PickDate(#3/31/2024#)
        ' The table page writes dates as yyyy/MM/dd, unlike the graph page. Of 1 March, 15 March
        ' and 1 April, only 15 March lies between 10 and 31 March.
        Assert.Equal("2024/03/10", main.tbFrom2.Text)
        Assert.Equal("2024/03/31", main.tbTo2.Text)
        Assert.Equal(1, main.BPDataGridView.Rows.Count)
    End Sub

    ''' <summary>
    ''' xUnit creates a new instance for each test and disposes it afterwards, so the form is closed
    ''' even when an assertion fails.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseMainForm()
    End Sub

    ''' <summary>
    ''' A fresh database with Ann Lee (P1) and Bo Kim (P2), each with a reading on every day given;
    ''' returns True for StartMainForm's keepDatabase.
    ''' </summary>
    Private Shared Function SeedTwoPatients(ByVal ParamArray days() As String) As Boolean
        ' The database is made fresh before anything is written to it.
        FreshDatabase()
        Dim data As New galdavio.PatientDataSet1()
        data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        data.Patient.Rows.Add(Nothing, "Bo.Kim", "P2", "Bo", "Kim")
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Update(data.Patient)
        For Each patient As String In {"P1", "P2"}
            For Each day As String In days
                ' Every reading is at 08:00 with SYS 120, DIA 80 and pulse 60. YEAR is the only
                ' date part filled in.
                Dim row As galdavio.PatientDataSet1.BPRow = data.BP.NewBPRow()
                row.Patient_ID = patient
                row._DATE = day
                row.YEAR = day.Substring(0, 4)
                row.TIME = "0800"
                row.SYS = 120
                row.DIA = 80
                row.PULSE = 60
                data.BP.AddBPRow(row)
            Next
        Next
        Call New galdavio.PatientDataSet1TableAdapters.BPTableAdapter().Update(data.BP)
        ' Returning True lets a call read as StartMainForm(SeedTwoPatients(...)) and keep this
        ' database.
        Return True
    End Function

    Private Shared Function Stored() As List(Of galdavio.PatientDataSet1.PatientRow)
        ' A new data set filled from the database shows what was actually saved, apart from the
        ' form's own data set.
        Dim data As New galdavio.PatientDataSet1()
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Fill(data.Patient)
        Return data.Patient.Rows.Cast(Of galdavio.PatientDataSet1.PatientRow)().ToList()
    End Function

    Private Shared Function StoredReadings() As List(Of galdavio.PatientDataSet1.BPRow)
        Dim data As New galdavio.PatientDataSet1()
        Call New galdavio.PatientDataSet1TableAdapters.BPTableAdapter().Fill(data.BP)
        Return data.BP.Rows.Cast(Of galdavio.PatientDataSet1.BPRow)().ToList()
    End Function

    Private Shared Sub AddPatient(ByVal main As galdavio.frmMain, ByVal first As String, ByVal last As String, ByVal id As String)
        ' Runs the whole add path: New, the three fields, and Save answered Yes.
        main.btnNew.PerformClick()
        TypeInto(main.First_nameTextBox, first)
        TypeInto(main.Last_nameTextBox, last)
        TypeInto(main.Patient_IDTextBox, id)
        Using answer As New DialogAnswerer(DialogResult.Yes)
            main.btnSave.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' As a user types into a box and leaves it: the box gets the text and is validated.
    ''' </summary>
    Private Shared Sub TypeInto(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' ValidateChildren raises validation for the form's controls, as leaving the box would, so
        ' handlers that act on validation run.
        box.FindForm().ValidateChildren()
    End Sub
End Class

''' <summary>
''' Picks the given day in the calendar as soon as it shows (btnBirth opens it modally).
''' </summary>
Public Class CalendarPicker
    Implements IDisposable
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread's message loop, which keeps running inside a
    ''' modal dialog. That lets it pick a date while btnBirth's click is still waiting.
    ''' </summary>
    Private WithEvents Timer As New Timer() With {.Interval = 50}
    Private ReadOnly Picked As Date

    Public Sub New(ByVal day As Date)
        Picked = day
        Timer.Start()
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
        Dim calendar As galdavio.frmCalendar1 = galdavio.My.MyProject.Forms.frmCalendar1
        ' Nothing is picked until the calendar shows. Once a pick hides it, later ticks do
        ' nothing.
        If calendar.Visible Then calendar.PickDate(Picked)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stopping and disposing the timer ends the polling, so it cannot pick dates in later
        ' tests.
        Timer.Stop()
        Timer.Dispose()
    End Sub
End Class
