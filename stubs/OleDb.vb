' Stand-in for Microsoft's OleDb provider, which Mono does not implement and whose Jet engine
' does not exist here. It hands the SQL on unchanged to SQLite through Mono.Data.Sqlite, binds
' parameters by position whatever their names (OLE DB "?" style), and maps the connection
' string's Data Source (C:\Gym\Gym.mdb) to $OLEDB_ROOT/Gym/Gym.mdb, an SQLite file.
' Only the members the program calls are here.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Inner As SqliteConnection

        Public Sub New(connectionString As String)
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = connectionString
            Dim source As String = b("Data Source")
            If source.Length > 1 AndAlso source(1) = ":"c Then source = source.Substring(2)
            Inner = New SqliteConnection("Data Source=" & Environment.GetEnvironmentVariable("OLEDB_ROOT") & source.Replace("\"c, "/"c))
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
    End Class

    Public Class OleDbCommand
        Friend Inner As SqliteCommand

        Public Sub New(sql As String, connection As OleDbConnection)
            Inner = New SqliteCommand(sql, connection.Inner)
            Parameters = New OleDbParameterCollection(Inner)
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Inner.ExecuteReader())
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly command As SqliteCommand

        Friend Sub New(command As SqliteCommand)
            Me.command = command
        End Sub

        ' The name is dropped: an unnamed parameter binds to the next "?" by position.
        Public Sub AddWithValue(parameterName As String, value As Object)
            command.Parameters.Add(New SqliteParameter With {.Value = value})
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly inner As SqliteDataAdapter

        Public Sub New(command As OleDbCommand)
            inner = New SqliteDataAdapter(command.Inner)
        End Sub

        Public Function Fill(dataSet As DataSet, tableName As String) As Integer
            Return inner.Fill(dataSet, tableName)
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return inner.Fill(dataTable)
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(inner As SqliteDataReader)
            Me.inner = inner
            ' Taken before any Read: OLE DB keeps reporting rows after the last one is read.
            HasRows = inner.HasRows
        End Sub

        Public ReadOnly Property HasRows As Boolean

        Public Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Sub Close()
            inner.Close()
        End Sub

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return inner(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return inner(index)
            End Get
        End Property
    End Class

End Namespace
