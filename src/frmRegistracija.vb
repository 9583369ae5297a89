''' <summary>
''' A form that closes itself when btnZatvori is clicked; the program's start shows it as a modal
''' dialog.
''' </summary>
Public Class frmRegistracija

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

End Class
