' Runs a timed multiple-choice test with up to three answers per question, read from the PITANJA
' table of an Access database next to the executable. Load sums every question's points as the
' penalty base, fills the DataSet and shows the first row. The navigation buttons move
' trenutniRecord, and prikazisliku redraws the question from that row. The A, B and C buttons mark
' choices by disabling themselves and lock navigation until btnCheck grades them, adds the
' question's points to the penalty on any mistake and records the question in aNiz. The timer
' closes the form with a summary once time runs out.
Imports System.Data.OleDb
Public Class frmTTestA
    Const PutDoBaze As String = "L.mdb"
    Const PutDoSlika As String = "slike/"
    ''' <summary>
    ''' Tables(0) holds every question row, and trenutniRecord is the index of the row on screen.
    ''' </summary>
    Dim sviPodaci As DataSet = New DataSet
    Dim trenutniRecord As Integer = 0
    Dim nTacan, nNegativan, nUkuNegativan As Integer
    Dim nUkupno, nBrBod As Integer
    Dim nCount As Integer = 0
    ''' <summary>
    ''' nSumNegativan is the sum of br_bodova over all questions and is the denominator of every
    ''' penalty percentage.
    ''' </summary>
    Dim nProcNegativnih, nSumNegativan As Integer
    Dim lOdgovoreno As Boolean
    Dim counter As Integer = 0
    Dim nOdgovoreno As Integer = 0
    Dim nBrPit As Integer = 0
    Dim intRowsAffected As Integer
    Dim lA, lB, lC, lD, lE As Boolean
    Dim lTacno As Boolean
    Dim nTacnoUkupno, nTacnoResen As Integer
    ''' <summary>
    ''' Indexed by a question's rb_pit value, so indexes 0 through 48; an entry of 1 marks that
    ''' question as already checked.
    ''' </summary>
    Dim aNiz(48) As Integer
    ''' <summary>
    ''' Counts every press of btnCheck, whether the answer was right or wrong.
    ''' </summary>
    Dim nKlikOdg As Integer = 0
    Dim sPoruka As String 'poruka o uspešnosti na testu
    '----------------------------------------
    Dim conn As OleDbConnection
    Dim Adapter As OleDbDataAdapter = New OleDbDataAdapter
    '----------------------------------------
    Dim PathBottonOk As String = "slike/ok.png"
    Dim PathBottonError As String = "slike/error.png"
    Private Sub btnZatvori_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        conn.Close()
        Me.Close()
    End Sub
    Private Sub frmTTestA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")
            conn.Open()

            'ucitava broj poena
            Dim sTekst As String = "SELECT SUM (br_bodova) FROM PITANJA"
            Dim cmdSumPoena As New OleDbCommand(sTekst, conn)
            ' Read once at load, so the percentage base stays fixed for the whole session.
            nSumNegativan = Int(cmdSumPoena.ExecuteScalar)
            conn.Close()


            conn.Open()
            Dim vCmd As New OleDbCommand("Select * FROM PITANJA", conn)
            Adapter.SelectCommand = vCmd
            ' The Catch shows any failure in this block and closes the form, which has no
            ' questions then.
            Adapter.Fill(sviPodaci)
            conn.Close()
            prikazisliku()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")
    End Sub

    Private Sub btnPrethodni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrethodni.Click
        prikaziPrethodni()
    End Sub
    Private Sub prikaziPrethodni()
        ' At the first row the method exits early, so the answer buttons keep their current state.
        If Not trenutniRecord <= 0 Then
            trenutniRecord = trenutniRecord - 1
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorio")
            If Not lOdgovoreno Then
                prikazisliku()
            Else
                prikazisliku()
            End If
        Else
            Exit Sub
        End If
        ' Runs after prikazisliku and restores only Enabled, Text, Image and colours; the Visible
        ' settings made by prikazisliku stay, so checked questions keep their answer buttons
        ' hidden.
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow

    End Sub

    Private Sub btnNaredni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaredni.Click
        ' The last valid index is Rows.Count - 1, so the index never passes the final row.
        If Not trenutniRecord >= sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord = trenutniRecord + 1
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorio")
            If Not lOdgovoreno Then
                prikazisliku()
            Else
                prikazisliku()
            End If
        Else
            Exit Sub
        End If
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow
    End Sub

    Private Sub prikazisliku()
        If sviPodaci.Tables.Count > 0 Then
            If sviPodaci.Tables(0).Rows.Count > 0 Then
                ' If the picture file fails to load, the Catch clears the picture, so the previous
                ' question's picture does not stay on screen.
                Dim putanja As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".qs"
                Dim nPitanja As Integer = sviPodaci.Tables(0).Rows.Count
                txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("pitanje").ToString
                txtA.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovora").ToString
                txtB.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorb").ToString
                txtC.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorc").ToString
                lA = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioa")
                lB = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovoriob")
                lC = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioc")
                ' The points this question adds to the penalty if it is checked as wrong.
                nNegativan = sviPodaci.Tables(0).Rows(trenutniRecord)("br_bodova").ToString
                nBrPit = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString
                lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString
                nUkupno = nPitanja
                Try
                    picSlika.Image = Image.FromFile(putanja)
                Catch
                    picSlika.Image = Nothing
                End Try
                ' A question with an empty third answer hides the whole C row.
                If txtC.Text = "" Then
                    btnC.Visible = False
                    txtC.Visible = False
                    panelC.Visible = False
                Else
                    btnC.Visible = True
                    txtC.Visible = True
                    panelC.Visible = True
                End If
                ' The label text, which is the row's rb_pit, is converted to the aNiz index, so
                ' the question number must lie within the array bounds.
                If aNiz(lblBrPit.Text) = 1 Then
                    btnCheck.Enabled = False
                    btnA.Visible = False
                    btnB.Visible = False
                    btnC.Visible = False
                Else
                    btnCheck.Enabled = True
                    btnA.Visible = True
                    btnB.Visible = True
                    btnC.Visible = True
                End If
            End If
        End If
    End Sub

    Private Sub satVezba_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatVezba.Tick
        counter = counter + 1
        ' The timer fires every 1000 ms, and 60 ticks make one displayed minute. For example, 120
        ' ticks show "2 min.". The timeout is reached once counter is 5460 or more.
        lblSatVezba.Text = Int(counter / 60) & " min."
        If Int(counter / 60) > 90 Then
            counter = 0
            ' Uses the same over-7-percent test as btnCheck to pick the failing message.
            If (nUkuNegativan / nSumNegativan) * 100 > 7 Then
                sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
            Else
                sPoruka = ""
            End If
            MsgBox("Isteklo vam je vrijeme" & vbNewLine & "Rješeno: " & nCount.ToString & " / " & nUkupno.ToString & vbNewLine & "Negativnih poena: " & nBrBod.ToString & " - " & nProcNegativnih.ToString & vbNewLine & vbNewLine & sPoruka)
            Me.Close()
        End If
    End Sub

    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click
        ' The choice is stored only as the disabled state, which btnCheck reads as "chosen".
        ' Navigation stays locked until the choice is checked, so the user cannot leave a question
        ' with an unchecked choice.
        btnA.Text = "X"
        btnA.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True
    End Sub

    Private Sub btnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.Click
        btnB.Text = "X"
        btnB.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True
    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        btnC.Text = "X"
        btnC.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True
    End Sub

    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        ' The question is marked as checked before grading, so revisiting it hides its answer
        ' buttons.
        aNiz(lblBrPit.Text) = 1
        lTacno = True
        btnPrethodni.Enabled = True
        btnNaredni.Enabled = True
        btnCheck.Enabled = False

        'provera tacnosti odgovora
        If lA Then
            ' A correct option that was chosen shows GreenYellow. A correct option that was missed
            ' shows the error image on Green, which reveals the right answer.
            If Not btnA.Enabled = True Then
                btnA.Image = Image.FromFile(PathBottonOk)
                txtA.BackColor = Color.GreenYellow
            Else
                btnA.Image = Image.FromFile(PathBottonError)
                txtA.BackColor = Color.Green
                lTacno = False
            End If
        Else
            ' A chosen option that is not correct turns red. An unchosen wrong option is left
            ' unchanged.
            If btnA.Enabled = False Then ' provera je dugme izabrano nije tacno(netacan odgovor izabran!)
                btnA.Image = Image.FromFile(PathBottonError)
                txtA.BackColor = Color.Red
                lTacno = False
            End If
        End If
        If lB Then
            If Not btnB.Enabled = True Then
                btnB.Image = Image.FromFile(PathBottonOk)
                txtB.BackColor = Color.GreenYellow
            Else
                btnB.Image = Image.FromFile(PathBottonError)
                txtB.BackColor = Color.Green
                lTacno = False
            End If
        Else
            If btnB.Enabled = False Then
                btnB.Image = Image.FromFile(PathBottonError)
                txtB.BackColor = Color.Red
                lTacno = False
            End If
        End If
        If lC Then
            If Not btnC.Enabled = True Then
                btnC.Image = Image.FromFile(PathBottonOk)
                txtC.BackColor = Color.GreenYellow
            Else
                btnC.Image = Image.FromFile(PathBottonError)
                txtC.BackColor = Color.Green
                lTacno = False
            End If
        Else
            If btnC.Enabled = False Then
                btnC.Image = Image.FromFile(PathBottonError)
                txtC.BackColor = Color.Red
                lTacno = False
            End If
        End If

        If Not lTacno Then

            '---brojanje pogresnih odgovora
            nUkuNegativan = nUkuNegativan + nNegativan
            nBrBod = nUkuNegativan
            nProcNegativnih = (nUkuNegativan / nSumNegativan) * 100
            '----brojanje tacnih odgovora---

        Else

            ' nCount mirrors the number of questions answered correctly, and it appears in the
            ' timeout summary.
            nTacnoResen = nTacnoResen + 1
            nCount = nTacnoResen
        End If
        ' All answer buttons are disabled after grading, so the result cannot be changed.
        ' Navigating to another question restores them.
        btnA.Enabled = False
        btnB.Enabled = False
        btnC.Enabled = False
        nKlikOdg = nKlikOdg + 1
        ' The failing warning starts from the 38th check and repeats on every later check while
        ' penalties exceed 7 percent.
        If nKlikOdg >= 38 Then
            If (nUkuNegativan / nSumNegativan) * 100 > 7 Then
                MsgBox("Tvoje znanje nije zadovoljavajuće!")
            End If
        End If

    End Sub
End Class
