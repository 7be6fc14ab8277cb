' Stand-in for the Jet 4.0 OLE DB provider, which exists only on Windows (Mono's System.Data.OleDb
' throws "OleDb is not implemented"). It holds only the members the forms call and hands the work
' on to SQLite through Mono.Data.Sqlite: the .mdb file named in the connection string is an SQLite
' database. Declared in source, these classes win over System.Data.dll's of the same name.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String

        ''' <summary>An SQLite connection to the file named by Data Source, with "\" read as the path separator.</summary>
        Friend Function ToSqlite() As SqliteConnection
            Dim file As String = ""
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    file = pair(1).Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
                End If
            Next
            Return New SqliteConnection("Data Source=" & file)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Adapter = New SqliteDataAdapter(selectCommandText, selectConnection.ToSqlite())
        End Sub

        ''' <summary>Its Parameters fill the SQL's "?" marks by position; the names are ignored.</summary>
        Public ReadOnly Property SelectCommand As SqliteCommand
            Get
                Return Adapter.SelectCommand
            End Get
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Update(dataSet, srcTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Dim Builder As SqliteCommandBuilder

        Public Sub New()
        End Sub

        ''' <summary>Makes the adapter's insert, update and delete commands from its select.</summary>
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub
    End Class

End Namespace
