' Stand-in for the Access database engine behind System.Data.OleDb, which Mono does not
' implement. It is compiled in off Windows only, and takes the place of the framework's classes
' with only the members the program calls. The SQL goes unchanged to SQLite through
' Mono.Data.Sqlite, on the file named by Data Source in the connection string.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend Connection As SqliteConnection

        ''' <summary>
        ''' Only Data Source is read. A backslash in its path stands for the platform's separator,
        ''' and a missing file fails to open, as with the Access engine.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim Keys As New DbConnectionStringBuilder
            Keys.ConnectionString = connectionString
            Dim Builder As New SqliteConnectionStringBuilder
            Builder.DataSource = Replace(Keys("Data Source"), "\", IO.Path.DirectorySeparatorChar)
            Builder.FailIfMissing = True
            Connection = New SqliteConnection(Builder.ConnectionString)
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Connection.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Friend Function Command() As SqliteCommand
            Command = New SqliteCommand(CommandText, Connection.Connection)
            For Each Value In Parameters.Values
                Command.Parameters.AddWithValue(Nothing, Value)
            Next
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader With {.Reader = Command().ExecuteReader()}
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Command().ExecuteNonQuery()
        End Function
    End Class

    ''' <summary>
    ''' OLE DB binds the ? markers by position, so the names are not kept.
    ''' </summary>
    Public Class OleDbParameterCollection
        Friend Values As New List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataReader
        Friend Reader As SqliteDataReader

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Reader(name)
            End Get
        End Property

        Public Sub Close()
            Reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return New SqliteDataAdapter(SelectCommand.Command()).Fill(dataSet)
        End Function
    End Class

End Namespace
