' Runs a timed multiple-choice quiz over the rows of the PITANJA table in an Access database
' opened through OLE DB. The load handler sums br_bodova once as the denominator for the
' lost-point percentage, fills sviPodaci with every row and calls prikazisliku, which copies the
' row at trenutniRecord into the controls. Clicking btnA, btnB or btnC disables that button, and
' btnCheck_Click later reads Enabled = False as "chosen", scores the question, records it in aNiz
' and colours the matching btnKlik button. The navigation handlers move trenutniRecord and reset
' the option buttons, while the SatVezba timer ends the session after enough ticks.
Imports System.Data.OleDb

Public Class ATestForm
    ''' <summary>
    ''' The load handler joins this file name to Application.StartupPath, so the database must sit
    ''' next to the executable.
    ''' </summary>
    Private Const PutDoBaze As String = "L.mdb"
    ''' <summary>
    ''' Prefix for picture paths built in prikazisliku; being relative, it and the icon paths below
    ''' resolve against the process's current directory, not the startup folder.
    ''' </summary>
    Private Const PutDoSlika As String = "slike/"
    ''' <summary>
    ''' Holds the single table filled from PITANJA; every handler reads Tables(0) and indexes it
    ''' with trenutniRecord.
    ''' </summary>
    Dim sviPodaci As New DataSet
    ''' <summary>
    ''' Zero-based row index into Tables(0); the navigation code keeps it between 0 and Rows.Count -
    ''' 1.
    ''' </summary>
    Dim trenutniRecord As Integer = 0
    Private nTacan As Integer
    Dim nNegativan As Integer
    ''' <summary>
    ''' Running total of br_bodova from questions checked wrong; btnCheck_Click adds to it and
    ''' divides it by nSumNegativan for the percentage.
    ''' </summary>
    Dim nUkuNegativan As Integer = 0
    ''' <summary>
    ''' Sum of br_bodova over all rows, read once at load and used as the denominator of every
    ''' percentage; if it is 0, the Double division yields NaN or Infinity instead of throwing.
    ''' </summary>
    Dim nSumNegativan As Integer
    Dim lOdgovoreno As Boolean
    ''' <summary>
    ''' Timer tick count; satVezba_Tick shows it divided by 60 as minutes.
    ''' </summary>
    Dim counter As Integer = 0
    Dim nOdgovoreno As Integer = 0
    Dim nBrPit As Integer = 0
    Dim intRowsAffected As Integer
    ''' <summary>
    ''' Copy of the current row's odgovorioa value; btnCheck_Click treats True as meaning option A
    ''' must be chosen, and lB and lC work the same way for B and C.
    ''' </summary>
    Dim lA As Boolean
    Dim lB As Boolean
    Dim lC As Boolean
    Dim lD As Boolean
    Dim lE As Boolean
    Dim lTacno As Boolean
    Dim nTacnoUkupno As Integer
    ''' <summary>
    ''' Count of checks where the chosen options matched the correct ones exactly.
    ''' </summary>
    Dim nTacnoResen As Integer = 0
    ''' <summary>
    ''' Indices 0 to 38, indexed by the question number rb_pit; a value of 1 marks that question as
    ''' already checked.
    ''' </summary>
    Dim aNiz(38) As Integer
    ''' <summary>
    ''' Counts every run of btnCheck_Click; from 38 on, the final threshold test runs.
    ''' </summary>
    Dim nKlikOdg As Integer = 0
    Dim sPoruka As String
    Private conn As OleDbConnection
    Private Adapter As OleDbDataAdapter = New OleDbDataAdapter
    ''' <summary>
    ''' Icons btnCheck_Click puts on each option button to show whether it matched.
    ''' </summary>
    Dim PathBottonOk As String = "slike/ok.png"
    Dim PathBottonError As String = "slike/error.png"

    ''' <summary>
    ''' The load closes the connection after the fill; closing it again here does nothing.
    ''' </summary>
    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        conn.Close()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Reads the point total, loads every question and shows the first.
    ''' </summary>
    Private Sub ATestForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Any failure in opening or querying lands in the Catch below.
            conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";" & "Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            'SUMA NEG POENA IZ PITANJA
            Dim sqlSUMA As String
            Dim dpSUMA As OleDb.OleDbCommand
            sqlSUMA = "SELECT SUM (br_bodova) FROM PITANJA"
            dpSUMA = New OleDb.OleDbCommand(sqlSUMA, conn)
            ' If the sum or the fill fails, the Catch shows the error and closes the form.
            nSumNegativan = Int(dpSUMA.ExecuteScalar)
            conn.Close()
            conn.Open()
            'Get all the records from the table
            Dim sql As String
            Dim dCommand As OleDbCommand
            sql = "Select * FROM PITANJA"
            dCommand = New OleDbCommand(sql, conn)
            Adapter.SelectCommand = dCommand
            ' The connection is already open, so Fill leaves it open, which is why the next line
            ' closes it; the rows land in sviPodaci.Tables(0).
            Adapter.Fill(sviPodaci)
            conn.Close()
            ' trenutniRecord is still 0 here, so the first row is shown.
            prikazisliku()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try
        ' These letter images sit after the Try, so they are set whether or not the load
        ' succeeded.
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")

    End Sub
    Private Sub btnPrethodni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrethodni.Click
        prikaziPrethodni()
    End Sub
    ''' <summary>
    ''' Steps back one row, then resets the option controls to their unanswered look; prikazisliku
    ''' sets only visibility from aNiz, so the enabled state, text, images and colours must be reset
    ''' here.
    ''' </summary>
    Private Sub prikaziPrethodni()

        ' On the first question the index does not move, and the question stays as it is.
        If trenutniRecord > 0 Then
            trenutniRecord -= 1

            ' Both branches call prikazisliku the same way, so the odgovorio value does not change
            ' what is shown.
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio")
            If lOdgovoreno = False Then
                prikazisliku()
            Else
                prikazisliku()

            End If
        Else
            Exit Sub
        End If
        ' Hides the explanation fields that btnCheck_Click showed for the question just left.
        txtKomentar.Visible = False
        txtZakon.Visible = False

        ' Re-enabling clears any choice, because btnCheck_Click reads a disabled option button as
        ' chosen.
        btnA.Enabled = True
        btnB.Enabled = True
        btnC.Enabled = True
        btnA.Text = ""
        btnB.Text = ""
        btnC.Text = ""


        ' Replaces the ok or error icons that btnCheck_Click may have put on the buttons.
        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")
        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow
    End Sub
    ''' <summary>
    ''' Moves forward one row with the same reset of option controls as prikaziPrethodni; a change
    ''' to one reset usually belongs in both.
    ''' </summary>
    Private Sub btnNaredni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaredni.Click

        ' Here the index stops at the last row, and the question stays as it is.
        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then
            trenutniRecord += 1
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
    ''' Copies the row at trenutniRecord into the question, answer, comment and law fields and
    ''' caches its correct-answer flags, points and number for btnCheck_Click. With no table or no
    ''' rows it does nothing, so an empty PITANJA leaves the form blank.
    ''' </summary>
    Private Sub prikazisliku()
        If sviPodaci.Tables.Count > 0 Then
            If sviPodaci.Tables(0).Rows.Count > 0 Then

                ' Both picture paths share the sif_slike value and differ only in extension; the
                ' .gif is tried first.
                Dim sPutDoSlikeQS As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".qs"
                Dim sPutDoSlikeGIF As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".gif"
                Dim nZapisUkupno As Integer = sviPodaci.Tables(0).Rows.Count
                txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("pitanje").ToString
                txtA.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovora").ToString
                txtB.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorb").ToString
                txtC.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorc").ToString

                txtKomentar.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("komentar").ToString
                txtZakon.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("zakon").ToString
                ' These columns must hold values convertible to Boolean; a DBNull cannot be
                ' converted and throws.
                lA = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioa")
                lB = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovoriob")
                lC = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioc")
                ' The value goes through ToString and is converted back to Integer implicitly, so
                ' the column must hold digits.
                nNegativan = sviPodaci.Tables(0).Rows(trenutniRecord)("br_bodova").ToString
                nBrPit = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString
                lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString

                'ukupni broj tacnih
                nTacnoUkupno = nZapisUkupno
                lblUkupno.Text = nTacnoUkupno.ToString

                Try
                    ' If the .gif is missing or unreadable, Image.FromFile throws and the .qs path
                    ' is tried; if that fails too, the exception leaves this method.
                    picSlika.Image = Image.FromFile(sPutDoSlikeGIF)
                Catch
                    picSlika.Image = Image.FromFile(sPutDoSlikeQS)
                End Try
                ' A blank third answer hides all C controls, giving a two-option question.
                If txtC.Text = "" Then
                    btnC.Visible = False
                    txtC.Visible = False
                    panelC.Visible = False

                Else
                    btnC.Visible = True
                    txtC.Visible = True
                    panelC.Visible = True

                End If
                ' lblBrPit.Text is converted implicitly to an integer index; for a question
                ' already checked, the option buttons are hidden and btnCheck is disabled, so it
                ' is not answered again from this view.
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
    ''' <summary>
    ''' Each tick adds one to counter and shows whole minutes as Int(counter / 60); 125 ticks show
    ''' "2 min.".
    ''' </summary>
    Private Sub satVezba_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SatVezba.Tick
        counter = counter + 1
        lblSatVezba.Text = Int(counter / 60) & " min."
        Dim Msg As String

        ' The test is strict: counter 3659 gives Int(60.98) = 60 and the quiz goes on, while 3660
        ' gives 61 and ends the session.
        If Int(counter / 60) > 60 Then
            counter = 0
            ' Same 7 percent threshold as at the end of btnCheck_Click; 8 points lost out of 100
            ' is 8 percent and adds the warning.
            If (nUkuNegativan / nSumNegativan * 100) > 7 Then
                sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
            Else
                sPoruka = ""

            End If
            ' The summary reuses the label texts rather than the counters, so it shows whatever
            ' btnCheck_Click last wrote, or the labels' initial text if nothing was checked.
            Msg = "Isteklo vam je vrijeme" & vbCrLf & "Rješeno: " & lblCount.Text & " / " & lblUkupno.Text & vbCrLf & "Negativnih poena: " & lblBrBod.Text & " - " & lblProcNegativnih.Text & vbCrLf & vbCrLf & sPoruka
            MsgBox(Msg)
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Marks A as chosen; the X and Enabled = False are the choice state btnCheck_Click reads.
    ''' Navigation stays locked until the check runs, so a pending choice cannot be carried to
    ''' another question, and several options can be chosen before checking.
    ''' </summary>
    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click
        btnA.Text = "X"
        btnA.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True

    End Sub

    ''' <summary>
    ''' Same as btnA_Click, for option B.
    ''' </summary>
    Private Sub btnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.Click
        btnB.Text = "X"
        btnB.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True
    End Sub

    ''' <summary>
    ''' Same as btnA_Click, for option C.
    ''' </summary>
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        btnC.Text = "X"
        btnC.Enabled = False
        btnPrethodni.Enabled = False
        btnNaredni.Enabled = False
        btnCheck.Enabled = True
    End Sub

    ''' <summary>
    ''' Scores the current question by comparing the disabled option buttons with lA, lB and lC,
    ''' updates the totals and colours, then disables every option so the result stays on screen
    ''' until navigation.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        ' Recorded first, so prikazisliku hides the options when this question is shown again.
        aNiz(lblBrPit.Text) = 1

        ' Starts as correct; any option whose chosen state disagrees with its flag clears it.
        lTacno = True
        btnPrethodni.Enabled = True
        btnNaredni.Enabled = True
        btnCheck.Enabled = False
        txtKomentar.Visible = True
        txtZakon.Visible = True
        'ovde se proveri da li je odgovor tacan
        ' kakav ko odgovori, tacan ili netacan, fokusira se na tacan odgovor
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
        ' Only an exactly matching set of choices counts as correct; anything else adds this
        ' question's br_bodova to the lost total.
        If lTacno = False Then
            'ukupno negativnih poena
            nUkuNegativan = nUkuNegativan + nNegativan
            lblBrBod.Text = nUkuNegativan
            'Procenat negativnih
            lblProcNegativnih.Text = String.Format("{0:n2}", (nUkuNegativan / (nSumNegativan) * 100)) & "%"

        Else
            'broj tacnih resenih
            nTacnoResen = nTacnoResen + 1
            lblCount.Text = nTacnoResen.ToString
        End If

        'prodji kroz niz od 1 do 38 (neka br pitanja bude broj)
        btnA.Enabled = False
        btnB.Enabled = False
        btnC.Enabled = False


        ' The label text is compared numerically with each Case, so the btnKlik button numbered
        ' like rb_pit turns Red or GreenYellow; numbers outside 1 to 38 colour nothing.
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
        ' Grows by one per check, whether the answer was right or wrong.
        nKlikOdg = nKlikOdg + 1

        ' From the 38th check on, the warning appears when lost points exceed 7 percent of
        ' nSumNegativan; with a sum of 50, 4 points is 8 percent and warns, while 3 points is 6
        ' percent and does not.
        If nKlikOdg >= 38 Then
            If (nUkuNegativan / nSumNegativan * 100) > 7 Then
                MsgBox("Tvoje znanje nije zadovoljavajuće!")
            End If
        End If


    End Sub

End Class
