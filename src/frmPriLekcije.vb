' On load, reads the LEKCIJE rows whose IDgrupa is '4' through oledbcon and writes each row's
' tekst into txtLekcija. Each row overwrites the one before it, so the last row read stays on
' screen.
Imports System.Data.OleDb

Public Class frmPriLekcije

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()

    End Sub

    Private Sub frmPriLekcije_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sSQL As String
        Dim dbCom As OleDbCommand
        Dim dbRec As OleDbDataReader
        sSQL = "SELECT * FROM LEKCIJE WHERE IDgrupa='4'"
        dbCom = New OleDbCommand(sSQL, oledbcon)

        oledbcon.Open()

        ' With CloseConnection, closing the reader also closes oledbcon, so it can be opened again
        ' on a later load.
        dbRec = dbCom.ExecuteReader(CommandBehavior.CloseConnection)
        Do While dbRec.Read
            txtLekcija.Text = dbRec.Item("tekst")
        Loop
        dbRec.Close()

    End Sub

End Class
