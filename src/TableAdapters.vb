Imports System.Data.OleDb

''' <summary>
''' What the table adapters below share: Patient.mdb beside the program, opened through OleDb
''' with the connection string the forms use, a Fill that empties the table first while
''' ClearBeforeFill is set, and an Update whose commands are built from the table's key.
''' </summary>
Public MustInherit Class JetTableAdapter
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Set this to False to add the rows of several Fill calls to one table instead of replacing
    ''' them.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    ''' <summary>
    ''' A new connection is made on each call. Patient.mdb is found through Application.StartupPath,
    ''' so it must sit beside the executable. The Jet 4.0 provider runs only in a 32-bit process.
    ''' </summary>
    Protected Shared Function NewConnection() As OleDbConnection
        Return New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Patient.mdb")
    End Function

    ''' <summary>
    ''' The values are added in order as unnamed parameters. OleDb binds them by position to the "?"
    ''' marks in sql, so their order must match the query. The result is the number of rows that
    ''' Fill added.
    ''' </summary>
    Protected Function FillWith(ByVal dataTable As DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using connection As OleDbConnection = NewConnection(), adapter As New OleDbDataAdapter(sql, connection)
            For Each value As Object In values
                adapter.SelectCommand.Parameters.AddWithValue(Nothing, value)
            Next
            ' The table is emptied before the query runs, so a failing Fill leaves it empty rather
            ' than holding the old rows.
            If ClearBeforeFill Then dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Using
    End Function

    ''' <summary>
    ''' The builder only needs to exist while Update runs. It generates the insert, update and
    ''' delete commands from the select's schema, so sql must return the key column. The result is
    ''' the number of rows that were written.
    ''' </summary>
    Protected Function UpdateWith(ByVal dataTable As DataTable, ByVal sql As String) As Integer
        Using connection As OleDbConnection = NewConnection(), adapter As New OleDbDataAdapter(sql, connection)
            Dim builder As New OleDbCommandBuilder(adapter)
            Return adapter.Update(dataTable)
        End Using
    End Function
End Class

Namespace PatientDataSet1TableAdapters

    Public Class PatientTableAdapter
        Inherits JetTableAdapter
        Public Function Fill(ByVal dataTable As PatientDataSet1.PatientDataTable) As Integer
            ' Ordering by ID keeps row positions stable between loads.
            Return FillWith(dataTable, "SELECT * FROM Patient ORDER BY ID")
        End Function
        Public Function Update(ByVal dataTable As PatientDataSet1.PatientDataTable) As Integer
            ' This select only gives the builder the table's columns, so it needs no order or
            ' filter.
            Return UpdateWith(dataTable, "SELECT * FROM Patient")
        End Function
    End Class

    Public Class BPTableAdapter
        Inherits JetTableAdapter
        Public Function Fill(ByVal dataTable As PatientDataSet1.BPDataTable) As Integer
            ' DATE and TIME are zero-padded text, so this sort is chronological. ID orders
            ' readings taken at the same minute.
            Return FillWith(dataTable, "SELECT * FROM BP ORDER BY [DATE], [TIME], ID")
        End Function
        Public Function Update(ByVal dataTable As PatientDataSet1.BPDataTable) As Integer
            Return UpdateWith(dataTable, "SELECT * FROM BP")
        End Function
    End Class

    ''' <summary>
    ''' Temp1 and Temp2 have Fill only, so changes to them are never written back.
    ''' </summary>
    Public Class Temp1TableAdapter
        Inherits JetTableAdapter
        Public Function Fill(ByVal dataTable As PatientDataSet1.Temp1DataTable) As Integer
            Return FillWith(dataTable, "SELECT * FROM Temp1")
        End Function
    End Class

    Public Class Temp2TableAdapter
        Inherits JetTableAdapter
        Public Function Fill(ByVal dataTable As PatientDataSet1.Temp2DataTable) As Integer
            Return FillWith(dataTable, "SELECT * FROM Temp2")
        End Function
    End Class

    Public Class BPYEARTableAdapter
        Inherits JetTableAdapter
        ''' <summary>One patient's yearly averages from a yyyyMMdd date on, up to another where one is given.</summary>
        Public Function FillByFrom(ByVal dataTable As PatientDataSet1.BPYEARDataTable, ByVal patientId As String, ByVal fromDate As String, Optional ByVal toDate As String = "99999999") As Integer
            ' The parameters bind in order: patient, from, to. The default "99999999" is not less
            ' than any eight-digit date text, so omitting toDate leaves the range open. Example:
            ' FillByFrom(t, id, "20200101") gives one row per YEAR from 2020 on, each holding SYS,
            ' DIA and PULSE averages.
            Return FillWith(dataTable, "SELECT [YEAR], AVG(SYS) AS avgSYS, AVG(DIA) AS avgDIA, AVG(PULSE) AS avgPULSE FROM BP WHERE Patient_ID = ? AND [DATE] >= ? AND [DATE] <= ? GROUP BY [YEAR] ORDER BY [YEAR]", patientId, fromDate, toDate)
        End Function
    End Class

End Namespace

Namespace PatientDataSet2TableAdapters

    Public Class LanguageTableAdapter
        Inherits JetTableAdapter
        Public Function Fill(ByVal dataTable As PatientDataSet2.LanguageDataTable) As Integer
            ' Form2 stores a row position of this table as the language setting, so this ID order
            ' decides which language a saved index picks.
            Return FillWith(dataTable, "SELECT * FROM [Language] ORDER BY ID")
        End Function
    End Class

End Namespace

Namespace PatientMergeTableAdapters

    Public Class PatientTempTableAdapter
        Inherits JetTableAdapter
        Public Function Fill(ByVal dataTable As PatientMerge.PatientTempDataTable) As Integer
            Return FillWith(dataTable, "SELECT * FROM PatientTemp ORDER BY ID")
        End Function
    End Class

    Public Class BPTempTableAdapter
        Inherits JetTableAdapter
        Public Function Fill(ByVal dataTable As PatientMerge.BPTempDataTable) As Integer
            Return FillWith(dataTable, "SELECT * FROM BPTemp ORDER BY ID")
        End Function
    End Class

End Namespace
