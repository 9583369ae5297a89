' Stand-in for the Jet 4.0 OLE DB provider's data adapter (System.Data.OleDb), which Mono does not
' implement. Fill reads the select command's rows from SQLite into a DataSet.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter

        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return SelectCommand.FillInto(dataSet)
        End Function

    End Class

End Namespace
