' Runs a timed multiple-choice quiz over the PITANJA table of an Access database that sits beside
' the executable. On load the form sums every row's br_bodova as the penalty total, loads all rows
' into a DataSet and shows the first one. prikazisliku fills the question text, answers, picture
' and correct-answer flags for the row at trenutniRecord, and the navigation handlers move that
' index. Letter buttons mark choices and lock navigation until btnCheck grades the row, records it
' in aNiz and adds the row's points to the running penalty on any mismatch. A timer ends the
' session after 60 counted minutes and reports the results.
Imports System.Data.OleDb

Public Class frmTTestCD

#Region "Deklaracija"
    Const PutDoBaze As String = "L.mdb"
    Const PutDoSlika As String = "slike/"
    ''' <summary>
    ''' Holds one table, Tables(0), with every PITANJA row, and every handler reads the current
    ''' question from it.
    ''' </summary>
    Dim sviPodaci As New DataSet()
    ''' <summary>
    ''' Zero-based row index into Tables(0), kept between 0 and Rows.Count - 1 by the navigation
    ''' handlers.
    ''' </summary>
    Dim trenutniRecord As Integer = 0

    ''' <summary>
    ''' nUkuNegativan accumulates the br_bodova of each wrongly checked question, and nNegativan
    ''' holds the current row's br_bodova.
    ''' </summary>
    Dim nTacan, nNegativan, nUkuNegativan As Integer
    ''' <summary>
    ''' nSumNegativan is the br_bodova total of all questions and is the denominator of every
    ''' penalty percentage.
    ''' </summary>
    Dim nUkupno, nBrBod, nCount, nProcNegativnih, nSumNegativan As Integer
    Dim lOdgovoreno As Boolean
    Dim counter, nOdgovoreno, nBrPit As Integer
    Dim intRowsAffected As Integer

    ''' <summary>
    ''' lA, lB and lC hold whether answers A, B and C are correct for the current row; prikazisliku
    ''' sets them and btnCheck reads them.
    ''' </summary>
    Dim lA, lB, lC, lD, lE As Boolean
    Dim lTacno As Boolean
    Dim nTacnoUkupno, nTacnoResen As Integer
    ''' <summary>
    ''' Indexed by the question number rb_pit; a value of 1 means the question was already checked,
    ''' so prikazisliku hides the letters and disables checking when it is shown again.
    ''' </summary>
    Dim aNiz(48) As Integer
    ''' <summary>
    ''' Counts checked questions, which gates the mid-quiz warning.
    ''' </summary>
    Dim nKlikOdg As Integer
    Dim sPoruka As String

    Dim conn As OleDbConnection
    Dim Adapter As New OleDbDataAdapter

    Dim PathBottonOk As String = "slike/ok.png"
    Dim PathBottonError As String = "slike/error.png"

#End Region

#Region "Zatvaranje forme"
    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        conn.Close()
        Close()
    End Sub
#End Region

#Region "opcije i podaci pri startu"
    Private Sub frmTTestCD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myCmd As OleDbCommand

        Try

            ' Builds a Jet OLE DB connection to L.mdb in the application's startup folder.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")

            conn.Open()
            Dim sqlText As String = "SELECT SUM (br_bodova) FROM PITANJA"
            Dim cmd = New OleDbCommand(sqlText, conn)
            ' Int truncates the scalar sum to a whole number of points.
            nSumNegativan = Int(cmd.ExecuteScalar())
            conn.Close()

            ' Fill keeps the connection open because it was opened here, so it is closed after.
            conn.Open()
            myCmd = New OleDbCommand("Select * FROM PITANJA", conn)
            Adapter.SelectCommand = myCmd
            ' Fill creates Tables(0) from the query, with one DataRow per question.
            Adapter.Fill(sviPodaci)
            conn.Close()


            ' trenutniRecord is still 0 here, so the first row is shown.
            prikazisliku()

        Catch ex As Exception
            ' Any failure while opening or reading shows the message and closes the form.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Me.Close()
        End Try

        btnA.Image = Image.FromFile("slike/slovoA.png")
        btnB.Image = Image.FromFile("slike/slovoB.png")
        btnC.Image = Image.FromFile("slike/slovoC.png")

    End Sub
#End Region

#Region "prethodna slika"
    Private Sub btnPrethodni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrethodni.Click
        prikaziPrethodni()

    End Sub

    ''' <summary>
    ''' Moves back one row; on the first row it exits before the reset below, so the screen is left
    ''' as it is.
    ''' </summary>
    Private Sub prikaziPrethodni()

        If trenutniRecord > 0 Then
            trenutniRecord = trenutniRecord - 1

            'get lOdgovoreno
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio")

            ' Both branches call prikazisliku, so the odgovorio value does not change what is
            ' displayed.
            If lOdgovoreno = False Then
                prikazisliku()
            Else
                'ispuni polja slike odgovora
                prikazisliku()

            End If

        Else
            Exit Sub
        End If

        ' Resets the letters for a fresh attempt; prikazisliku has already run, so a checked
        ' question keeps its letter buttons hidden.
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
#End Region

#Region "sledeca slika"
    Private Sub btnNaredni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaredni.Click

        ' Advances only while another row exists; with 40 rows the index stops at 39.
        If trenutniRecord < (sviPodaci.Tables(0).Rows.Count - 1) Then
            trenutniRecord = trenutniRecord + 1

            'get lOdgovoreno
            lOdgovoreno = sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio")

            If lOdgovoreno = False Then

                prikazisliku()
            Else
                'ispuni polja slike odgovora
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
#End Region

#Region "prikaz slike"
    ''' <summary>
    ''' Does nothing when there is no table or the table has no rows.
    ''' </summary>
    Private Sub prikazisliku()

        If sviPodaci.Tables.Count > 0 Then
            If sviPodaci.Tables(0).Rows.Count > 0 Then

                ' The picture path is slike/ plus sif_slike plus .qs, resolved against the current
                ' working directory.
                Dim putDoSlike As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".qs"
                Dim nPitanja As Integer = sviPodaci.Tables(0).Rows.Count

                txtPitanje.Text = (sviPodaci.Tables(0).Rows(trenutniRecord)("pitanje").ToString)
                txtA.Text = (sviPodaci.Tables(0).Rows(trenutniRecord)("odgovora").ToString)
                txtB.Text = (sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorb").ToString)
                txtC.Text = (sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorc").ToString)

                lA = CBool(sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioa"))
                lB = CBool(sviPodaci.Tables(0).Rows(trenutniRecord)("odgovoriob"))
                lC = CBool(sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioc"))

                ' nNegativan is the number of points this question adds to the penalty if it is
                ' answered wrongly.
                nNegativan = CInt(sviPodaci.Tables(0).Rows(trenutniRecord)("br_bodova").ToString)
                nBrPit = CInt(sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString)
                lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString

                ' nUkupno is the total question count that the timeout message prints.
                nUkupno = nPitanja

                Try
                    ' A missing or unreadable picture only clears the picture box.
                    picSlika.Image = Image.FromFile(putDoSlike)
                Catch
                    picSlika.Image = Nothing
                End Try

                ' An empty third answer marks a two-answer question, so the whole C row is hidden.
                If txtC.Text = "" Then
                    btnC.Visible = False
                    txtC.Visible = False
                    panelC.Visible = False
                Else
                    btnC.Visible = True
                    txtC.Visible = True
                    panelC.Visible = True
                End If

                ' lblBrPit.Text is implicitly converted to an integer to index aNiz.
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
#End Region

#Region "vreme vezbe"
    ''' <summary>
    ''' counter grows by one per tick and Int(counter / 60) is shown as minutes, so a counter of 150
    ''' displays "2 min.".
    ''' </summary>
    Private Sub satVezba_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatVezba.Tick
        counter = counter + 1
        lblSatVezba.Text = Int(counter / 60) & " min."
        ' The session ends once the shown value passes 60, for example when counter reaches 3660,
        ' which gives 61.
        If Int(counter / 60) > 60 Then
            counter = 0
            ' A penalty share above 7 percent adds the warning, so 8 points out of 100 appends the
            ' message.
            If ((nUkuNegativan / nSumNegativan) * 100) > 7 Then
                sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
            Else
                sPoruka = ""
            End If
            ' nCount, nBrBod and nProcNegativnih change only in btnCheck, so they reflect the
            ' checked questions alone.
            MsgBox("Isteklo vam je vrijeme" & vbNewLine & "Rješeno: " & nCount.ToString & " / " & nUkupno.ToString & vbNewLine & "Negativnih poena: " & nBrBod.ToString & " - " & nProcNegativnih.ToString & vbNewLine & vbNewLine & sPoruka)
            Close()
        End If
    End Sub
#End Region


    ''' <summary>
    ''' The disabled state of a letter button is how btnCheck knows which letters were picked, and
    ''' navigation stays locked until the check runs.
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
        ' Records this question number as checked, so revisiting it hides the letters.
        aNiz(lblBrPit.Text) = 1
        lTacno = True
        btnPrethodni.Enabled = True
        btnNaredni.Enabled = True
        btnCheck.Enabled = False

        ' Each letter has four outcomes: chosen and correct gives the ok image and GreenYellow,
        ' correct but not chosen gives the error image and Green, chosen but wrong gives the error
        ' image and Red, and otherwise nothing changes; any mismatch clears lTacno.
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

        ' A wrong question adds its br_bodova once, however many letters mismatched; with 6 points
        ' so far, 2 for this question and a total of 100, the penalty becomes 8 and the share 8
        ' percent.
        If lTacno = False Then
            nUkuNegativan = (nUkuNegativan + nNegativan)
            nBrBod = nUkuNegativan
            nProcNegativnih = CInt((nUkuNegativan / nSumNegativan) * 100)
        Else
            ' Only fully correct questions raise the solved count that the timeout message shows.
            nTacnoResen = (nTacnoResen + 1)
            nCount = nTacnoResen
        End If

        ' Locks all letters until navigation resets them.
        btnA.Enabled = False
        btnB.Enabled = False
        btnC.Enabled = False

        nKlikOdg = nKlikOdg + 1

        ' The warning starts only from the 10th checked question, so early mistakes do not trigger
        ' it.
        If nKlikOdg >= 10 Then
            ' Uses the same 7 percent threshold as the timer and repeats after every later check
            ' while the share stays above it.
            If ((nUkuNegativan / nSumNegativan) * 100) > 7 Then
                MsgBox("Tvoje znanje nije zadovoljavajuće!")
            End If
        End If


    End Sub

End Class
