' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which exists on Windows only.
' It holds the System.Data.OleDb classes with only the members that ADOlookupadd calls, and hands
' the real work on to SQLite through Mono.Data.Sqlite; donor.mdb is an SQLite file made from
' donor.sql. ADOlookupadd compiles it in only when the build is not on Windows.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As Mono.Data.Sqlite.SqliteConnection

        ''' <summary>
        ''' Opens the file named by the Jet connection string's Data Source, with its backslashes
        ''' taken as this system's separator.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim jet As New Common.DbConnectionStringBuilder()
            jet.ConnectionString = connectionString
            Dim file As String = CStr(jet("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Connection = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As Mono.Data.Sqlite.SqliteCommand

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Command = New Mono.Data.Sqlite.SqliteCommand(commandText, connection.Connection)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As New Mono.Data.Sqlite.SqliteDataAdapter()

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public WriteOnly Property SelectCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Adapter.SelectCommand = value.Command
            End Set
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' Builds the adapter's insert command from its SelectCommand when Update needs it.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Dim builder As New Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Adapter)
        End Sub
    End Class

End Namespace
