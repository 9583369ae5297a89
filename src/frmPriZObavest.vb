' Pages through the ZNAKOVI rows with kat_zna 3, showing each row's picture, sif_slike code and
' naziv. On load, sviPodaci is filled once from L.mdb beside the executable, and the first row is
' displayed. The Prev and Next handlers step trenutniRecord without leaving the row range, then
' call prikazisliku. If loading or the first display throws, the message is shown and the form
' closes.
Imports System.Data.OleDb

Public Class frmPriZObavest

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Const PutDoBaze As String = "L.mdb"
    Private Const PutDoSlika As String = "slike/"
    Private sviPodaci As New DataSet
    ''' <summary>
    ''' Position of the displayed row in sviPodaci.Tables(0).Rows, starting at 0 and never stepped
    ''' past either end.
    ''' </summary>
    Private trenutniRecord As Integer = 0

    Private Sub frmPriZObavest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim da As New OleDbDataAdapter
        Try
            Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            cn.Open()
            Dim cmd As New OleDbCommand("Select * FROM ZNAKOVI WHERE kat_zna = 3", cn)
            da.SelectCommand = cmd
            ' The filled rows become Tables(0) of sviPodaci, the table every other method reads.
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
        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord += 1
            prikazisliku()
        End If
    End Sub

    Private Sub prikazisliku()
        ' Both checks make an empty result show nothing, instead of failing when Rows(0) is read.
        If sviPodaci.Tables.Count > 0 Then
            If sviPodaci.Tables(0).Rows.Count > 0 Then
                ' The file name is built from sif_slike and ".qs" under slike, for example "7"
                ' becomes "slike/7.qs".
                Dim slika = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString & ".qs"
                picZnak.Image = Image.FromFile(slika)
                txtSlika.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString
                txtZnak.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("naziv").ToString
            End If
        End If
    End Sub

End Class
