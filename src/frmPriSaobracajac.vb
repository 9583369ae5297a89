' Shows the rows of table OZNAKE whose grp_pit is 1, one record at a time. They are read once on
' load into a DataSet, and each record's picture, question and answer fill the form. The Prev and
' Next buttons move a shared row index within the first table and redraw through prikazisliku.
Imports System.Data.OleDb


Public Class frmPriSaobracajac
    Private Const PutDoBaze As String = "L.mdb"
    Private Const PutDoSlika As String = "slike/"
    Private sviPodaci As New DataSet
    ''' <summary>
    ''' Zero-based index into the first table's rows, kept between 0 and Rows.Count - 1 by the
    ''' button handlers.
    ''' </summary>
    Private trenutniRecord As Integer = 0

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Sub frmPriSaobracajac_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim dataAdapter As New OleDbDataAdapter
        Try
            ' The database file is looked up in the application's startup folder.
            Dim connection As New OleDbConnection _
                     ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
              Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DATABASE_PASSWORD_PLACEHOLDER;")
            connection.Open()
            Dim command As New OleDbCommand("Select * FROM OZNAKE WHERE grp_pit = 1", connection)
            'Kreiranje DataAdaptera i smestanje SELECT komande
            dataAdapter.SelectCommand = command
            'Sada, izvršavanje komande i dodavanje u DataSet
            dataAdapter.Fill(sviPodaci)
            connection.Close()
            ' Shows the first record, since trenutniRecord starts at 0.
            prikazisliku()
        Catch ex As Exception
            ' Any failure here is shown, and the window closes.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
            Return
        End Try
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        If trenutniRecord > 0 Then
            trenutniRecord = trenutniRecord - 1
            prikazisliku()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' With 5 rows the index stops at 4, so Next on the last record does nothing.
        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord = trenutniRecord + 1
            prikazisliku()
        End If
    End Sub

Private Sub prikazisliku()
    ' These guards leave the form blank on an empty result instead of indexing a missing row.
    If (sviPodaci.Tables.Count = 0) Then Return
    If (sviPodaci.Tables(0).Rows.Count = 0) Then Return

    ' The picture file is "slike/" + sif_slike + ".qs", e.g. code 12 gives slike/12.qs, resolved
    ' against the current directory rather than the startup folder.
    Dim nazivSlike As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString & ".qs"
    picZnak.Image = Image.FromFile(nazivSlike)
    Me.txtOdgovor.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovor").ToString
    Me.txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("pitanje").ToString
End Sub
End Class
