''' <summary>
''' Shows a fixed help notice: loading the form fills txtHelp with a hard-coded Serbian message, and
''' clicking btnZatvori closes the form, with no other state or input.
''' </summary>
Public Class frmHelp

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtHelp.Text = "Poštovani korisniče :: Sve do pojave naše nove verzije plavo L 5.0 možete da koristite aktuelne testove. Povremeno ćemo na sajtovima www.vozacki-portal.example i www.program-testovi.example objavljivati nove verzije koje ćete moći da preuzimate besplatno."

    End Sub

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub


End Class
