' Shows the ZNAKOVI rows whose kat_zna is 4 one at a time, each as a picture with its sif_slike
' code and naziv. The load handler reads them once from L.mdb in the program's startup folder into
' sviPodaci and shows the first row. The Prev and Next buttons move trenutniRecord within the row
' range and call prikazisliku to redraw. A failure while loading, or while showing that first row,
' is reported in a message box and closes the form.
Imports System.Data.OleDb

Public Class frmPriZDopunski

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Const PutDoBaze As String = "L.mdb"
    Private Const PutDoSlika As String = "slike/"
    Private sviPodaci As New DataSet
    ''' <summary>
    ''' Index into sviPodaci.Tables(0).Rows of the row on screen; the Prev and Next handlers keep it
    ''' between 0 and the last row.
    ''' </summary>
    Private trenutniRecord As Integer = 0

    Private Sub frmPriZDopunski_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim da As New OleDbDataAdapter
        Try
            Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            cn.Open()
            Dim cmd As New OleDbCommand("Select * FROM ZNAKOVI WHERE kat_zna = 4", cn)
            da.SelectCommand = cmd
            ' Fill puts the result in the first table of sviPodaci, which every other method reads
            ' as Tables(0).
            da.Fill(sviPodaci)
            cn.Close()
            prikazisliku()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        If trenutniRecord > 0 Then
            trenutniRecord -= 1
            prikazisliku()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' With 5 rows the index stops at 4, so pressing Next on the last row changes nothing.
        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord += 1
            prikazisliku()
        End If
    End Sub

    Private Sub prikazisliku()
        If sviPodaci.Tables.Count > 0 Then
            If sviPodaci.Tables(0).Rows.Count > 0 Then
                ' The picture is the sif_slike value plus ".qs" in the slike folder, so "12" gives
                ' "slike/12.qs".
                Dim slika = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString & ".qs"
                picZnak.Image = Image.FromFile(slika)
                txtSlika.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString
                txtZnak.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("naziv").ToString
            End If
        End If
    End Sub

End Class
