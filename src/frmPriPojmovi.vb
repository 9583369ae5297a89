''' <summary>
''' Shows the OsnovniPojmovi.RTF file from the program's startup folder in a rich text box, and
''' reports a missing-manual error if loading fails.
''' </summary>
Public Class frmPriPojmovi

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Sub frmPriPojmovi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            rtfBox.LoadFile(Application.StartupPath & "\" & "OsnovniPojmovi.RTF")
        Catch ex As Exception
            MsgBox("Ne postoji Prirucnik! Greška u instalaciji programa!", MsgBoxStyle.Critical, "plavo L")
        End Try
    End Sub


End Class
