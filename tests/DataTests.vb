Imports galdavio.PatientDataSet1TableAdapters

''' <summary>
''' The typed data sets and their table adapters over a fresh database.
''' </summary>
Public Class DataTests
    ''' <summary>
    ''' xUnit makes a new instance of the class for each Fact, so FreshDatabase runs before every
    ''' test and no test sees rows another one wrote.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
    End Sub

    <Fact>
    Public Sub EveryTableFillsFromAFreshDatabase()
        Dim data As New galdavio.PatientDataSet1()
        Dim language As New galdavio.PatientDataSet2()
        Dim merge As New galdavio.PatientMerge()
        ' Each Fill returns the count of rows it read: every patient and reading table starts
        ' empty, while the language table starts with exactly one row.
        Assert.Equal(0, New PatientTableAdapter().Fill(data.Patient))
        Assert.Equal(0, New BPTableAdapter().Fill(data.BP))
        Assert.Equal(0, New Temp1TableAdapter().Fill(data.Temp1))
        Assert.Equal(0, New Temp2TableAdapter().Fill(data.Temp2))
        Assert.Equal(0, New galdavio.PatientMergeTableAdapters.PatientTempTableAdapter().Fill(merge.PatientTemp))
        Assert.Equal(0, New galdavio.PatientMergeTableAdapters.BPTempTableAdapter().Fill(merge.BPTemp))
        Assert.Equal(1, New galdavio.PatientDataSet2TableAdapters.LanguageTableAdapter().Fill(language.Language))
        ' Each column of that one language row must hold non-empty text; the column name is the
        ' failure message.
        For Each column As DataColumn In language.Language.Columns
            Assert.False(String.IsNullOrEmpty(language.Language.Rows(0)(column).ToString()), column.ColumnName)
        Next
    End Sub

    <Fact>
    Public Sub PatientAndReadingsAreWrittenChangedDeletedAndReadBack()
        Dim data As New galdavio.PatientDataSet1()
        Dim patients As New PatientTableAdapter()
        Dim readings As New BPTableAdapter()
        ' Nothing in the first place leaves that column to its default; Update then sends the new
        ' patient row as an insert.
        data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        patients.Update(data.Patient)
        AddReading(data, "P1", "20250102", "0800", 120, 80, 60)
        AddReading(data, "P1", "20250103", "2000", 140, 90, 70)
        readings.Update(data.BP)

        ' A second data set reads back what the database stored, not the rows still held in memory
        ' by data.
        Dim back As New galdavio.PatientDataSet1()
        patients.Fill(back.Patient)
        readings.Fill(back.BP)
        Assert.Equal("Lee", back.Patient(0).Last_name)
        Assert.Equal(2, back.BP.Count)
        back.Patient(0).Last_name = "Li"
        back.BP(0).SYS = 125
        ' Delete only marks the row; the Update below sends the delete for it, while the changed
        ' name and SYS go as updates.
        back.BP(1).Delete()
        patients.Update(back.Patient)
        readings.Update(back.BP)

        ' data still holds its first rows, so the counts below hold only if these Fills empty the
        ' tables first, as generated table adapters do by default.
        patients.Fill(data.Patient)
        readings.Fill(data.BP)
        Assert.Equal("Li", data.Patient(0).Last_name)
        Assert.Equal(1, data.BP.Count)
        Assert.Equal(125, data.BP(0).SYS)
    End Sub

    <Fact>
    Public Sub YearlyAveragesCountOnePatientFromTheDateOn()
        ' The 2023 reading falls before the start date and P2 is another patient, so only P1's
        ' 2024 and 2025 readings count: 2024 averages (120+131)/2 = 125.5, (80+85)/2 = 82.5 and
        ' (60+65)/2 = 62.5; 2025 has one reading, 110.
        Dim data As New galdavio.PatientDataSet1()
        AddReading(data, "P1", "20231231", "0800", 200, 100, 90)
        AddReading(data, "P1", "20240101", "0800", 120, 80, 60)
        AddReading(data, "P1", "20240601", "0800", 131, 85, 65)
        AddReading(data, "P1", "20250101", "0800", 110, 70, 50)
        AddReading(data, "P2", "20240101", "0800", 180, 110, 99)
        Dim readings As New BPTableAdapter()
        readings.Update(data.BP)

        Dim years As New BPYEARTableAdapter()
        years.FillByFrom(data.BPYEAR, "P1", "20240101")
        Assert.Equal(2, data.BPYEAR.Count)
        Assert.Equal("2024", data.BPYEAR(0).YEAR)
        Assert.Equal(125.5, data.BPYEAR(0).avgSYS)
        Assert.Equal(82.5, data.BPYEAR(0).avgDIA)
        Assert.Equal(62.5, data.BPYEAR(0).avgPULSE)
        Assert.Equal(110.0, data.BPYEAR(1).avgSYS)
    End Sub

    Private Shared Sub AddReading(ByVal data As galdavio.PatientDataSet1, ByVal patient As String, ByVal day As String, ByVal time As String, ByVal sys As Integer, ByVal dia As Integer, ByVal pulse As Integer)
        ' YEAR and MONTH are cut from the yyyyMMdd day, so "20240601" gives "2024" and "06"; the
        ' row stays in memory until an adapter's Update.
        Dim row As galdavio.PatientDataSet1.BPRow = data.BP.NewBPRow()
        row.Patient_ID = patient
        row._DATE = day
        row.TIME = time
        row.SYS = sys
        row.DIA = dia
        row.PULSE = pulse
        row.YEAR = day.Substring(0, 4)
        row.MONTH = day.Substring(4, 2)
        data.BP.AddBPRow(row)
    End Sub
End Class
