' Stand-in for System.Data.OleDb, which Mono does not implement. It keeps the OLE DB names the
' program calls and hands the SQL to an SQLite file through Mono.Data.Sqlite: the Data Source of
' the Jet connection string names that file, and a missing file is made from Patient.sql beside it.
' Jet's "&" between strings is run as SQLite's "||".
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Friend ReadOnly Inner As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim source As String = ""
            For Each part As String In connectionString.Split(";"c)
                If part.Trim().StartsWith("Data Source=", StringComparison.OrdinalIgnoreCase) Then
                    source = part.Trim().Substring("Data Source=".Length).Replace("\"c, Path.DirectorySeparatorChar)
                End If
            Next
            Dim isNew As Boolean = Not File.Exists(source)
            Inner = New SqliteConnection("Data Source=" & source)
            If isNew Then
                Inner.Open()
                Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(Path.GetDirectoryName(source), "Patient.sql")), Inner)
                    cmd.ExecuteNonQuery()
                End Using
                Inner.Close()
            End If
        End Sub

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Friend ReadOnly Inner As New SqliteCommand()
        Private FConnection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Property Connection As OleDbConnection
            Get
                Return FConnection
            End Get
            Set(ByVal value As OleDbConnection)
                ' Setting Nothing throws here on value.Inner, unlike OleDbCommand, which accepts a
                ' null connection.
                FConnection = value
                Inner.Connection = value.Inner
            End Set
        End Property

        Public Property CommandText As String
            Get
                ' Reading the text back gives the converted SQL, with "||" for each "&" outside
                ' quotes, unlike OleDbCommand, which returns the text as it was set.
                Return Inner.CommandText
            End Get
            Set(ByVal value As String)
                Inner.CommandText = JetToSqlite(value)
            End Set
        End Property

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                ' The collection is SQLite's, not an OleDbParameterCollection as in
                ' System.Data.OleDb.
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub

        ' Jet joins strings with "&"; SQLite reads that as a bitwise and, so outside quoted text it
        ' becomes "||".
        Friend Shared Function JetToSqlite(ByVal sql As String) As String
            Dim sb As New Text.StringBuilder()
            Dim quoted As Boolean = False
            For Each c As Char In sql
                If c = "'"c Then quoted = Not quoted
                If c = "&"c AndAlso Not quoted Then sb.Append("||") Else sb.Append(c)
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Friend ReadOnly Inner As New SqliteDataAdapter()
        Private FSelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Property SelectCommand As OleDbCommand
            Get
                Return FSelectCommand
            End Get
            Set(ByVal value As OleDbCommand)
                ' Setting Nothing throws here, unlike OleDbDataAdapter, which accepts a null
                ' select command.
                FSelectCommand = value
                Inner.SelectCommand = value.Inner
            End Set
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Inner.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Inner.Update(dataTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    ' Makes the insert, update and delete commands of an adapter from its select command and the
    ' table's key, with parameters.
    Public Class OleDbCommandBuilder
        Private ReadOnly Inner As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Inner = New SqliteCommandBuilder(adapter.Inner)
        End Sub
    End Class

End Namespace
