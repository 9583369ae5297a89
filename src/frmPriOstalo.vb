' Loads the OZNAKE rows whose grp_pit is 3 or 9 into a DataSet when the form opens, then shows one
' row at a time as a picture plus its question and answer text. The shared trenutniRecord index
' picks the row. The Prev and Next handlers move it within bounds and call prikazisliku to redraw.
' Load must fill the DataSet before anything can be displayed.
Imports System.Data.OleDb

Public Class frmPriOstalo
    '------------------------------------------------------------------
    Const PutDoBaze = "L.mdb"
    ''' <summary>
    ''' This is a relative path, so Image.FromFile resolves it against the current working
    ''' directory, while the database path is built from Application.StartupPath.
    ''' </summary>
    Const PutDoSlika = "slike/"
    ''' <summary>
    ''' This is filled once in Load, and Tables(0) holds the query result; it stays without tables
    ''' if Load fails.
    ''' </summary>
    Dim sviPodaci As New DataSet
    '-------------------------------------------------------------------
    Dim trenutniRecord As Integer = 0

    '-------------------------------------------------------------------
    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub
    '-------------------------------------------------------------------
    Private Sub frmPriOstalo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ad As New OleDbDataAdapter
        Dim confBaze As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";" & _
            "Jet OLEDB:Database Password=DB_PASSWORD;"

        Try
            Dim vez As New OleDbConnection(confBaze)
            vez.Open()
            Dim naredba As New OleDbCommand("Select * FROM OZNAKE WHERE grp_pit=3 OR grp_pit=9", vez)
            ad.SelectCommand = naredba
            ad.Fill(sviPodaci)
            vez.Close()
            ' This shows row 0 straight after the fill.
            prikazisliku()
        Catch ex As Exception
            ' A failure while opening, querying or showing the first picture ends up here and
            ' closes the form.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try
    End Sub
    '-------------------------------------------------------------------
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        If trenutniRecord > 0 Then
            trenutniRecord -= 1
            prikazisliku()
        End If

    End Sub
    '-----------------------------------------------------------------------
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' The table count check covers a failed load; with 5 rows the index stops at 4.
        If sviPodaci.Tables.Count > 0 AndAlso trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord += 1
            prikazisliku()
        End If
    End Sub
    '----------------------------------------------------------------------------
    Private Sub prikazisliku()
        ' If the result is empty, the controls are left unchanged.
        If sviPodaci.Tables.Count > 0 AndAlso sviPodaci.Tables(0).Rows.Count > 0 Then
            ' The file name is sif_slike plus ".qs", so 12 gives "slike/12.qs".
            Dim putSlike As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString & ".qs"
            picZnak.Image = Image.FromFile(putSlike)
            txtOdgovor.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovor").ToString
            txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("pitanje").ToString
        End If
    End Sub
    '------------------------------------------------------------------------------
End Class
