Public Class frmTTestPSP
    ' PutDo konstanti baze Access
    'Constant koja predstavlja putanju do baze koju cemo koristi za 
    'povezivanje pomocu connection stringa
    Const PutDoBaze As String = "L.mdb"
    Const PutDoSlika As String = "slike/"

    'Memorisemo podatke u DataSet objekat
    Dim sviPodaci As New DataSet

    'Varijabla za cuvanje trenutnog reda u dataset
    Dim trenutniRecord As Integer = 0

    'Promenljiva tipa Integer za cuvanje datog negativnog broja poena
    Dim nTacan As Integer
    Dim nNegativan As Integer
    Dim nUkuNegativan As Integer = 0

    'Primenljiva tipa Integer za cuvanje trenutnog ukupnog broja pitanja u testu
    Dim nUkupno As Integer = 0
    Dim nBrBod As Integer = 0

    'Promenljiva tipa Integer za cuvanje broja ponudjenih odgovora na pitanje
    Dim nCount As Integer = 0

    'Promenljiva tipa Integer za cuvanje dozvoljene procenta ukupnog broja negativnih poena
    Dim nProcNegativnih As Integer = 0
    Dim nSumNegativan As Integer

    'Promenljiva tipa Boolean za cuvanje da li smo odgovorili na pitanje
    Dim lOdgovoreno As Boolean
    Dim counter As Integer = 0

    'Promenljiva tipa Integer za cuvanje broja odgovora na pitanje
    Dim nOdgovoreno As Integer = 0
    Dim nBrPit As Integer = 0

    'Promenljiva tipa Integer za cuvanje broja upisanih slova konacnog reda
    Dim intRowsAffected As Integer

    'Promenljiva tipa Boolean za cuvanje odgovora
    Dim lA As Boolean
    Dim lB As Boolean
    Dim lC As Boolean
    Dim lD As Boolean
    Dim lE As Boolean

    'Promenljiva tipa Boolean za cuvanje tacnosti odgovora
    Dim lTacno As Boolean

    'Promenljiva tipa Integer za cuvanje broja tacnih odgovora u testu
    Dim nTacnoUkupno As Integer

    'Promenljiva tipa Integer za cuvanje broja tacno resenih pitanja
    Dim nTacnoResen As Integer = 0
    ''' <summary>
    ''' Indexed by the question number shown in lblBrPit, so rb_pit must stay within 0 to 48; a
    ''' value of 1 means the question was already checked.
    ''' </summary>
    Dim aNiz(48) As Integer

    Dim nKlikOdg As Integer = 0
    Dim sPoruka As String

    'Promenljiva tipa Connection
    Dim conn As OleDb.OleDbConnection
    Dim Adapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter

    Dim PathBottonOk As String = "slike/ok.png"
    Dim PathBottonError As String = "slike/error.png"

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        conn.Close()
        Me.Close()
    End Sub

    Private Sub frmTTestPSP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failure while loading is shown, and the form closes.
        ' prikazisliku checks the table and row counts before reading.
        Try
            'Kreiramo konekciju sa bazom
            conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")

            'Otvaram konekciju
            conn.Open()

            'Racunam i memorisem sumu negativnih poena

            Dim sqlCommand1 As String = "SELECT SUM (br_bodova) FROM PITANJA"
            Dim SumaNeg As New OleDb.OleDbCommand(sqlCommand1, conn)
            ' This total is the divisor for every penalty percentage on this form.
            nSumNegativan = Int(SumaNeg.ExecuteScalar)

            'Zatvaram konekciju
            conn.Close()

            'Otvaram konekciju
            conn.Open()

            Dim sql As String = "Select * FROM PITANJA"

            'Kreira se komanda
            Dim command As New OleDb.OleDbCommand(sql, conn)

            'Potom se dodeljuje adapteru objekat command
            Adapter.SelectCommand = command

            'Popunjavanje podataka u dataset
            Adapter.Fill(sviPodaci)
            conn.Close()


            prikazisliku()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try

        'Dodaju se slike botonima
        btnA.Image = System.Drawing.Image.FromFile("slike/slovoA.png")
        btnB.Image = System.Drawing.Image.FromFile("slike/slovoB.png")
        btnC.Image = System.Drawing.Image.FromFile("slike/slovoC.png")


    End Sub

    Private Sub btnPrethodni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrethodni.Click

        prikaziPrethodni()

    End Sub

    Private Sub prikaziPrethodni()

        If trenutniRecord > 0 Then

            trenutniRecord -= 1

            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorio")

            If lOdgovoreno = False Then

                prikazisliku()

            Else


                prikazisliku()

            End If

        Else
            Exit Sub
        End If

        ' The reset comes after prikazisliku and changes only Enabled, Text, Image and colour, so
        ' the hidden state that prikazisliku set for a checked question remains.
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

    Private Sub btnNaredni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaredni.Click

        If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then

            trenutniRecord += 1

            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord).Item("odgovorio")

            If lOdgovoreno = False Then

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

        btnA.Image = System.Drawing.Image.FromFile("slike/slovoA.png")
        btnB.Image = System.Drawing.Image.FromFile("slike/slovoB.png")
        btnC.Image = System.Drawing.Image.FromFile("slike/slovoC.png")

        txtA.BackColor = Color.LightYellow
        txtB.BackColor = Color.LightYellow
        txtC.BackColor = Color.LightYellow

    End Sub

    Private Sub prikazisliku()

        If sviPodaci.Tables.Count > 0 Then

            If sviPodaci.Tables(0).Rows.Count > 0 Then

                ' The picture is named by sif_slike with a .qs extension, for example sif_slike 12
                ' gives "slike/12.qs".
                Dim sPutDoSlike As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".qs"

                nUkupno = sviPodaci.Tables(0).Rows.Count

                'Ispisujemo tekst pitanja i odgovora
                txtPitanje.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("pitanje").ToString
                txtA.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovora").ToString
                txtB.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorb").ToString
                txtC.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorc").ToString

                ' These flags say which options are correct, and btnCheck compares them with the
                ' buttons the learner disabled.
                lA = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioa")
                lB = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovoriob")
                lC = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioc")

                nNegativan = sviPodaci.Tables(0).Rows(trenutniRecord)("br_bodova").ToString

                nBrPit = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString

                lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString

                nTacnoUkupno = nUkupno

                'Ova e zatoa sto foto ke se vcituva i mozebi nevalidna slika ke se vcitila
                'eroare ke ja ima
                Try
                    ' If the file cannot be loaded, the picture is cleared instead of keeping the
                    ' previous question's.
                    picSlika.Image = System.Drawing.Image.FromFile(sPutDoSlike)
                Catch
                    picSlika.Image = Nothing
                End Try

                ' A question with an empty third answer shows only options A and B.
                If txtC.Text = "" Then
                    btnC.Visible = False
                    txtC.Visible = False
                    panelC.Visible = False
                Else
                    btnC.Visible = True
                    txtC.Visible = True
                    panelC.Visible = True
                End If

                ' An already checked question keeps its buttons hidden so it cannot be answered
                ' again.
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

        counter += 1

        ' Int rounds down, so for example 120 ticks shows "2 min.".
        lblSatVezba.Text = Int(counter / 60) & " min."

        ' The timer fires every 1000 ms, so this ends the test once counter reaches 91 * 60 = 5460
        ' ticks, because Int(5459 / 60) is still 90.
        If Int(counter / 60) > 90 Then

            counter = 0

            ' The same 7 percent rule as after each check, for example 15 of 200 points is 7.5 and
            ' shows the message.
            If (nUkuNegativan / nSumNegativan) * 100 > 7 Then
                sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
            Else
                sPoruka = ""
            End If

            MsgBox("Isteklo vam je vrijeme" & vbNewLine & "Rješeno: " & nCount.ToString & " / " & nUkupno.ToString & vbNewLine & "Negativnih poena: " & nBrBod.ToString & " - " & nProcNegativnih.ToString & vbNewLine & vbNewLine & sPoruka)
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Choosing an answer locks Previous and Next until the question is checked, so a half-answered
    ''' question cannot be left.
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

        ' The question is marked as checked before scoring, so returning to it hides the answer
        ' buttons and it cannot be scored twice.
        aNiz(lblBrPit.Text) = 1

        lTacno = True

        btnPrethodni.Enabled = True
        btnNaredni.Enabled = True
        btnCheck.Enabled = False

        ' The chosen state is read from Enabled: an answer button disabled by its click counts as
        ' picked. Picked and correct shows the ok icon on GreenYellow; correct but not picked
        ' shows the error icon on Green; picked but wrong shows Red; neither leaves the option
        ' unchanged.
        If lA = True Then

            If btnA.Enabled = False Then

                btnA.Image = System.Drawing.Image.FromFile(PathBottonOk)
                txtA.BackColor = Color.GreenYellow

            Else

                btnA.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtA.BackColor = Color.Green
                lTacno = False

            End If

        Else

            If btnA.Enabled = False Then

                btnA.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtA.BackColor = Color.Red
                lTacno = False

            End If

        End If

        If lB = True Then

            If btnB.Enabled = False Then

                btnB.Image = System.Drawing.Image.FromFile(PathBottonOk)
                txtB.BackColor = Color.GreenYellow

            Else

                btnB.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtB.BackColor = Color.Green
                lTacno = False

            End If

        Else

            If btnB.Enabled = False Then

                btnB.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtB.BackColor = Color.Red
                lTacno = False

            End If

        End If

        If lC = True Then

            If btnC.Enabled = False Then

                btnC.Image = System.Drawing.Image.FromFile(PathBottonOk)
                txtC.BackColor = Color.GreenYellow

            Else

                btnC.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtC.BackColor = Color.Green
                lTacno = False

            End If

        Else

            If btnC.Enabled = False Then

                btnC.Image = System.Drawing.Image.FromFile(PathBottonError)
                txtC.BackColor = Color.Red
                lTacno = False

            End If

        End If

        If lTacno = False Then

            ' Each wrong check adds that question's br_bodova once; aNiz keeps the same question
            ' from adding it again.
            nUkuNegativan += nNegativan

            nBrBod = nUkuNegativan

            ' The / operator divides as Double and the result is rounded into an Integer, so 15 of
            ' 200 points gives 7.5, which is stored as 8.
            nProcNegativnih = (nUkuNegativan / nSumNegativan) * 100

            ''Promenliva nSumNegativan cuvajte celokupnu sumu svi negitavni poeni zadati u bazu podataka
            ''Promenliva nProcNegativnih cuvajte procente negtivne poene

        Else

            nTacnoResen += 1
            nCount = nTacnoResen

        End If

        btnA.Enabled = False
        btnB.Enabled = False
        btnC.Enabled = False

        nKlikOdg += 1

        ' The warning waits until 38 questions have been checked, then repeats after
        ' every later check while the share stays above 7 percent.
        If nKlikOdg >= 38 AndAlso (nUkuNegativan / nSumNegativan) * 100 > 7 Then
            MsgBox("Tvoje znanje nije zadovoljavajuće!")

        End If

    End Sub

End Class
