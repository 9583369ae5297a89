' Displays the ZNAKOVI rows with kat_zna 2 one by one, each as a picture plus its sif_slike and
' naziv text. The Load handler reads them once into sviPodaci and shows row 0. The previous and
' next buttons step trenutniRecord inside the row range and call prikazisliku after each step.
Imports System.Data.OleDb

Public Class frmPriZZabrane

    'putdobaze i putdoslika
    Const PutDoBaze As String = "L.mdb"
    Const PutDoSlika As String = "slike/"

    Private sviPodaci As New DataSet
    ''' <summary>
    ''' Current position in Tables(0).Rows, held between 0 and Rows.Count - 1. Its initial 0 makes
    ''' Load display the first row.
    ''' </summary>
    Private trenutniRecord As Integer = 0

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Sub frmPriZZabrane_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' u load-u uzmi podatke i popuni vektor
        Dim da As New OleDbDataAdapter

        Try
            ' Building the path from StartupPath finds the database beside the executable. The
            ' picture folder, by contrast, resolves against the current directory.
            Dim oleCnn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                              "Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";" & _
                                              "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

            oleCnn.Open()

            Dim da_oleCmd As New OleDbCommand("Select * FROM ZNAKOVI WHERE kat_zna = 2", oleCnn)
            da.SelectCommand = da_oleCmd

            da.Fill(sviPodaci)

            oleCnn.Close()

            ' prikaži slike
            prikazisliku()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            ' An error in opening, querying or showing the first picture ends here with a message
            ' box and closes the form.
            Me.Close()
        End Try

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' prethodna slika
        If trenutniRecord > 0 Then
            trenutniRecord = trenutniRecord - 1
            prikazisliku()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' sljedeca slika
        If sviPodaci.Tables.Count > 0 AndAlso trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord = trenutniRecord + 1
            prikazisliku()
        End If
    End Sub

    Private Sub prikazisliku()
        If sviPodaci.Tables.Count > 0 AndAlso sviPodaci.Tables(0).Rows.Count > 0 Then
            ' The picture file is named by sif_slike plus ".qs", e.g. sif_slike 12 gives
            ' "slike/12.qs".
            Dim putimePrve As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString & ".qs"
            ' An exception from FromFile is caught only when this runs from Load. From the button
            ' handlers it propagates.
            picZnak.Image = Image.FromFile(putimePrve)
            txtSlika.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString
            txtZnak.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("naziv").ToString
        End If
    End Sub

End Class
