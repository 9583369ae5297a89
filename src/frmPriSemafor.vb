Imports System.Data.OleDb

''' <summary>
''' Steps through the OZNAKE rows of group 5, the light signals, showing each picture, question
''' and answer.
''' </summary>
Public Class frmPriSemafor
    ''' <summary>
    ''' Database file name, joined to Application.StartupPath in the load handler, so the data is
    ''' found beside the executable whatever the current directory is.
    ''' </summary>
    Private Const PutDoBaze As String = "L.mdb"
    Private Const PutDoSlika As String = "slike/"
    ''' <summary>
    ''' Filled once on load. prikazisliku and both navigation buttons read Tables(0), the table that
    ''' Fill adds.
    ''' </summary>
    Private sviPodaci As New DataSet
    ''' <summary>
    ''' Index into Tables(0).Rows of the row on show, starting at the first row. btnPrev and btnNext
    ''' keep it between 0 and Rows.Count - 1.
    ''' </summary>
    Private trenutniRecord As Integer = 0

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the group 5 rows and shows the first one. Any exception in the Try, such as a missing
    ''' database file, shows a box titled "plavo L" and closes the form.
    ''' ASignBrowserWithoutItsDataSaysSo looks for that title.
    ''' </summary>
    Private Sub frmPriSemafor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim dataAdapter As New OleDbDataAdapter
        Try
            Dim connection As New OleDbConnection _
                     ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
              Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DATABASE_PASSWORD_PLACEHOLDER;")
            connection.Open()
            Dim command As New OleDbCommand("Select * FROM OZNAKE WHERE grp_pit = 5", connection)
            dataAdapter.SelectCommand = command
            dataAdapter.Fill(sviPodaci)
            connection.Close()
            ' This call is inside the Try, so a missing picture file, which makes Image.FromFile
            ' throw, also ends in the error box and closes the form.
            prikazisliku()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
            Return
        End Try
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' At the first row a click does nothing, so the index never goes below 0.
        If trenutniRecord > 0 Then
            trenutniRecord = trenutniRecord - 1
            prikazisliku()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' The Tables.Count check covers a load that added no table. With 3 rows the index stops at
        ' 2, and further clicks leave the display unchanged.
        If sviPodaci.Tables.Count > 0 AndAlso trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord = trenutniRecord + 1
            prikazisliku()
        End If
    End Sub

    Private Sub prikazisliku()
        ' Returning on no table or no rows leaves the controls as they are, so
        ' Rows(trenutniRecord) is never read from an empty table.
        If (sviPodaci.Tables.Count = 0) Then Return
        If (sviPodaci.Tables(0).Rows.Count = 0) Then Return

        ' The picture file is "slike/" + sif_slike + ".qs", resolved against the current directory.
        Dim nazivSlike As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString & ".qs"
        ' For example, a sif_slike of 12 gives "slike/12.qs".
        picZnak.Image = Image.FromFile(nazivSlike)
        Me.txtOdgovor.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovor").ToString
        Me.txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("pitanje").ToString
    End Sub
End Class
