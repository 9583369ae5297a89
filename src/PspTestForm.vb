' Runs a timed multiple-choice quiz over the rows of the PITANJA table in an Access database. Load
' first reads the total of br_bodova as the penalty baseline, then fills one DataSet with every
' question. trenutniRecord picks the current row, and prikazisliku copies that row into the text
' boxes, the picture and the per-option flags. Choosing options only marks and disables their
' buttons; btnCheck_Click then compares those disabled states with the row's correct-answer flags,
' adds penalty points, records the question number in aNiz and colours the matching number button.
' The timer ends the session with a summary after a fixed count of ticks.
Imports System.Data.OleDb

Public Class PspTestForm
    ''' <summary>
    ''' Database file name, joined to the application's startup folder to form the data source.
    ''' </summary>
    Const PutDoBaze As String = "L.mdb"
    ''' <summary>
    ''' Relative picture folder, resolved against the current working directory; file names are the
    ''' row's sif_slike value plus .gif or .qs.
    ''' </summary>
    Const PutDoSlika As String = "slike/"
    ''' <summary>
    ''' Holds a single table, table 0, filled once in Load; navigation, display and scoring all read
    ''' from it.
    ''' </summary>
    Dim sviPodaci As New DataSet
    ''' <summary>
    ''' Zero-based row index into table 0; the navigation handlers keep it between 0 and Rows.Count
    ''' - 1.
    ''' </summary>
    Dim trenutniRecord As Integer = 0
    Dim nTacan As Integer
    Dim nNegativan As Integer
    ''' <summary>
    ''' Running penalty: the sum of br_bodova for each question checked as wrong.
    ''' </summary>
    Dim nUkuNegativan As Integer = 0
    ''' <summary>
    ''' Total br_bodova over all questions, used as the denominator of the penalty percentage.
    ''' </summary>
    Dim nSumNegativan As Integer
    Dim lOdgovoreno As Boolean
    ''' <summary>
    ''' Timer ticks since the start; divided by 60 for the minutes shown, and reset when the limit
    ''' is reached.
    ''' </summary>
    Dim counter As Integer = 0 'stopwatch
    Dim nOdgovoreno As Integer = 0
    Dim nBrPit As Integer = 0
    Dim intRowsAffected As Integer
    ''' <summary>
    ''' lA, lB and lC are the correct-answer flags of the current row; prikazisliku sets them and
    ''' btnCheck_Click reads them.
    ''' </summary>
    Dim lA, lB, lC, lD, lE As Boolean
    ''' <summary>
    ''' Starts each check as True and is cleared by any mismatch between the chosen and the correct
    ''' options.
    ''' </summary>
    Dim lTacno As Boolean
    Dim nTacnoUkupno As Integer
    ''' <summary>
    ''' Count of questions answered fully correctly, shown in lblCount.
    ''' </summary>
    Dim nTacnoResen As Integer = 0
    ''' <summary>
    ''' Indices 0 to 38, addressed by the question number rb_pit through lblBrPit.Text; a 1 marks a
    ''' question already checked, whose answer buttons then stay hidden.
    ''' </summary>
    Dim aNiz(38) As Integer
    ''' <summary>
    ''' Counts clicks on Check, compared with 38 at the end of btnCheck_Click.
    ''' </summary>
    Dim nKlikOdg As Integer = 0 'da li je zavrsen test
    Dim sPoruka As String

    Private conn As OleDbConnection
    Private Adapter As New OleDbDataAdapter 'Omogucava puniti dataset
    ''' <summary>
    ''' Images put on the option buttons after a check; the letter images restore the unanswered
    ''' look.
    ''' </summary>
    Dim PathBottonOk As String = "slike/ok.png"
    Dim PathBottonError As String = "slike/error.png"

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        ' Load closed the connection after Fill; closing it again does nothing.
        conn.Close()
        Me.Close()
    End Sub

    Private Sub PspTestForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any database or picture error during loading is shown, and the form closes.
        ' prikazisliku's table and row checks keep an empty DataSet from being read.
        Try
            ' The database path is absolute, built from the startup folder, unlike the relative
            ' picture paths.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";" & "Jet OLEDB:Database Password=<database-password>;")
            conn.Open()

            Dim upitB As String
            upitB = "SELECT SUM (br_bodova) FROM PITANJA"
            Dim cmdB As OleDbCommand
            cmdB = New OleDbCommand(upitB, conn)
            ' Int rounds the scalar sum down to a whole number; the connection is closed here and
            ' opened again for the full select.
            nSumNegativan = Int(cmdB.ExecuteScalar)
            conn.Close()

            '- Punimo DataSet
            conn.Open()
            Dim cmd As OleDbCommand
            cmd = New OleDbCommand("Select * FROM PITANJA", conn)

            Adapter.SelectCommand = cmd
            ' Fill leaves an already open connection open, so conn is closed right after.
            Adapter.Fill(sviPodaci)
            conn.Close()
            ' Shows row 0, because trenutniRecord starts at 0.
            prikazisliku()
        Catch ex As Exception
            conn.Close()
            ' Execution continues after Me.Close, so the letter images below are loaded on both
            ' paths.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try

        ' Letter images mark options as unanswered; the navigation handlers reload these same
        ' files after a check has replaced them.
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")

    End Sub

    Private Sub btnPrethodni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrethodni.Click
        prikaziPrethodni()
    End Sub
    ''' <summary>
    ''' Steps back one row and resets the answer controls to the unanswered look. prikazisliku runs
    ''' first and decides from aNiz whether the answer buttons are visible, so enabling them here
    ''' does not reopen a question that has already been checked.
    ''' </summary>
    Private Sub prikaziPrethodni()

        ' On the first row nothing moves, and the answer controls stay as they are.
        If trenutniRecord > 0 Then
            trenutniRecord = trenutniRecord - 1
            ' The odgovorio value is converted to Boolean; a DBNull value there would raise an
            ' InvalidCastException.
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio")
            If lOdgovoreno = False Then
                prikazisliku()
            Else
                prikazisliku()
            End If
        Else
            Exit Sub
        End If
        txtKomentar.Visible = False
        txtZakon.Visible = False
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True

        ' Clearing the X marks matters less than re-enabling the buttons: btnCheck_Click reads a
        ' disabled button as a chosen option, so the lines above are what clear the previous
        ' choice.
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")

        ' LightYellow is the neutral background that a check replaces with green or red.
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow

    End Sub

    ''' <summary>
    ''' Moves forward one row and resets the answer controls in the same way as prikaziPrethodni.
    ''' With 38 rows, index 37 is the last one, and further clicks leave it in place.
    ''' </summary>
    Private Sub btnNaredni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaredni.Click
        ' The index stops at the last row. Past the end, the current question stays as it is.
        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord = trenutniRecord + 1

            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio")

            If lOdgovoreno = False Then
                prikazisliku()
            Else
                prikazisliku()
            End If

        Else
            Exit Sub
        End If
        txtKomentar.Visible = False
        txtZakon.Visible = False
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

    ''' <summary>
    ''' Copies the row at trenutniRecord into the form and sets the per-row state that checking
    ''' uses: lA to lC, nNegativan and the question number in lblBrPit. Does nothing when no table
    ''' or no rows are loaded.
    ''' </summary>
    Private Sub prikazisliku()
        If sviPodaci.Tables.Count > 0 AndAlso sviPodaci.Tables(0).Rows.Count > 0 Then
            ' Both picture paths share the sif_slike stem; for example, sif_slike 12 gives
            ' slike/12.qs here and slike/12.gif on the next line.
            Dim sPutDoSlikeQS As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".qs"
            Dim sPutDoSlikeGIF As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".gif"
            Dim nPitanja As Integer = sviPodaci.Tables(0).Rows.Count
            txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("pitanje").ToString
            txtA.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovora").ToString
            txtB.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorb").ToString
            txtC.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorc").ToString
            txtKomentar.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("komentar").ToString
            txtZakon.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("zakon").ToString

            lA = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioa")
            lB = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovoriob")
            lC = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioc")
            ' br_bodova is this question's penalty, converted from text to Integer by implicit
            ' conversion.
            nNegativan = sviPodaci.Tables(0).Rows(trenutniRecord)("br_bodova").ToString
            nBrPit = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString
            lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString

            ' The total shown is the number of loaded rows.
            nTacnoUkupno = nPitanja
            lblUkupno.Text = nTacnoUkupno.ToString
            Try
                ' The GIF is tried first. Any exception while loading it falls back to the .qs
                ' file, and a failure there passes to the caller.
                picSlika.Image = Image.FromFile(sPutDoSlikeGIF)
            Catch
                picSlika.Image = Image.FromFile(sPutDoSlikeQS)
            End Try

            ' An empty third answer hides the C text box and its panel. The visibility of btnC is
            ' set again just below.
            If txtC.Text = "" Then
                btnC.Visible = False
                txtC.Visible = False
                panelC.Visible = False
            Else
                btnC.Visible = True
                txtC.Visible = True
                panelC.Visible = True
            End If

            ' The label text is converted to an integer index. A question that has already been
            ' checked keeps its answer buttons hidden and Check disabled, so revisiting it only
            ' shows it.
            If aNiz(lblBrPit.Text) = 1 Then
                btnCheck.Enabled = False
                btnA.Visible = False
                btnB.Visible = False
                btnC.Visible = False

            Else
                ' Check is enabled before any option is chosen. Pressing it with nothing chosen
                ' still marks every correct option as missed; for example, with lA True, A turns
                ' Green with the error image and the question counts as wrong.
                btnCheck.Enabled = True

                btnA.Visible = True
                btnB.Visible = True
                btnC.Visible = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each tick adds one to counter, and the label shows whole minutes as counter / 60, treating
    ''' one tick as one second; for example, 125 ticks show "2 min.".
    ''' </summary>
    Private Sub satVezba_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatVezba.Tick
        counter = counter + 1
        lblSatVezba.Text = Int(counter / 60) & " min."

        ' The limit triggers when the whole minutes exceed 60, first at counter 3660 (3660 / 60 =
        ' 61). counter is reset before the message so the check cannot fire again while the box is
        ' open.
        If Int(counter / 60) > 60 Then
            counter = 0
            ' Uses the same 7 percent threshold as btnCheck_Click; for example, 9 penalty points
            ' out of 120 is 7.5 percent, so the warning is added.
            If nUkuNegativan / nSumNegativan * 100 > 7 Then
                sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
            Else
                sPoruka = ""
            End If
            ' The summary reads the labels, so it shows whatever btnCheck_Click last wrote there;
            ' a label that was never updated keeps its designer text.
            MsgBox("Isteklo vam je vrijeme" & vbNewLine & "Rješeno: " & lblCount.Text & " / " & lblUkupno.Text & vbNewLine & "Negativnih poena: " & lblBrBod.Text & " - " & lblProcNegativnih.Text & vbNewLine & vbNewLine & sPoruka)

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Marks option A as chosen with an X and disables it. btnCheck_Click reads the disabled state
    ''' as the selection, and Previous and Next stay locked until Check enables them again. Several
    ''' options can be chosen before checking.
    ''' </summary>
    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click
        btnA.Text = "X"
        btnA.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True
    End Sub

    ''' <summary>
    ''' Same marking as btnA_Click, for option B.
    ''' </summary>
    Private Sub btnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.Click
        btnB.Text = "X"
        btnB.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True
    End Sub
    ''' <summary>
    ''' Same marking as btnA_Click, for option C.
    ''' </summary>
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        btnC.Text = "X"
        btnC.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True
    End Sub

    ''' <summary>
    ''' Scores the current question. It compares each option's disabled state with its correct flag,
    ''' colours the options, updates the penalty or the correct count, and colours the number button
    ''' for this question.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click

        ' Recorded first so that a later visit to this question hides its answer buttons; the
        ' index is the question number taken from the label.
        aNiz(lblBrPit.Text) = 1

        lTacno = True
        btnPrethodni.Enabled = True
        btnNaredni.Enabled = True
        btnCheck.Enabled = False
        txtKomentar.Visible = True
        txtZakon.Visible = True

        ' Each option has four outcomes: chosen and correct gives the ok image and GreenYellow;
        ' correct but not chosen gives the error image, Green, and a wrong answer; chosen but not
        ' correct gives the error image, Red, and a wrong answer; neither leaves it unchanged. A
        ' question counts as right only when the chosen set equals the correct set.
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
        'BODOVI
        If lTacno = False Then
            ' For example, a question worth 4 added to an earlier 6 gives 10; with a total of 120,
            ' the next lines show 8.33%.
            nUkuNegativan += nNegativan
            lblBrBod.Text = nUkuNegativan
            Dim dProcNegativnih As Double
            ' / on two Integers yields a Double, so a zero total gives Infinity or NaN instead of
            ' raising an exception.
            dProcNegativnih = nUkuNegativan / nSumNegativan * 100
            ' n2 formats with two decimals and the current culture's separators.
            lblProcNegativnih.Text = String.Format("{0:n2}", dProcNegativnih) & "%"
        Else
            nTacnoResen += 1
            lblCount.Text = nTacnoResen.ToString
        End If
        ' All options stay disabled until navigation enables them again, so the checked question
        ' cannot be changed.
        btnA.Enabled = False
        btnB.Enabled = False
        btnC.Enabled = False

        ' The label text is compared as a number with each case. Question number N colours
        ' btnKlikN, and numbers outside 1 to 38 colour nothing.
        Select Case (lblBrPit.Text)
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
            Case 11
                If lTacno = False Then
                    btnKlik11.BackColor = Color.Red
                Else
                    btnKlik11.BackColor = Color.GreenYellow
                End If
            Case 12
                If lTacno = False Then
                    btnKlik12.BackColor = Color.Red
                Else
                    btnKlik12.BackColor = Color.GreenYellow
                End If
            Case 13
                If lTacno = False Then
                    btnKlik13.BackColor = Color.Red
                Else
                    btnKlik13.BackColor = Color.GreenYellow
                End If
            Case 14
                If lTacno = False Then
                    btnKlik14.BackColor = Color.Red
                Else
                    btnKlik14.BackColor = Color.GreenYellow
                End If
            Case 15
                If lTacno = False Then
                    btnKlik15.BackColor = Color.Red
                Else
                    btnKlik15.BackColor = Color.GreenYellow
                End If
            Case 16
                If lTacno = False Then
                    btnKlik16.BackColor = Color.Red
                Else
                    btnKlik16.BackColor = Color.GreenYellow
                End If
            Case 17
                If lTacno = False Then
                    btnKlik17.BackColor = Color.Red
                Else
                    btnKlik17.BackColor = Color.GreenYellow
                End If
            Case 18
                If lTacno = False Then
                    btnKlik18.BackColor = Color.Red
                Else
                    btnKlik18.BackColor = Color.GreenYellow
                End If
            Case 19
                If lTacno = False Then
                    btnKlik19.BackColor = Color.Red
                Else
                    btnKlik19.BackColor = Color.GreenYellow
                End If
            Case 20
                If lTacno = False Then
                    btnKlik20.BackColor = Color.Red
                Else
                    btnKlik20.BackColor = Color.GreenYellow
                End If
            Case 21
                If lTacno = False Then
                    btnKlik21.BackColor = Color.Red
                Else
                    btnKlik21.BackColor = Color.GreenYellow
                End If
            Case 22
                If lTacno = False Then
                    btnKlik22.BackColor = Color.Red
                Else
                    btnKlik22.BackColor = Color.GreenYellow
                End If
            Case 23
                If lTacno = False Then
                    btnKlik23.BackColor = Color.Red
                Else
                    btnKlik23.BackColor = Color.GreenYellow
                End If
            Case 24
                If lTacno = False Then
                    btnKlik24.BackColor = Color.Red
                Else
                    btnKlik24.BackColor = Color.GreenYellow
                End If
            Case 25
                If lTacno = False Then
                    btnKlik25.BackColor = Color.Red
                Else
                    btnKlik25.BackColor = Color.GreenYellow
                End If
            Case 26
                If lTacno = False Then
                    btnKlik26.BackColor = Color.Red
                Else
                    btnKlik26.BackColor = Color.GreenYellow
                End If
            Case 27
                If lTacno = False Then
                    btnKlik27.BackColor = Color.Red
                Else
                    btnKlik27.BackColor = Color.GreenYellow
                End If
            Case 28
                If lTacno = False Then
                    btnKlik28.BackColor = Color.Red
                Else
                    btnKlik28.BackColor = Color.GreenYellow
                End If
            Case 29
                If lTacno = False Then
                    btnKlik29.BackColor = Color.Red
                Else
                    btnKlik29.BackColor = Color.GreenYellow
                End If
            Case 30
                If lTacno = False Then
                    btnKlik30.BackColor = Color.Red
                Else
                    btnKlik30.BackColor = Color.GreenYellow
                End If
            Case 31
                If lTacno = False Then
                    btnKlik31.BackColor = Color.Red
                Else
                    btnKlik31.BackColor = Color.GreenYellow
                End If
            Case 32
                If lTacno = False Then
                    btnKlik32.BackColor = Color.Red
                Else
                    btnKlik32.BackColor = Color.GreenYellow
                End If
            Case 33
                If lTacno = False Then
                    btnKlik33.BackColor = Color.Red
                Else
                    btnKlik33.BackColor = Color.GreenYellow
                End If
            Case 34
                If lTacno = False Then
                    btnKlik34.BackColor = Color.Red
                Else
                    btnKlik34.BackColor = Color.GreenYellow
                End If
            Case 35
                If lTacno = False Then
                    btnKlik35.BackColor = Color.Red
                Else
                    btnKlik35.BackColor = Color.GreenYellow
                End If
            Case 36
                If lTacno = False Then
                    btnKlik36.BackColor = Color.Red
                Else
                    btnKlik36.BackColor = Color.GreenYellow
                End If
            Case 37
                If lTacno = False Then
                    btnKlik37.BackColor = Color.Red
                Else
                    btnKlik37.BackColor = Color.GreenYellow
                End If
            Case 38
                If lTacno = False Then
                    btnKlik38.BackColor = Color.Red
                Else
                    btnKlik38.BackColor = Color.GreenYellow
                End If
        End Select

        ' Counts Check clicks, not distinct questions.
        nKlikOdg += 1

        ' The message appears from the 38th check onward, and only if the penalty share is
        ' above 7 percent.
        If nKlikOdg >= 38 AndAlso (nUkuNegativan / nSumNegativan * 100 > 7) Then
            MsgBox("Tvoje znanje nije zadovoljavajuće!")
        End If

    End Sub

End Class
