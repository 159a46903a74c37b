''' <summary>
''' The table page's filters, averages, comment panel and deleting, and help and quit, for patient
''' P1 with GraphTableTests.Readings (in date order: 120/80/60 at 08:00, 141/90/71 at 20:00,
''' 165/105/90 at 07:30, 110/70/55 at 19:30).
''' </summary>
Public Class GraphTableTableTests
    Private Shared Function Shown(ByVal main As galdavio.frmMain) As String
        ' Column 3 of each grid row, in grid order, joined by commas; GridAndFile compares it with
        ' the stored SYS values.
        Return String.Join(",", main.BPDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(3).Value.ToString()))
    End Function

    Private Shared Function Averages(ByVal main As galdavio.frmMain) As String
        ' Minimum, maximum and average for SYS, DIA and PULSE, as three groups joined by "|".
        Return String.Join("|", {main.labSYSmin2.Text & " " & main.labSYSmax2.Text & " " & main.labSYSaver2.Text,
                                 main.labDIAmin2.Text & " " & main.labDIAmax2.Text & " " & main.labDiaaver2.Text,
                                 main.labPULmin2.Text & " " & main.labPULmax2.Text & " " & main.labPULaver2.Text})
    End Function

    <Fact>
    Public Sub GridFiltersByHoursMorningAndEvening()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        main.btnTable.PerformClick()
        Assert.Equal("120,141,165,110", Shown(main))
        ' Choosing both hours also checks rdoTime3; 20:00 is kept, so the end hour counts
        ' inclusively, while 07:30 falls before 08 and is dropped.
        main.ComboBox9.SelectedIndex = main.ComboBox9.Items.IndexOf("08")
        main.ComboBox11.SelectedIndex = main.ComboBox11.Items.IndexOf("20")
        Assert.True(main.rdoTime3.Checked)
        Assert.Equal("120,141,110", Shown(main))
        main.rdoNone4.Checked = True
        Assert.Equal("120,141,165,110", Shown(main))
        ' Morning keeps 08:00 and 07:30, evening keeps 20:00 and 19:30.
        main.rdoMorning2.Checked = True
        Assert.Equal("120,165", Shown(main))
        main.rdoEvening2.Checked = True
        Assert.Equal("141,110", Shown(main))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub HourRangeRefusesAStartAfterTheEnd()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        main.btnTable.PerformClick()
        ' With only the end hour set to 10, the 08:00 and 07:30 readings remain.
        main.ComboBox11.SelectedIndex = main.ComboBox11.Items.IndexOf("10")
        Assert.Equal("120,165", Shown(main))
        Using answer As New DialogAnswerer(DialogResult.OK)
            main.ComboBox9.SelectedIndex = main.ComboBox9.Items.IndexOf("11")
            ' A seen dialog is recorded with its caption first, so exactly one dialog captioned
            ' Range is shown, and the grid below keeps the filter set before.
            Assert.StartsWith("Range|", answer.Seen.Single())
        End Using
        Assert.Equal("120,165", Shown(main))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub AveragesOfTheChosenRowsAllRowsAndNone()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        main.btnTable.PerformClick()
        main.rdoAvg.Checked = True
        ' cboTo index 1 with cboFrom untouched picks the first two rows.
        main.cboTo.SelectedIndex = 1
        ' The grid takes the chosen rows when it paints (RowPrePaint).
        main.BPDataGridView.Refresh()
        main.btnAvg.PerformClick()
        ' Rows 1 and 2: SYS 130.5 and PULSE 65.5 are rounded half away from zero.
        Assert.Equal("120 141 131|80 90 85|60 71 66", Averages(main))
        main.rdoAvgAll.Checked = True
        main.BPDataGridView.Refresh()
        main.btnAvg.PerformClick()
        ' All four rows: SYS 536/4 = 134, DIA 345/4 = 86.25 shown as 86, PULSE 276/4 = 69.
        Assert.Equal("110 165 134|70 105 86|55 90 69", Averages(main))
        main.rdoNone3.Checked = True
        ' rdoNone3 zeroes the labels at once; the selection is cleared only after the grid paints
        ' again.
        Assert.Equal("0 0 0|0 0 0|0 0 0", Averages(main))
        main.BPDataGridView.Refresh()
        Assert.Equal(0, main.BPDataGridView.SelectedRows.Count)
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub AverageRowRangeRefusesAStartAfterTheEnd()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        main.btnTable.PerformClick()
        main.rdoAvg.Checked = True
        main.cboTo.SelectedIndex = 2
        Using answer As New DialogAnswerer(DialogResult.OK)
            ' From index 3 after To index 2 is refused with one dialog, so the range stays from
            ' the first row through index 2.
            main.cboFrom.SelectedIndex = 3
            Assert.Single(answer.Seen)
        End Using
        main.BPDataGridView.Refresh()
        main.btnAvg.PerformClick()
        ' Rows 1 to 3: SYS 426/3 = 142, DIA 275/3 = 91.67 shown as 92, PULSE 221/3 = 73.67 shown
        ' as 74.
        Assert.Equal("120 165 142|80 105 92|60 90 74", Averages(main))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub SelectAllNothingAndAllStatisticsOfThePatient()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        main.btnTable.PerformClick()
        ' The designer keeps these hidden and nothing in the program shows them.
        main.pnlSelect.Visible = True
        main.Button13.Visible = True
        main.btnSelAll.PerformClick()
        main.BPDataGridView.Refresh()
        Assert.Equal(4, main.BPDataGridView.SelectedRows.Count)
        main.btnSelNothing.PerformClick()
        main.BPDataGridView.Refresh()
        Assert.Equal(0, main.BPDataGridView.SelectedRows.Count)
        main.rdoMorning2.Checked = True
        ' Button13 ignores the morning filter: its values match all four readings, not 120 and 165
        ' alone.
        main.Button13.PerformClick()
        Assert.Equal("110 165 134|70 105 86|55 90 69", Averages(main))
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub TableCommentPanelOpensWithTheDateRangeAndCloses()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        main.btnTable.PerformClick()
        main.tbFrom2.Text = "2025/01/07"
        main.Button18.Visible = True
        ' Button18 toggles Panel12: the first click shows it with tbFrom2's date copied to
        ' labFrom2, the second hides it.
        main.Button18.PerformClick()
        Assert.True(main.Panel12.Visible)
        Assert.Equal("2025/01/07", main.labFrom2.Text)
        main.Button18.PerformClick()
        Assert.False(main.Panel12.Visible)
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub DeletesOneReadingThenARangeOfThem()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        main.btnTable.PerformClick()
        Dim dialog As galdavio.deleteDlg = galdavio.My.MyProject.Forms.deleteDlg
        ' pick is read each time the handler runs, so assigning it again before the second click
        ' changes what that delete chooses.
        Dim pick As Action(Of galdavio.deleteDlg) = Nothing
        ' The dialog is kept and shown again for the second delete; Shown is raised only the first time.
        AddHandler dialog.VisibleChanged, Sub()
                                              ' VisibleChanged fires on hiding too; only the
                                              ' showing answers Yes to the confirmation and clicks
                                              ' Delete.
                                              If Not dialog.Visible Then Exit Sub
                                              Using answer As New DialogAnswerer(DialogResult.Yes)
                                                  pick(dialog)
                                                  dialog.btnDelete.PerformClick()
                                              End Using
                                          End Sub
        pick = Sub(d)
                   d.rbOne.Checked = True
                   d.cboOne.SelectedIndex = 1
               End Sub
        main.Button26.PerformClick()
        ' Index 1 is the second reading, 141; grid and database both lose it.
        Assert.Equal("120,165,110", GridAndFile(main))

        pick = Sub(d)
                   d.rbFrom.Checked = True
                   d.cboFrom.SelectedIndex = 1
                   d.cboTo.SelectedIndex = 2
               End Sub
        main.Button26.PerformClick()
        ' Indices 1 to 2 of the three left are 165 and 110, leaving 120.
        Assert.Equal("120", GridAndFile(main))
        CloseMainForm()
    End Sub

    Private Shared Function GridAndFile(ByVal main As galdavio.frmMain) As String
        Dim stored As New galdavio.PatientDataSet1()
        ' A new adapter reads the database, so the grid must match what was stored, row for row.
        Call New galdavio.PatientDataSet1TableAdapters.BPTableAdapter().Fill(stored.BP)
        Assert.Equal(Shown(main), String.Join(",", stored.BP.Rows.Cast(Of DataRow)().Select(Function(r) r("SYS").ToString())))
        Return Shown(main)
    End Function

    ''' <summary>
    ''' Help hands the help file to the desktop's opener: here an xdg-open first on PATH that
    ''' writes down its argument.
    ''' </summary>
    <Fact>
    Public Sub HelpHandsTheHelpFileToTheOpener()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "galdavio-opener")).FullName
        Dim handed As String = IO.Path.Combine(folder, "handed.txt")
        ' A file left by an earlier run would otherwise satisfy the wait below.
        IO.File.Delete(handed)
        ' echo adds a newline after the path, which the wait uses to tell that the write is
        ' complete.
        IO.File.WriteAllText(IO.Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & handed & """" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "xdg-open")).WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes first on PATH so this script is found before any other xdg-open; PATH is
        ' restored in Finally even if the assertion fails.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            main.btnHelp.PerformClick()
            ' The opener runs apart from the test, so this polls up to 100 times at 50 ms, about
            ' five seconds.
            For i As Integer = 1 To 100
                If IO.File.Exists(handed) AndAlso IO.File.ReadAllText(handed).EndsWith(vbLf) Then Exit For
                Threading.Thread.Sleep(50)
            Next
            Assert.Equal(IO.Path.Combine(Application.StartupPath, "help-1.pdf") & vbLf, IO.File.ReadAllText(handed))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub HelpSaysWhenThereIsNoHelpFile()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        ' With help-1.pdf gone, Help shows one OK dialog captioned galdavio.
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "help-1.pdf"))
        Using answer As New DialogAnswerer(DialogResult.OK)
            main.btnHelp.PerformClick()
            Assert.Equal({"galdavio|OK|The help file cannot be opened."}, answer.Seen)
        End Using
        CloseMainForm()
    End Sub

    <Fact>
    Public Sub QuitAsksFirstAndClosesOnlyOnYes()
        Dim main As galdavio.frmMain = GraphTableTests.StartWithReadings()
        Using answer As New DialogAnswerer(DialogResult.No)
            ' No keeps the form shown after the dialog captioned Quit; Yes then hides it.
            main.btnQuit.PerformClick()
            Assert.StartsWith("Quit|", answer.Seen.Single())
        End Using
        Assert.True(main.Visible)
        Using answer As New DialogAnswerer(DialogResult.Yes)
            main.btnQuit.PerformClick()
        End Using
        Assert.False(main.Visible)
        CloseMainForm()
    End Sub
End Class
