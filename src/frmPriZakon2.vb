''' <summary>
''' Loads a rich-text law document into rtfBox2 and searches it. The search button selects the first
''' match from the start and enables the next button, which steps forward from the current
''' selection.
''' </summary>
Public Class frmPriZakon2

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Sub frmPriZakon2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.rtfBox2.LoadFile(Application.StartupPath + "\ZOBS.RTF")
        Catch ex As Exception
            MsgBox("Ne postoji Zakon! Greška u instalaciji programa!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "plavo L")
        End Try
    End Sub

    Private Sub btnPretraga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPretraga.Click
        Me.SuspendLayout()
        Dim intPosition As Integer
        Dim TipPretrage As RichTextBoxFinds
        TipPretrage = SetSearchMode()
        intPosition = rtfBox2.Find(SearchText.Text, 0, TipPretrage)
        If intPosition = -1 Then
            MsgBox("Ne postoji traženo!")
            Me.ResumeLayout()
            Exit Sub
        End If
        rtfBox2.Select(intPosition, SearchText.Text.Length)
        btnNext.Enabled = True
        rtfBox2.ScrollToCaret()
        Me.ResumeLayout()
    End Sub
    Public Function SetSearchMode() As RichTextBoxFinds
        Return RichTextBoxFinds.None
    End Function

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim pos As Integer
        ' The None value (0) converts to CompareMethod.Binary, a case-sensitive comparison.
        Dim cm As CompareMethod = SetSearchMode()


        ' InStr is 1-based while SelectionStart is 0-based. For a match at index 10, the search
        ' starts at character 12 (index 11), past the current match start. The result pos maps
        ' back to index pos - 1.
        pos = InStr(rtfBox2.SelectionStart + 2, rtfBox2.Text, SearchText.Text, cm)
        If pos = 0 Then
            MsgBox("Nema više traženog")
            Exit Sub
        End If
        rtfBox2.Select(pos - 1, SearchText.Text.Length)
        rtfBox2.ScrollToCaret()

    End Sub

End Class
