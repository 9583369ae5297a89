Imports System.Data.OleDb
Public Class frmPriUredjaj

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every LEKCIJE row whose IDgrupa is the text '2' is read, and each one overwrites txtUredjaj,
    ''' so the box ends with the last row's tekst.
    ''' </summary>
    Private Sub frmPriUredjaj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sql As String, cmd As OleDb.OleDbCommand, dr As OleDbDataReader
        sql = "SELECT * FROM LEKCIJE WHERE IDgrupa='2'"
        cmd = New OleDb.OleDbCommand(sql, oledbcon)
        oledbcon.Open()
        ' CloseConnection makes dr.Close also close oledbcon, so the next Open can succeed.
        dr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        ' With no rows the loop never runs and the box keeps its designer text.
        Do While dr.Read
            txtUredjaj.Text = dr.Item("tekst")
        Loop
        dr.Close()
    End Sub
End Class
