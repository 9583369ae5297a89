' Stand-in for the Jet 4.0 OLE DB provider's data reader (System.Data.OleDb), which Mono does not
' implement. It walks the rows that OleDbCommand read from SQLite.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader

        Private ReadOnly table As DataTable
        Private ReadOnly closeWith As OleDbConnection
        Private position As Integer = -1

        Friend Sub New(ByVal table As DataTable, ByVal closeWith As OleDbConnection)
            Me.table = table
            Me.closeWith = closeWith
        End Sub

        Public Function Read() As Boolean
            position += 1
            Return position < table.Rows.Count
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return table.Rows(position)(name)
            End Get
        End Property

        ' Under CommandBehavior.CloseConnection the connection closes with the reader.
        Public Sub Close()
            If closeWith IsNot Nothing Then closeWith.Close()
        End Sub

    End Class

End Namespace
