' Runs a practice test over the rows of the PITANJA table in an Access database opened through the
' Jet OLE DB provider. Loading first sums br_bodova over every row to get the percentage base,
' then fills sviPodaci once with all rows and shows the first one. Previous and Next move
' trenutniRecord and call prikazisliku, which copies that row into the controls and into lA, lB,
' lC and nNegativan. The letter buttons record a pick by disabling themselves, and btnCheck_Click
' compares those disabled states with lA to lC, so it relies on prikazisliku having run for the
' same row. Checking scores the question, colours its numbered tile and marks it in aNiz, which
' prikazisliku reads to lock questions already checked, while a timer ends the session with a
' summary.
Imports System.Data.OleDb
Public Class PracticeForm
    ''' <summary>
    ''' Holds the whole PITANJA result once Load has filled it; table 0 is the only table read, and
    ''' trenutniRecord is a row index into it that starts at the first row.
    ''' </summary>
    Dim sviPodaci As DataSet = New DataSet
    Dim trenutniRecord As Integer = 0
    Dim nTacan As Integer
    Dim nNegativan As Integer
    ''' <summary>
    ''' Running total of br_bodova over questions checked as wrong; divided by nSumNegativan it
    ''' gives the percentage shown in lblProcNegativnih and compared with 7.
    ''' </summary>
    Dim nUkuNegativan As Integer = 0
    ''' <summary>
    ''' Sum of br_bodova over all rows, read once in Load; it is the denominator of every
    ''' negative-points percentage.
    ''' </summary>
    Dim nSumNegativan As Integer
    Dim lOdgovoreno As Boolean
    Const PutDoBaze As String = "L.mdb"
    Const PutDoSlika As String = "slike/"
    Dim counter As Integer = 0                          'brojac za timer
    Dim nOdgovoreno As Integer = 0                      'broj odgovorenih pitanja
    Dim nBrPit As Integer = 0                           'broj tekuceg pitanja
    Dim intRowsAffected As Integer
    ''' <summary>
    ''' lA, lB and lC hold the current row's odgovorioa, odgovoriob and odgovorioc flags, which
    ''' btnCheck_Click treats as meaning that answer is correct.
    ''' </summary>
    Dim lA, lB, lC, lD, lE As Boolean
    ''' <summary>
    ''' Set on each check, and True only when the picked buttons match the correct flags exactly.
    ''' </summary>
    Dim lTacno As Boolean

    Dim nTacnoUkupno As Integer                         'broj pitanja u jednom testu

    ''' <summary>
    ''' Count of questions checked as fully correct; it is shown in lblCount and quoted by the timer
    ''' summary.
    ''' </summary>
    Dim nTacnoResen As Integer = 0
    ''' <summary>
    ''' Indices run from 0 to 48 and are addressed directly by the rb_pit number shown in lblBrPit;
    ''' a 1 marks that question as already checked.
    ''' </summary>
    Dim aNiz(48) As Integer
    ''' <summary>
    ''' Number of checks done in this session.
    ''' </summary>
    Dim nKlikOdg As Integer = 0
    Dim sPoruka As String
    Private conn As OleDbConnection
    Private Adapter As OleDbDataAdapter = New OleDbDataAdapter
    ''' <summary>
    ''' Marker images shown on the letter buttons after a check; their paths are relative to the
    ''' working directory, unlike the database path, which is built from Application.StartupPath.
    ''' </summary>
    Dim PathBottonOk As String = PutDoSlika & "ok.png"
    Dim PathBottonError As String = PutDoSlika & "error.png"
    ''' <summary>
    ''' Closes the connection before closing the form; the load has closed it after the fill.
    ''' </summary>
    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        conn.Close()
        Me.Close()
    End Sub

    Private Sub PracticeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while opening the database or showing the first question is shown, and
        ' the form closes. The letter images below load outside the Try.
        Try
            ' otvaram bazu
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";" + "Jet OLEDB:Database Password=DB_PASSWORD;")

            ' First pass: the total points of all questions, read with its own open and close of
            ' the connection.
            Dim selSumNegativan As String
            Dim cmdSumNegativan As OleDbCommand
            conn.Open()
            selSumNegativan = "SELECT SUM (br_bodova) FROM PITANJA"
            cmdSumNegativan = New OleDbCommand(selSumNegativan, conn)
            ' ExecuteScalar returns the single SUM value as an Object; Int truncates it to a whole
            ' number for nSumNegativan.
            nSumNegativan = Int(cmdSumNegativan.ExecuteScalar)
            conn.Close()

            Dim sSQL As String
            Dim cmdCount As OleDbCommand

            ' The connection is opened again and stays open through Fill, because Fill leaves an
            ' open connection as it found it. It is closed right after.
            conn.Open()
            ' All columns are loaded because prikazisliku and the navigation read many of them by
            ' name, including pitanje, odgovora to odgovorc, komentar, zakon, the three answer
            ' flags, odgovorio, br_bodova, rb_pit and sif_slike.
            sSQL = "Select * FROM PITANJA"
            cmdCount = New OleDbCommand(sSQL, conn)
            Adapter.SelectCommand = cmdCount


            Adapter.Fill(sviPodaci)


            conn.Close()

            ' Shows row 0, since trenutniRecord still holds its initial value of 0.
            prikazisliku()

        Catch ex As Exception
            ' Closes whichever connection was open when the failure happened; Me.Close does not
            ' leave this method, so the lines after End Try still run.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try
        ' btnC gets its letter image even when the first question has no third answer;
        ' prikazisliku decides whether it is visible.
        btnA.Image = Image.FromFile(PutDoSlika & "slovoA.png")
        btnB.Image = Image.FromFile(PutDoSlika & "slovoB.png")
        btnC.Image = Image.FromFile(PutDoSlika & "slovoC.png")

    End Sub

    Private Sub btnPrethodni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrethodni.Click
        prikaziPrethodni()
    End Sub
    Private Sub prikaziPrethodni()

        ' On the first row Previous does nothing; otherwise the row index drops by one before the
        ' new row is displayed.
        If trenutniRecord > 0 Then
            trenutniRecord -= 1
            ' The odgovorio flag of the row being moved to is read into lOdgovoreno, and then the
            ' row is displayed.
            lOdgovoreno = CBool(sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorio"))

            If lOdgovoreno = False Then
                prikazisliku()
            Else
                prikazisliku()
            End If

        Else
            Exit Sub
        End If
        ' This reset runs only after a move; Previous on the first row changes nothing.
        ' Re-enabling btnA to btnC matters because btnCheck_Click reads a disabled button as a
        ' picked answer.
        txtKomentar.Visible = False
        txtZakon.Visible = False
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""
        ' Restores the letter images, replacing any ok or error marker that btnCheck_Click left on
        ' the row just left.
        btnA.Image = Image.FromFile(PutDoSlika & "slovoA.png")
        btnB.Image = Image.FromFile(PutDoSlika & "slovoB.png")
        btnC.Image = Image.FromFile(PutDoSlika & "slovoC.png")
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow
    End Sub

    Private Sub btnNaredni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaredni.Click
        'sledece
        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            ' The upper bound is Rows.Count - 1, so Next on the last row leaves the index
            ' unchanged and skips the reset below; with 48 rows the index stops at 47.
            trenutniRecord = trenutniRecord + 1
            lOdgovoreno = CBool(sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorio"))

            If lOdgovoreno = False Then
                prikazisliku()
            Else
                prikazisliku()
            End If
        Else
            Exit Sub
        End If

        ' Same reset as in prikaziPrethodni: the comment and law text are hidden, X marks and
        ' disabled states are cleared, and the letter images and yellow backgrounds are restored,
        ' so no pick carries over to the new row.
        txtKomentar.Visible = False
        txtZakon.Visible = False
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""
        btnA.Image = Image.FromFile(PutDoSlika & "slovoA.png")
        btnB.Image = Image.FromFile(PutDoSlika & "slovoB.png")
        btnC.Image = Image.FromFile(PutDoSlika & "slovoC.png")
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow
    End Sub

    ''' <summary>
    ''' Copies the row at trenutniRecord into the form and into the fields btnCheck_Click reads: lA
    ''' to lC as correct-answer flags, nNegativan as the row's points and nBrPit as its number. When
    ''' the DataSet has no table or no rows it does nothing, and the controls keep their current
    ''' content.
    ''' </summary>
    Private Sub prikazisliku()
        If sviPodaci.Tables.Count > 0 Then
            'da bi postojali redovi u tableu, broj redova mora biti veci od 0
            If sviPodaci.Tables(0).Rows.Count > 0 Then

                ' Both file names come from sif_slike: the .gif is tried first, and the .qs only
                ' when loading the .gif throws; if both fail, the exception goes on to the caller.
                Dim sPutDoSlike As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString() & ".qs"
                Dim sPutDoSlike2 As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord).Item("sif_slike").ToString() & ".gif"

                Dim nUkupnoPitanja As Integer
                nUkupnoPitanja = sviPodaci.Tables(0).Rows.Count

                Me.txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("pitanje").ToString()
                Me.txtA.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovora").ToString()
                Me.txtB.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorb").ToString()
                Me.txtC.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorc").ToString()
                Me.txtKomentar.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("komentar").ToString()
                Me.txtZakon.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("zakon").ToString()

                lA = CBool(sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorioa"))
                lB = CBool(sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovoriob"))
                lC = CBool(sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorioc"))

                ' br_bodova is the amount a wrong check adds to nUkuNegativan; CInt of its text
                ' needs a numeric value.
                nNegativan = CInt(sviPodaci.Tables(0).Rows(trenutniRecord).Item("br_bodova").ToString())
                nBrPit = CInt(sviPodaci.Tables(0).Rows(trenutniRecord).Item("rb_pit").ToString())

                lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord).Item("rb_pit").ToString()

                ' The total shown is the row count of the loaded table, not a fixed test size.
                nTacnoUkupno = nUkupnoPitanja
                lblUkupno.Text = nTacnoUkupno.ToString

                Try
                    picSlika.Image = Image.FromFile(sPutDoSlike2)
                Catch
                    picSlika.Image = Image.FromFile(sPutDoSlike)
                End Try

                ' An empty third answer hides the C text and its panel, for questions that have
                ' only two answers.
                If txtC.Text = "" Then
                    btnC.Visible = False
                    txtC.Visible = False
                    panelC.Visible = False
                Else
                    btnC.Visible = True
                    txtC.Visible = True
                    panelC.Visible = True
                End If


                ' Looks up aNiz by the question number in lblBrPit, not by the row index. For a
                ' checked question the check button is disabled and all three letter buttons are
                ' hidden, so it cannot be answered twice; this block also sets btnC's visibility
                ' again after the block above.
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
        End If
    End Sub

    ''' <summary>
    ''' Each tick adds one to counter, and the label treats every 60 ticks as one minute.
    ''' </summary>
    Private Sub satVezba_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatVezba.Tick
        Dim dProcNegativnih As Double
        'satnica
        counter += 1
        lblSatVezba.Text = Int(counter / 60) & " min."

        ' The limit is passed only when the whole minutes exceed 60: counter 3659 gives Int 60 and
        ' the session goes on, while 3660 gives 61 and ends it.
        If Int(counter / 60) > 60 Then
            counter = 0
            ' Same percentage as in btnCheck_Click: with nUkuNegativan 15 and nSumNegativan 200 it
            ' is 7.5, which is above 7, so the warning text is added to the summary.
            dProcNegativnih = (nUkuNegativan / nSumNegativan) * 100
            If dProcNegativnih > 7 Then
                sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
            Else
                sPoruka = ""
            End If
            ' The summary is built from the labels, so it shows the values that btnCheck_Click and
            ' prikazisliku last displayed.
            MsgBox("Isteklo vam je vrijeme" & vbCrLf & "Rješeno: " & lblCount.Text & " / " & lblUkupno.Text & vbCrLf & "Negativnih poena: " & lblBrBod.Text & " - " & lblProcNegativnih.Text & vbCrLf & vbCrLf & sPoruka)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' A pick is recorded only by disabling the button, which is what btnCheck_Click reads, and
    ''' several letters may be picked. Previous and Next stay disabled until the check, so a
    ''' question with a pick must be checked before leaving it.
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

    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Dim dProcNegativnih As Double
        ' Marks the question as checked by its rb_pit number before scoring, so coming back to it
        ' later locks its answers.
        aNiz(CInt(lblBrPit.Text)) = 1
        lTacno = True
        btnPrethodni.Enabled = True
        btnNaredni.Enabled = True
        btnCheck.Enabled = False
        txtKomentar.Visible = True
        txtZakon.Visible = True

        ' Each letter is handled the same way. Correct and picked gives the ok image and
        ' GreenYellow; correct but not picked gives the error image and Green and fails the
        ' question; picked but wrong gives the error image and Red and fails it; neither leaves it
        ' unchanged. Example: with A and C correct and only A picked, A turns GreenYellow, C turns
        ' Green and lTacno becomes False.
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

        ' A failed question adds its br_bodova to the total: for example, 3 points added to 12
        ' gives 15, shown with two decimals as 7.50% of a 200-point base. A correct question only
        ' raises the count of solved questions.
        If lTacno = False Then
            nUkuNegativan = nUkuNegativan + nNegativan
            lblBrBod.Text = CStr(nUkuNegativan)
            lblProcNegativnih.Text = String.Format("{0:n2}", ((nUkuNegativan / nSumNegativan) * 100)) & "%"
        Else
            nTacnoResen += 1
            lblCount.Text = nTacnoResen.ToString
        End If

        ' All three buttons are disabled after scoring, so the letters stay unclickable until
        ' navigation enables them again.
        btnA.Enabled = False            'pregledano
        btnB.Enabled = False
        btnC.Enabled = False

        'traži prethodno obrađeno da ga oboji
        Select Case lblBrPit.Text
            ' The text of lblBrPit is compared with each number, and the matching numbered tile
            ' turns Red or GreenYellow; numbers outside 1 to 48 colour no tile.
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
            Case 39
                If lTacno = False Then
                    btnKlik39.BackColor = Color.Red
                Else
                    btnKlik39.BackColor = Color.GreenYellow
                End If
            Case 40
                If lTacno = False Then
                    btnKlik40.BackColor = Color.Red
                Else
                    btnKlik40.BackColor = Color.GreenYellow
                End If
            Case 41
                If lTacno = False Then
                    btnKlik41.BackColor = Color.Red
                Else
                    btnKlik41.BackColor = Color.GreenYellow
                End If
            Case 42
                If lTacno = False Then
                    btnKlik42.BackColor = Color.Red
                Else
                    btnKlik42.BackColor = Color.GreenYellow
                End If
            Case 43
                If lTacno = False Then
                    btnKlik43.BackColor = Color.Red
                Else
                    btnKlik43.BackColor = Color.GreenYellow
                End If
            Case 44
                If lTacno = False Then
                    btnKlik44.BackColor = Color.Red
                Else
                    btnKlik44.BackColor = Color.GreenYellow
                End If
            Case 45
                If lTacno = False Then
                    btnKlik45.BackColor = Color.Red
                Else
                    btnKlik45.BackColor = Color.GreenYellow
                End If
            Case 46
                If lTacno = False Then
                    btnKlik46.BackColor = Color.Red
                Else
                    btnKlik46.BackColor = Color.GreenYellow
                End If
            Case 47
                If lTacno = False Then
                    btnKlik47.BackColor = Color.Red
                Else
                    btnKlik47.BackColor = Color.GreenYellow
                End If
            Case 48
                If lTacno = False Then
                    btnKlik48.BackColor = Color.Red
                Else
                    btnKlik48.BackColor = Color.GreenYellow
                End If
        End Select

        ' nKlikOdg counts checks in this session, so nKlikOdg >= 48 is first true on the 48th
        ' check, when every question of the test has been checked.
        nKlikOdg = nKlikOdg + 1
        ' Computed after every check, but only used from the 48th check onward.
        dProcNegativnih = (nUkuNegativan / nSumNegativan) * 100
        ' uslov za prekid testa
        If nKlikOdg >= 48 Then
            ' From then on, the warning appears on each check that ends above 7 percent; the form
            ' stays open.
            If dProcNegativnih > 7 Then
                MsgBox("Tvoje znanje nije zadovoljavajuće!")          ' maximalan procenat negativnih
            End If
        End If
    End Sub

End Class
