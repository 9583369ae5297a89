''' <summary>
''' Runs a timed multiple-choice quiz over the rows of the PITANJA table, showing one question at a
''' time with its image and up to three answers. Load totals br_bodova for all questions, fills
''' sviPodaci and shows record 0. The navigation handlers move trenutniRecord and call prikazisliku,
''' which copies the current row into shared fields (lA, lB, lC, nNegativan, lblBrPit) that
''' btnCheck_Click later reads, so a question must be displayed before it is checked. Marking with
''' A/B/C locks navigation until Check scores the marks, adds wrong questions' points to a running
''' negative total and records the question number in aNiz. The timer ends the session with a
''' summary.
''' </summary>
Public Class frmTest2010

    ' Konstanta za putanju ka bazi podataka.
    Const PutDoBaze As String = "L.mdb"
    ' Konstanta za putanju ka slikama.
    Const PutDoSlika As String = "slike/"
    ' DataSet sa redovima iz tabele u bazi podataka.

    Dim sviPodaci As New System.Data.DataSet
    ' Indeks trenutnog zapisa.
    Dim trenutniRecord As Integer = 0
    Dim nTacan As Integer
    Dim nNegativan As Integer
    ''' <summary>
    ''' Running sum of br_bodova for every question checked with any wrong or missing mark.
    ''' </summary>
    Dim nUkuNegativan As Integer = 0
    ''' <summary>
    ''' Set to the row count on each display and shown as the denominator of the solved count when
    ''' time runs out.
    ''' </summary>
    Dim nUkupno As Integer = 0
    ''' <summary>
    ''' Copy of nUkuNegativan kept for the timeout summary.
    ''' </summary>
    Dim nBrBod As Integer = 0
    ''' <summary>
    ''' Number of questions checked fully correct, copied from nTacnoResen.
    ''' </summary>
    Dim nCount As Integer = 0
    ''' <summary>
    ''' Negative points as a whole percentage of nSumNegativan, recomputed after each wrong check.
    ''' </summary>
    Dim nProcNegativnih As Integer = 0
    ''' <summary>
    ''' Total br_bodova over all questions, the divisor of every percentage in this form.
    ''' </summary>
    Dim nSumNegativan As Integer
    Dim lOdgovoreno As Boolean
    Dim counter As Integer = 0
    Dim nOdgovoreno As Integer = 0
    Dim nBrPit As Integer = 0
    Dim intRowsAffected As Integer
    ''' <summary>
    ''' lA, lB and lC hold the current row's correct-answer flags, loaded by prikazisliku and
    ''' compared by Check.
    ''' </summary>
    Dim lA As Boolean
    Dim lB As Boolean
    Dim lC As Boolean
    Dim lD As Boolean
    Dim lE As Boolean
    Dim lTacno As Boolean
    Dim nTacnoUkupno As Integer
    Dim nTacnoResen As Integer = 0
    ''' <summary>
    ''' Indexed by the question number rb_pit, so numbers must lie from 0 to 48; an element of 1
    ''' marks a question already checked.
    ''' </summary>
    Dim aNiz(48) As Integer
    ''' <summary>
    ''' Counts Check presses, and each question can be checked only once, because its answer buttons
    ''' are hidden afterwards.
    ''' </summary>
    Dim nKlikOdg As Integer = 0
    Dim sPoruka As String
    Private conn As System.Data.OleDb.OleDbConnection
    Dim Adapter As New OleDb.OleDbDataAdapter
    Dim PathBottonOk As String = "slike/ok.png"
    Dim PathBottonError As String = "slike/error.png"

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        conn.Close()
        Me.Close()
    End Sub


    Private Sub frmTest2010_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Formiraj vezu.
            conn = New OleDb.OleDbConnection _
                ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                    & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            ' Otvori vezu.
            conn.Open()
            'Formiranje SelectComanda koja će vratiti zbir bodova svih pitanja
            Dim strSQL As String = "SELECT SUM (br_bodova) FROM PITANJA"
            Dim sqlCmd As New System.Data.OleDb.OleDbCommand(strSQL, conn)

            ' With a total of 200 points, a wrong question worth 4 later adds 2 to the percentage.
            nSumNegativan = Int(sqlCmd.ExecuteScalar)

            conn.Close()
            conn.Open()
            Dim sqlCmd1 As New OleDb.OleDbCommand("Select * FROM PITANJA", conn)

            'Puni se  DataSet SviPodaci
            Adapter.SelectCommand = sqlCmd1
            ' Fill places the rows in Tables(0), the only table every other method reads; the row
            ' order sets what trenutniRecord points to.
            Adapter.Fill(sviPodaci)
            conn.Close()

            ' trenutniRecord starts at 0, so the first row is displayed.
            prikazisliku()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            ' Close only requests closing; execution continues after End Try, so the images below
            ' are still loaded.
            Me.Close()
        End Try

        btnA.Image = System.Drawing.Image.FromFile("slike/slovoA.png")
        btnB.Image = System.Drawing.Image.FromFile("slike/slovoB.png")
        btnC.Image = System.Drawing.Image.FromFile("slike/slovoC.png")


    End Sub

    Private Sub btnPrethodni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrethodni.Click
        prikaziPrethodni()
    End Sub
    ''' <summary>
    ''' Steps back one row; on the first record it exits before touching anything.
    ''' </summary>
    Private Sub prikaziPrethodni()
        ' Ako nismo u prvom recordu, pozicioniraj se na prethodni.
        If trenutniRecord > 0 Then
            trenutniRecord -= 1
            ' Both branches below display the record the same way; the odgovorio value only ends
            ' up in lOdgovoreno.
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorio")
            If Not lOdgovoreno Then
                prikazisliku()
            Else
                prikazisliku()
            End If

        Else
            Exit Sub
        End If
        ' These resets run only when the index moved, so pressing Prethodni on the first record
        ' leaves the marks as they are.
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True
        ' Clearing the "X" and re-enabling the buttons removes the marks, because Check treats a
        ' disabled button as a chosen answer.
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""
        btnA.Image = System.Drawing.Image.FromFile("slike/slovoA.png")
        btnB.Image = System.Drawing.Image.FromFile("slike/slovoB.png")
        btnC.Image = System.Drawing.Image.FromFile("slike/slovoC.png")

        ' Undoes the colours Check gave the answers of the previous question.
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow

    End Sub

    ''' <summary>
    ''' Moves forward one row; with 10 rows the index stops at 9, and the last record exits without
    ''' resetting the buttons.
    ''' </summary>
    Private Sub btnNaredni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaredni.Click

        ' Ako se nismo uzadnjem recordu, pozicioniraj se na sledeći.
        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord += 1
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorio")
            If Not lOdgovoreno Then
                prikazisliku()
            Else
                prikazisliku()
            End If

        Else
            Exit Sub
        End If
        ' Same reset as in prikaziPrethodni, so marks never carry over to another question.
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""
        btnA.Image = System.Drawing.Image.FromFile("slike/slovoA.png")
        btnB.Image = System.Drawing.Image.FromFile("slike/slovoB.png")
        btnC.Image = System.Drawing.Image.FromFile("slike/slovoC.png")
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow

    End Sub
    ''' <summary>
    ''' Shows the question at trenutniRecord and reloads its correct-answer flags and points; it
    ''' does nothing when the DataSet has no rows.
    ''' </summary>
    Private Sub prikazisliku()
        ' Uveri se da roditeljska tabela ima redove.
        If sviPodaci.Tables.Count > 0 AndAlso sviPodaci.Tables(0).Rows.Count > 0 Then
            ' Dodeli Picture Boxu sliku na određenoj poziciji.
            Dim putanjaSlike As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString & ".qs"
            Dim BrPitanja As Integer = sviPodaci.Tables(0).Rows.Count
            txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("pitanje").ToString
            txtA.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovora").ToString
            txtB.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorb").ToString
            txtC.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorc").ToString
            ' These columns say which answers are correct; a question can have several, and Check
            ' requires all of them marked.
            lA = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorioa")
            lB = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovoriob")
            lC = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorioc")
            ' The text is converted to Integer; this is the question's weight if it is answered
            ' wrongly.
            nNegativan = sviPodaci.Tables(0).Rows(trenutniRecord).Item("br_bodova").ToString
            nBrPit = sviPodaci.Tables(0).Rows(trenutniRecord).Item("rb_pit").ToString
            lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("rb_pit").ToString
            ' nUkupno is the total row count, not the number answered.
            nUkupno = BrPitanja
            Try
                ' Puni PictureBox.
                picSlika.Image = System.Drawing.Image.FromFile(putanjaSlike)

            Catch ex As Exception
                ' A missing or unreadable image leaves the box empty instead of stopping the
                ' display.
                picSlika.Image = Nothing
            End Try

            ' An empty third answer means a two-answer question, so the C controls are hidden.
            If txtC.Text = "" Then
                btnC.Visible = False
                txtC.Visible = False
                panelC.Visible = False
            Else
                btnC.Visible = True
                txtC.Visible = True
                panelC.Visible = True
            End If

            ' lblBrPit.Text was just set to rb_pit and converts to the array index; this runs
            ' after the C check, so its btnC.Visible setting takes effect last.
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
    End Sub

    Private Sub satVezba_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatVezba.Tick
        counter += 1
        ' The counter rises once per 1000 ms tick and the label shows it divided by 60, so 120
        ' ticks display as "2 min.".
        lblSatVezba.Text = Int(counter / 60) & " min."
        ' The session ends once the whole quotient reaches 91, that is, at 5460 ticks.
        If Int(counter / 60) > 90 Then
            counter = 0
            ' Over 7 percent prints the warning, e.g. 16 negative points out of 200 is 8 percent.
            If (nUkuNegativan / nSumNegativan) * 100 > 7 Then
                sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
            Else
                sPoruka = ""
            End If
            ' Shows correct count over the question count, then negative points and their rounded
            ' percentage.
            MsgBox("Isteklo vam je vrijeme" & vbCrLf & "Rješeno: " & nCount.ToString & " / " & nUkupno.ToString _
                 & vbCrLf & "Negativnih poena: " & nBrBod.ToString & " - " & nProcNegativnih.ToString & vbCrLf & vbCrLf _
                 & sPoruka)

            ' counter was reset above, so the timeout message appears only once before the form
            ' closes.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Marking disables the button, which Check reads as selected; navigation stays locked until
    ''' Check, so an unchecked mark cannot be carried to another record.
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
    ''' Scores the marked answers against lA, lB and lC and updates the totals; it relies on
    ''' prikazisliku having loaded the current row.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        ' Recording the question number makes prikazisliku hide the answer buttons when this
        ' question is shown again.
        aNiz(lblBrPit.Text) = 1
        lTacno = True
        btnPrethodni.Enabled = True
        btnNaredni.Enabled = True
        btnCheck.Enabled = False

        ' A correct, marked answer gets the ok image; a correct one left unmarked gets the error
        ' image and green to show it; a wrong, marked one turns red; a wrong, unmarked one stays
        ' unchanged.
        If lA Then
            If Not btnA.Enabled Then
                btnA.Image = System.Drawing.Image.FromFile(PathBottonOk)
                txtA.BackColor = Color.GreenYellow
            Else
                btnA.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtA.BackColor = Color.Green
                lTacno = False
            End If

        Else
            If Not btnA.Enabled Then
                btnA.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtA.BackColor = Color.Red
                lTacno = False
            End If
        End If

        If lB Then
            If Not btnB.Enabled Then
                btnB.Image = System.Drawing.Image.FromFile(PathBottonOk)
                txtB.BackColor = Color.GreenYellow
            Else
                btnB.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtB.BackColor = Color.Green
                lTacno = False
            End If

        Else
            If Not btnB.Enabled Then
                btnB.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtB.BackColor = Color.Red
                lTacno = False
            End If

        End If

        If lC Then
            If Not btnC.Enabled Then
                btnC.Image = System.Drawing.Image.FromFile(PathBottonOk)
                txtC.BackColor = Color.GreenYellow
            Else
                btnC.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtC.BackColor = Color.Green
                lTacno = False
            End If

        Else
            If Not btnC.Enabled Then
                btnC.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtC.BackColor = Color.Red
                lTacno = False
            End If

        End If

        ' Any error costs the question's full points: with a total of 90, a wrong 7-point question
        ' gives 7.78, stored as 8.
        If Not lTacno Then
            nUkuNegativan = nUkuNegativan + nNegativan
            nBrBod = nUkuNegativan
            nProcNegativnih = (nUkuNegativan / nSumNegativan) * 100
        Else
            nTacnoResen = nTacnoResen + 1
            nCount = nTacnoResen
        End If
        ' Disabling every answer button stops further marks until navigation resets them.
        btnA.Enabled = False
        btnB.Enabled = False
        btnC.Enabled = False
        nKlikOdg += 1
        ' The message appears from the 48th check onward, once on each further check.
        If (nKlikOdg >= 48) Then

            ' Uses the same 7 percent limit as the timeout summary.
            If (nUkuNegativan / nSumNegativan) * 100 > 7 Then
                MsgBox("Tvoje znanje nije zadovoljavajuće!")
            End If
        End If

    End Sub
End Class
