' Shows road-sign questions one record at a time. The Load handler fills sviPodaci once from the
' OZNAKE rows whose grp_pit is 2, 4 or 6. The Prev and Next buttons move trenutniRecord within
' that table and call prikazisliku to redraw. prikazisliku loads the sign's image from a file
' named after sif_slike, and fills in the question and answer text.
Imports System.Data.OleDb

Public Class frmPriKolovoz

    ' Definiramo put relativno u odnosu na poziciju "bin\debug"
    Const PutDoBaze As String = "L.mdb"
    Const PutDoSlika As String = "slike/"
    ''' <summary>
    ''' Filled only in Load; Tables(0) then holds the query result that the navigation handlers
    ''' read.
    ''' </summary>
    Dim sviPodaci As New DataSet

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Row index into Tables(0), kept between 0 and Rows.Count - 1 by the Prev and Next handlers.
    ''' </summary>
    Dim trenutniRecord As Integer = 0 'kretanje po zapisima baze

    Private Sub frmPriKolovoz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim adapter As New OleDbDataAdapter
        Dim conStr As String
        Dim oledbcon As OleDbConnection
        Dim Komanda As OleDbCommand
        Try
            ' The database file is resolved against the application's startup folder.
            conStr = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            oledbcon = New OleDbConnection(conStr)
            oledbcon.Open()
            Komanda = New OleDbCommand("Select * FROM OZNAKE WHERE grp_pit = 2 OR grp_pit=4 OR grp_pit=6", oledbcon)

            adapter.SelectCommand = Komanda
            adapter.Fill(Me.sviPodaci)
            oledbcon.Close()
            prikazisliku() 'nova funkcija kojom postavljamo sliku
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            ' Any error in loading, including a failure to open the first image, closes the form.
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

        ' With no rows, Rows.Count - 1 is -1, so Next does nothing.
        If sviPodaci.Tables.Count > 0 AndAlso trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then 'Ovim provjeravamo za broj slogova
            trenutniRecord += 1
            prikazisliku()
        End If

    End Sub

    Private Sub prikazisliku()
        Dim putslike As String
        ' An empty result leaves the picture and text boxes unchanged.
        If (sviPodaci.Tables.Count > 0 AndAlso sviPodaci.Tables(0).Rows.Count > 0) Then
            ' A sif_slike of 17 gives slike/17.qs.
            putslike = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString & ".qs"
            ' A relative path is resolved against the current working directory, not StartupPath.
            picZnak.Image = Image.FromFile(putslike)
            txtOdgovor.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovor").ToString
            txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("pitanje").ToString

        End If
    End Sub

End Class
