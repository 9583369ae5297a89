''' <summary>
''' Tests the data layer that the forms rely on. Query builds the program's own adapter, command and
''' connection by reflection from the valraNo assembly, and returns the first filled table; the
''' other test classes reuse it for expected values. One test clicks a pick in frmTBrojPSP and
''' compares the rebuilt Pitanja with test 3 of NovaFiks. Another checks that a statement on a
''' missing table throws.
''' </summary>
Public Class DatabaseTests

    ' The program's own OLE DB classes; System.Data's share their names.
    Friend Shared Function OleDb(ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(valraNo).Assembly.GetType("System.Data.OleDb." & name), args)
    End Function

    Friend Shared Function Query(ByVal sql As String) As DataTable
        Dim data As New DataSet
        Dim adapter As Object = OleDb("OleDbDataAdapter")
        ' These calls are late-bound on Object, because the types come from reflection. The
        ' connection starts closed, so Fill opens it and closes it again.
        adapter.SelectCommand = OleDb("OleDbCommand", sql, OleDb("OleDbConnection", [Global].ConnectionString))
        adapter.Fill(data)
        Return data.Tables(0)
    End Function

    <Fact>
    Sub APickRebuildsPitanjaWithJustThatTestsQuestionsNumberedFromOne()
        Dim picker = Open(Of frmTBrojPSP)()
        WithDialogs(Sub() Click(picker, "Button3"))
        picker.Close()

        ' Both sides are sorted, so only the set of sif_pit values and their repeats must match,
        ' not their order.
        Dim expected = Query("SELECT sif_pit FROM NovaFiks WHERE rb_fiksne = 3").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("sif_pit"))).OrderBy(Function(x) x)
        Dim rows = Query("SELECT * FROM Pitanja ORDER BY rb_pit").Rows.Cast(Of DataRow)().ToList()
        Assert.Equal(expected, rows.Select(Function(r) CInt(r("sif_pit"))).OrderBy(Function(x) x))
        ' In rb_pit order the numbers must run 1, 2, …, n; three rows must give 1, 2, 3.
        Assert.Equal(Enumerable.Range(1, rows.Count), rows.Select(Function(r) CInt(r("rb_pit"))))
        Assert.All(rows, Sub(r) Assert.False(CBool(r("odgovorio"))))
    End Sub

    <Fact>
    Sub AFailingStatementThrows()
        Dim conn As Object = OleDb("OleDbConnection", [Global].ConnectionString)
        conn.Open()
        Try
            Assert.ThrowsAny(Of Exception)(Sub() OleDb("OleDbCommand", "DROP TABLE NemaTakveTabele", conn).ExecuteNonQuery())
        Finally
            conn.Close()
        End Try
    End Sub

End Class
