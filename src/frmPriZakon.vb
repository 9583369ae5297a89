' Shows fixed descriptions of the vehicle categories and, on request, loads a rich-text handbook
' into RTFBox. The texts are filled in on load, and the RTF box stays empty until the button is
' pressed.
Imports System.Data.OleDb
Public Class frmPriZakon

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Sub frmPriZakon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each of the five text boxes holds one category's text. They are only set here, so they
        ' are reset every time the form opens.
        txtZakon1.Text = "A - U obuku za A kategoriju mogu se uključiti lica sa navršenih 15 godina života. Osobe mogu polagati vozački ispit i dobiti vozačku dozvolu sa navršenih 16 godina."
        txtZakon2.Text = "B-C B: vozač putničkog motornog vozila do 9 sedišta i teretnog do 3,5 t; C : vozač teretnog vozila preko 3,5 t"
        txtZakon3.Text = "D - Kategorija D obuhvata obuku za vozača autobusa. "

        txtZakon4.Text = "E - Kategorija E obuhvata obuku za vozača motornog vozila sa odgovarajućim priključnim vozilom - prikolicom. "
        txtZakon5.Text = "Traktor - U obuku za vozača traktora mogu se uključiti lica sa navršenih 15 godina života. Osobe mogu polagati vozački ispit sa 16 godina."

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The path is built from the startup folder, so the file must sit beside the
            ' executable. Any load failure is caught and reported as an installation error.
            Me.RTFBox.LoadFile(Application.StartupPath + "\NoveKategorije.RTF")
        Catch ex As Exception
            MsgBox("Ne postoji Prirucnik! Greška u instalaciji programa!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "plavo L")
        End Try
    End Sub
End Class
