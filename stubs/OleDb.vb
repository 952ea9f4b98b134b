' Stand-in for the Jet (Access) OLE DB provider, which Linux does not have. Only the members that
' the program calls are here; they hand the program's SQL unchanged to SQLite through
' Mono.Data.Sqlite, reading the Latin2.mdb file that the build makes from Latin2.sql.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String = ""

        ' The file named by Data Source, with the Windows path separator mapped to this system's.
        ' The Jet database password has no SQLite counterpart and is not used.
        Friend ReadOnly Property DataSource As String
            Get
                Dim builder As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
                Return CStr(builder("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        ' Each Fill opens and closes its own connection, so there is nothing to close here.
        Public Sub Close()
        End Sub

        Public Sub Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly selectCommandText As String
        Private ReadOnly selectConnection As OleDbConnection

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.selectCommandText = selectCommandText
            Me.selectConnection = selectConnection
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Using conn As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & selectConnection.DataSource & ";Read Only=True")
                Using adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, conn)
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            End Using
        End Function
    End Class
End Namespace
