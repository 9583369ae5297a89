' Runs a timed multiple-choice quiz over the PITANJA table of an Access database, opened through
' the Jet OLE DB provider. Load sums br_bodova as the penalty denominator and fills the whole
' table into sviPodaci. prikazisliku then renders the row at trenutniRecord, which the previous
' and next handlers move by one. Picking A, B or C disables that button and locks navigation until
' btnCheck grades the picks against the row's odgovorioa, odgovoriob and odgovorioc flags; it also
' adds penalty points, colours the question's tile and marks the question in aNiz. The SatVezba
' tick handler tracks elapsed time and closes the form with a summary once the limit passes.
Imports System.Data.OleDb

Public Class QuizForm
    ''' <summary>
    ''' Load resolves this file name against Application.StartupPath, while the image paths in this
    ''' class are relative and so resolve against the current working directory.
    ''' </summary>
    Const PutDoBaze As String = "L.mdb"
    Const PutDoSlika As String = "slike/"
    ''' <summary>
    ''' Tables(0) is filled once in Load, and every display and grading step reads the row at
    ''' trenutniRecord from it.
    ''' </summary>
    Dim sviPodaci As New DataSet
    ''' <summary>
    ''' This is a zero-based row index into Tables(0), kept between 0 and Rows.Count - 1 by the
    ''' navigation handlers. It is separate from rb_pit, the question number that is shown and that
    ''' indexes aNiz.
    ''' </summary>
    Dim trenutniRecord As Integer = 0
    '-----------------------------definisanje promjenljivih -----------------------------------------
    Dim nTacan As Integer
    Dim nNegativan As Integer 'provjerava koliko je negativnih poena pogodio -za NEGATIVNE BODOVE!!!!!!!
    Dim nUkuNegativan As Integer = 0 'ukupno negativnih 
    Dim nSumNegativan As Integer 'sumira sve negativne poene na bazi znanja
    Dim lOdgovoreno As Boolean
    Dim counter As Integer = 0
    Dim nOdgovoreno As Integer = 0
    Dim nBrPit As Integer = 0
    Dim intRowsAffected As Integer
    ''' <summary>
    ''' prikazisliku sets these from the current row's correctness flags for options A to C, and
    ''' btnCheck reads them when grading.
    ''' </summary>
    Dim lA, lB, lC, lD, lE As Boolean
    Dim lTacno As Boolean
    Dim nTacnoUkupno As Integer
    Dim nTacnoResen As Integer = 0
    ''' <summary>
    ''' This is indexed by rb_pit, so it covers question numbers 0 to 10. btnCheck stores 1 for a
    ''' graded question, and prikazisliku reads that value to lock the question when it is shown
    ''' again.
    ''' </summary>
    Dim aNiz(0 To 10) As Integer
    ''' <summary>
    ''' This counts calls to btnCheck across the whole session and drives the check after ten
    ''' answers.
    ''' </summary>
    Dim nKlikOdg As Integer = 0
    Dim sPoruka As String
    '------------------------------------------------------------------------------------------------
    Private conn As System.Data.OleDb.OleDbConnection
    Private Adapter As New OleDbDataAdapter

    'Make button
    Dim PathBottonOk As String = "slike/ok.png"
    Dim PathBottonError As String = "slike/error.png"

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        ' Load closed the connection after Fill; closing it again does nothing.
        conn.Close()
        Me.Close()
    End Sub
    Private Sub QuizForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The database file is found next to the executable, whatever the working directory
            ' is.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim cmd As OleDbCommand
            'u sljedece dvije linije koda se izbrojavaju negativni poeni
            Dim strSqlNeg As String = ("SELECT SUM (br_bodova) FROM PITANJA")
            Dim cmdNeg As OleDbCommand = New OleDbCommand(strSqlNeg, conn)
            ' This sum of br_bodova over all questions is the denominator for every percentage.
            ' Any exception in this block skips the fill and the first display; the Catch shows it.
            nSumNegativan = Int(cmdNeg.ExecuteScalar())
            conn.Close()

            conn.Open()
            cmd = New OleDbCommand("Select * FROM PITANJA", conn)
            Adapter.SelectCommand = cmd 'kada se popuni cmd popuni se i SelectCommand
            ' Fill creates the table in sviPodaci with one row per question, in the order the
            ' query returns them, and navigation walks the rows in that order.
            Adapter.Fill(sviPodaci)
            conn.Close()
            ' trenutniRecord is still 0 here, so the first row is displayed.
            Call prikazisliku()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try
        'Image for button
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")
    End Sub

    Private Sub btnPrethodni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrethodni.Click
        Call prikaziPrethodni()
    End Sub

    ''' <summary>
    ''' Moves one row back, re-renders, and returns the answer controls to their unpicked state:
    ''' enabled, no X, letter images and LightYellow boxes. For example, at index 0 it returns
    ''' without changing anything.
    ''' </summary>
    Private Sub prikaziPrethodni()
        If trenutniRecord > 0 Then
            trenutniRecord -= 1
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio")
            If lOdgovoreno = False Then
                Call prikazisliku()

            Else

                Call prikazisliku()
            End If

        Else
            Exit Sub
        End If
        ' This reset runs only after a move, so clicking at the boundary leaves the answer
        ' display as it is.
        txtKomentar.Visible = False
        txtZakon.Visible = False
        'Enable na dugme
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True

        'Dsiable tekst x na dugme
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""

        'dodavanje slike licitarske
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")


        'vrati na obicnu boju
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow

    End Sub

    Private Sub btnNaredni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaredni.Click
        ' The index stops at the last row, and the reset below runs only after a move.
        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord += 1
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio")
            If lOdgovoreno = False Then
                Call prikazisliku()

            Else

                Call prikazisliku()
            End If

        Else
            Exit Sub
        End If
        ' This reset matches the one in prikaziPrethodni, and the two must change together so that
        ' both directions leave the same clean state.
        txtKomentar.Visible = False
        txtZakon.Visible = False
        'Enable na dugme
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True

        'Dsiable tekst x na dugme
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""

        'dodavanje slike licitarske
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")

        'vrati na obicnu boju
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow
    End Sub

    ''' <summary>
    ''' Copies the question, answers, comment, law text, correctness flags and points of row
    ''' trenutniRecord into the controls and fields. The guard makes this do nothing when the table
    ''' is empty.
    ''' </summary>
    Private Sub prikazisliku()
        If sviPodaci.Tables.Count > 0 AndAlso sviPodaci.Tables(0).Rows.Count > 0 Then
            ' sif_slike names the picture, and two candidate files are built from it, one ending
            ' in .qs and one in .gif.
            Dim ImeSlike As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".qs"
            Dim ImeSlikeGif As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".gif"
            Dim N As Integer = sviPodaci.Tables(0).Rows.Count

            txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("pitanje").ToString
            txtA.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovora").ToString
            txtB.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorb").ToString
            txtC.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorc").ToString
            txtKomentar.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("komentar").ToString
            txtZakon.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("zakon").ToString

            lA = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioa")
            lB = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovoriob")
            lC = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioc")

            ' nNegativan keeps this row's points until btnCheck adds them to the penalty total on
            ' a wrong answer.
            nNegativan = CInt(sviPodaci.Tables(0).Rows(trenutniRecord)("br_bodova").ToString)
            nBrPit = CInt(sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString)
            lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString
            'Suma ukupnog broja pitanja
            nTacnoUkupno = N
            lblUkupno.Text = CStr(nTacnoUkupno)

            'Dio koji vrsi odabir slika
            Try
                picSlika.Image = Image.FromFile(ImeSlikeGif)
            Catch
                picSlika.Image = Image.FromFile(ImeSlike)
            End Try

            ' An empty third answer hides the whole C group, which suits two-option questions.
            If txtC.Text = "" Then ' Ako je prazno da sakriva
                btnC.Visible = False
                txtC.Visible = False
                panelC.Visible = False
            Else
                btnC.Visible = True
                txtC.Visible = True
                panelC.Visible = True
            End If

            ' A question already graded gets hidden answer buttons and a disabled Check button, so
            ' its points cannot be counted twice. Otherwise both are shown and enabled again.
            If aNiz(CInt(lblBrPit.Text)) = 1 Then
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


    End Sub
    ''' <summary>
    ''' Each tick adds one to counter, and the label shows whole multiples of 60 ticks. For example,
    ''' counter 125 displays "2 min.".
    ''' </summary>
    Private Sub satVezba_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatVezba.Tick
        counter += 1
        lblSatVezba.Text = Int(counter / 60) & " min."
        Dim dVrijeme As Double
        dVrijeme = Int(counter / 60)

        ' The block fires once Int(counter / 60) exceeds 60. For example, counter 3660 gives 61.
        If dVrijeme > 60 Then 'kada se postigne da je vrijeme zadato ispisuje se poruka sve
            ' The timer can keep ticking while the modal message box is open. With counter back at
            ' 0, those ticks do not reach the limit again before Me.Close runs.
            counter = 0
            Dim dProcentNegativnih As Double
            ' For example, 4 penalty points out of a 50-point total gives 8, which is above 7 and
            ' triggers the warning text.
            dProcentNegativnih = nUkuNegativan / nSumNegativan * 100

            If dProcentNegativnih > 7 Then ' Ako u testu ima vise od 7% negativnih
                sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
            Else
                sPoruka = ""
            End If

            ' The summary repeats the label texts that btnCheck last set, so it shows what the
            ' user saw on screen.
            MsgBox("Isteklo vam je vrijeme" & vbCrLf & _
            "Rješeno: " & lblCount.Text & " / " & lblUkupno.Text & vbCrLf & _
            "Negativnih poena: " & lblBrBod.Text & " - " & lblProcNegativnih.Text & vbCrLf & vbCrLf & _
            sPoruka)
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' The disabled state of an answer button is how btnCheck knows that option was picked, and
    ''' several options can be picked. Navigation is locked until Check is pressed.
    ''' </summary>
    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click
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
    ''' <summary>
    ''' Grades every visible option at once. An option that is correct and picked gets the ok image
    ''' on GreenYellow. One that is correct but not picked gets the error image on Green. One that
    ''' is picked but not correct gets the error image on Red. Any error case makes the whole
    ''' question wrong.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        ' The mark is keyed by rb_pit rather than by row index, so prikazisliku can recognise the
        ' question when it is shown again.
        aNiz(CInt(lblBrPit.Text)) = 1

        lTacno = True 'Tacnost test
        btnPrethodni.Enabled = True
        btnNaredni.Enabled = True
        btnCheck.Enabled = False
        txtKomentar.Visible = True
        txtZakon.Visible = True
        ' For example, if A is the correct option and only B was picked, A turns Green with the
        ' error image and B turns Red. lTacno ends False, and nNegativan points are added.
        If lA = True Then
            If btnA.Enabled = False Then
                btnA.Image = Image.FromFile(PathBottonOk)
                txtA.BackColor = Color.GreenYellow
            Else
                btnA.Image = Image.FromFile(PathBottonError)
                txtA.BackColor = Color.Green
                lTacno = False
            End If
        Else
            If btnA.Enabled = False Then
                btnA.Image = Image.FromFile(PathBottonError)
                txtA.BackColor = Color.Red
                lTacno = False
            End If
        End If

        ' Option B follows the same four-case rules as option A.
        If lB = True Then
            If btnB.Enabled = False Then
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

        ' Option C follows the same rules, so an option that is not correct and not picked is left
        ' untouched.
        If lC = True Then
            If btnC.Enabled = False Then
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
        ' The penalty accumulates across questions. For example, wrong answers worth 2 and then 3
        ' points give a total of 5, and with a sum of 50 the label shows "10.00%".
        If lTacno = False Then
            nUkuNegativan += nNegativan
            'nUkuNegativan  koliko je pogodjeno -ukupan broj penala
            lblBrBod.Text = CStr(nUkuNegativan)
            ' "0:n2" two digits after comma in %
            lblProcNegativnih.Text = String.Format("{0:n2}", nUkuNegativan / nSumNegativan * 100) & "%"
        Else
            ' Only fully correct questions count toward the number solved that the time-out
            ' summary reports.
            nTacnoResen += 1
            lblCount.Text = CStr(nTacnoResen)
        End If

        ' Disabling all three buttons stops further picks on a graded question until navigation
        ' resets them.
        btnA.Enabled = False
        btnB.Enabled = False
        btnC.Enabled = False

        ' The label text is compared with each number, and only questions numbered 1 to 10 colour
        ' a tile. Any other number matches no case and leaves the tiles unchanged.
        Select Case lblBrPit.Text
            Case 1
                If lTacno = False Then
                    btnKlik1.BackColor = Color.Red
                Else
                    btnKlik1.BackColor = Color.GreenYellow
                End If
            Case 2
                If lTacno = False Then
                    btnKlik2.BackColor = Color.Red
                Else
                    btnKlik2.BackColor = Color.GreenYellow
                End If
            Case 3
                If lTacno = False Then
                    btnKlik3.BackColor = Color.Red
                Else
                    btnKlik3.BackColor = Color.GreenYellow
                End If
            Case 4
                If lTacno = False Then
                    btnKlik4.BackColor = Color.Red
                Else
                    btnKlik4.BackColor = Color.GreenYellow
                End If
            Case 5
                If lTacno = False Then
                    btnKlik5.BackColor = Color.Red
                Else
                    btnKlik5.BackColor = Color.GreenYellow
                End If
            Case 6
                If lTacno = False Then
                    btnKlik6.BackColor = Color.Red
                Else
                    btnKlik6.BackColor = Color.GreenYellow
                End If
            Case 7
                If lTacno = False Then
                    btnKlik7.BackColor = Color.Red
                Else
                    btnKlik7.BackColor = Color.GreenYellow
                End If
            Case 8
                If lTacno = False Then
                    btnKlik8.BackColor = Color.Red
                Else
                    btnKlik8.BackColor = Color.GreenYellow
                End If
            Case 9
                If lTacno = False Then
                    btnKlik9.BackColor = Color.Red
                Else
                    btnKlik9.BackColor = Color.GreenYellow
                End If
            Case 10
                If lTacno = False Then
                    btnKlik10.BackColor = Color.Red
                Else
                    btnKlik10.BackColor = Color.GreenYellow
                End If
        End Select

        nKlikOdg += 1
        ' This fires on the 10th check and on every check after it, because nKlikOdg is never
        ' reset.
        If nKlikOdg >= 10 Then
            Dim dProcentNegativnih As Double
            dProcentNegativnih = nUkuNegativan / nSumNegativan * 100
            ' The threshold is the same 7 percent that the timer uses. For example, 3 points out
            ' of 50 is 6 percent, so no message appears.
            If dProcentNegativnih > 7 Then ' Ako u testu ima vise od 7% negativnih
                MsgBox("Tvoje znanje nije zadovoljavajuće!")
            End If
        End If


    End Sub

End Class
