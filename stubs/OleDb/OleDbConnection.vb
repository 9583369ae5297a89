' Stand-in for the Jet 4.0 OLE DB provider's connection (System.Data.OleDb), which Mono does not
' implement. It opens the SQLite file named by the connection string's Data Source through
' Mono.Data.Sqlite; the password part is not checked.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim dataSource As String = ""
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    dataSource = pair(1).Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
                End If
            Next
            ' Jet refuses a missing file instead of making an empty one.
            Sqlite = New SqliteConnection("Data Source=" & dataSource & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

    End Class

End Namespace
