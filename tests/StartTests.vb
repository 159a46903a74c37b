''' <summary>
''' The start: the main window titled from the Language table, with the patients listed,
''' and its three pages open without an error.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowStartsTitledWithThePatientsListed()
        FreshDatabase()
        Dim data As New galdavio.PatientDataSet1()
        data.Patient.Rows.Add(Nothing, "Ann.Lee", "P1", "Ann", "Lee")
        data.Patient.Rows.Add(Nothing, "Bo.Kim", "P2", "Bo", "Kim")
        Call New galdavio.PatientDataSet1TableAdapters.PatientTableAdapter().Update(data.Patient)

        Dim main As galdavio.frmMain = StartMainForm(keepDatabase:=True)
        Assert.Equal("Blood Pressure Manager", main.Text)
        Assert.Equal(2, main.PatientDataGridView.Rows.Count)
        Assert.Equal("P1", main.Patient_IDTextBox.Text)
        Assert.Equal("Ann", main.First_nameTextBox.Text)
        Using answer As New DialogAnswerer(DialogResult.OK)
            main.btnGraph.PerformClick()
            main.btnTable.PerformClick()
            main.btnPatient.PerformClick()
            Assert.Empty(answer.Seen)
        End Using
        CloseMainForm()
    End Sub
End Class
