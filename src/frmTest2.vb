' Rebuilds the Pitanja table in the Access file beside the executable, then opens frmTest2010 on
' the result. One click runs six SQL commands in order on one connection: clear, drop, recreate
' from PitanjaStrukt, add an auto-number primary key, then copy in the testovi rows listed in
' NovaFiks for the chosen test. Any failure shows the message and stays on this form.
Imports System.Data.OleDb
Public Class frmTest2


    Dim conn As OleDb.OleDbConnection
    Dim conn2 As OleDb.OleDbConnection
    Dim Adapter As New OleDbDataAdapter
    ''' <summary>
    ''' Joined to Application.StartupPath, so the database must sit in the program's folder.
    ''' </summary>
    Const PutDoBaze As String = "L.mdb"
    Dim nBrojTesta As Integer

    Private Sub btnStart_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                                Handles btnStart.Click
        Dim objCmd As OleDbCommand, objCmd1 As OleDbCommand, objCmd2 As OleDbCommand, _
            objCmd3 As OleDbCommand, objCmd4 As OleDbCommand, _
            objCmd5 As OleDbCommand, objCmd6 As OleDbCommand
        Dim query As String
        Dim query1 As String
        Dim query2 As String
        Dim query3 As String
        Dim query4 As String
        Dim query6 As String
        ' Set on every click, so NovaFiks is always filtered on rb_fiksne = 47.
        nBrojTesta = 47
        Try
            conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "" &
                            "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()

            'brisi sadrzaj tabele pitanja
            query = "DELETE * FROM PITANJA"

            ' The drop must come before SELECT INTO, which creates Pitanja and fails if it still
            ' exists.
            query3 = "DROP TABLE Pitanja"

            'prepisi pitanja iz tabele kreiranu naprijed
            query4 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"

            'dodadi COUNTER kolonu
            query1 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            'dodadi primary key na newly added coloumn
            query2 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            'napuni tabelu
            query6 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
                   & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc" _
                   & "  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" _
                   & nBrojTesta & ")"

            objCmd = New OleDbCommand(query, conn)
            objCmd2 = New OleDbCommand(query3, conn)
            objCmd3 = New OleDbCommand(query4, conn)
            objCmd4 = New OleDbCommand(query1, conn)
            objCmd5 = New OleDbCommand(query2, conn)
            objCmd6 = New OleDbCommand(query6, conn)
            ' The order is needed: the counter column must exist before it becomes the key, and
            ' the insert runs last so its rows get rb_pit values.
            objCmd.ExecuteNonQuery()
            objCmd2.ExecuteNonQuery()
            objCmd3.ExecuteReader()
            objCmd4.ExecuteScalar()
            objCmd5.ExecuteScalar()
            ' If NovaFiks has no rows for this test, nothing is inserted and no error is raised.
            objCmd6.ExecuteReader()
            conn.Close()

        Catch ex As Exception
            ' Steps already run are not undone, because no transaction wraps them.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try

        ' Opens only when the rebuild succeeded, since the Catch above shows the error and leaves.
        Dim frm As New frmTest2010
        frm.ShowDialog()

    End Sub

    Private Sub btnZatvori_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnZatvori.Click
        Me.Close()

    End Sub

End Class
