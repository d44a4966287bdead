' Stand-in for the Jet OLE DB provider, which has no build off Windows (Mono's own OleDb classes
' throw). It holds only what Module1 calls and hands the work on to Mono.Data.Sqlite, so here
' TSDB.mdb is an SQLite database. The .vbproj compiles it in when not building on Windows.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As New SqliteConnection

        ''' <summary>
        ''' Takes the Jet connection string and keeps its Data Source, the database file; a
        ''' missing file fails on Open, as under Jet, instead of being created empty.
        ''' </summary>
        Public WriteOnly Property ConnectionString As String
            Set(value As String)
                Dim jet As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                Dim path As String = CStr(jet("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
                Inner.ConnectionString = New SqliteConnectionStringBuilder With {.DataSource = path, .FailIfMissing = True}.ToString()
            End Set
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Inner = New SqliteDataAdapter(selectCommandText, selectConnection.Inner)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Inner.Fill(dataSet, srcTable)
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Inner.Update(dataSet, srcTable)
        End Function
    End Class

    ''' <summary>Makes the INSERT that the adapter's Update sends, from its SELECT.</summary>
    Public Class OleDbCommandBuilder
        Private ReadOnly Inner As SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            Inner = New SqliteCommandBuilder(adapter.Inner)
        End Sub
    End Class

End Namespace
