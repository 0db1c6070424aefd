' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' The program's OleDb.* names bind to this top-level namespace; each class hands the SQL, as it
' is, to SQLite through Mono.Data.Sqlite, on the file that the connection string's Data Source
' names. Only the members that the program calls are here.
Namespace OleDb

    Public Class OleDbConnection
        Private _connectionString As String
        Friend ReadOnly Sqlite As New SqliteConnection()

        ''' <summary>
        ''' Keeps the Jet connection string; SQLite opens its Data Source, with backslashes as
        ''' folder separators and |DataDirectory| as the program's folder, and never creates it.
        ''' </summary>
        Public Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                Dim jet As New Common.DbConnectionStringBuilder()
                jet.ConnectionString = value
                Dim file As String = jet("Data Source")
                file = file.Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory)
                Dim builder As New SqliteConnectionStringBuilder()
                builder.DataSource = file.Replace("\", "/")
                builder.FailIfMissing = True
                Sqlite.ConnectionString = builder.ConnectionString
            End Set
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Sqlite = New SqliteDataAdapter(selectCommandText, selectConnection.Sqlite)
        End Sub

        Public ReadOnly Property SelectCommand() As SqliteCommand
            Get
                Return Sqlite.SelectCommand
            End Get
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataRows() As DataRow) As Integer
            Return Sqlite.Update(dataRows)
        End Function
    End Class

    ''' <summary>Gives the adapter the INSERT, UPDATE and DELETE commands for its SELECT.</summary>
    Public Class OleDbCommandBuilder
        Private ReadOnly Sqlite As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Sqlite = New SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class

End Namespace
