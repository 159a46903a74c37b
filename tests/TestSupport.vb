Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program reads and writes its files beside Application.StartupPath, which under the test
''' host is the host's folder; the files the build puts beside the program are copied there, and
''' the database is made anew from Patient.sql.
''' </summary>
Public Module TestSupport
    Public Sub FreshDatabase()
        Dim source As String = AppDomain.CurrentDomain.BaseDirectory
        For Each file As String In {"Patient.sql", "galdaviologo.jpg", "help-1.pdf"}
            IO.File.Copy(Path.Combine(source, file), Path.Combine(Application.StartupPath, file), True)
        Next
        IO.File.Delete(Path.Combine(Application.StartupPath, "Patient.mdb"))
    End Sub
End Module
