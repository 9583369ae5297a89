' Runs a timed multiple-choice quiz over the PITANJA table of an Access database. On load it sums
' br_bodova as the penalty total, fills a DataSet with every row and shows the row at
' trenutniRecord through prikazisliku. Picking A, B or C disables that button, and the disabled
' state is the selection that btnCheck_Click grades against the row's odgovorioa/b/c flags.
' Grading adds the question's br_bodova to the penalty on any mistake and marks its rb_pit in
' aNiz, so it can't be answered again. The timer tick shows elapsed minutes and closes the form
' with a summary once time runs out.
Imports System.Data.OleDb

Public Class frmTTestB
   ''' <summary>
   ''' The database file name is joined to Application.StartupPath in the load handler, while
   ''' PutDoSlika is a relative prefix for picture files.
   ''' </summary>
   Const PutDoBaze = "L.mdb"
   Const PutDoSlika = "slike/"
   Dim sviPodaci As New DataSet	'svi podaci iz tabele
   Dim trenutniRecord As Integer = 0	   ' indeks trenutnog recorda
   Dim nTacan As Integer
   Dim nNegativan As Integer
   ''' <summary>
   ''' Running sum of br_bodova over wrongly answered questions; divided by nSumNegativan to get the
   ''' penalty percentage.
   ''' </summary>
   Dim nUkuNegativan As Integer = 0
   Dim nUkupno As Integer = 0
   Dim nBrBod As Integer = 0
   Dim nCount As Integer = 0
   Dim nProcNegativnih As Integer = 0
   Dim nSumNegativan As Integer
   Dim lOdgovoreno As Boolean
   Dim counter As Integer = 0
   Dim nOdgovoreno As Integer = 0
   Dim nBrPit As Integer = 0
   Dim intRowsAffected As Integer
   Dim lA As Boolean
   Dim lB As Boolean
   Dim lC As Boolean
   Dim lD As Boolean
   Dim lE As Boolean
   Dim lTacno As Boolean
   Dim nTacnoUkupno As Integer
   Dim nTacnoResen As Integer = 0
   ''' <summary>
   ''' Indexed by rb_pit rather than by row position, so it has indices 0 to 48; a 1 means that
   ''' question was already checked.
   ''' </summary>
   Dim aNiz(48) As Integer
   ''' <summary>
   ''' Counts presses of Check; it is compared with 48 at the end of btnCheck_Click.
   ''' </summary>
   Dim nKlikOdg As Integer = 0
   Dim sPoruka As String
   Dim conn As OleDbConnection
   Dim Adapter As New OleDbDataAdapter
   Dim PathBottonOk As String = "slike/ok.png"
   Dim PathBottonError As String = "slike/error.png"

   Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
      conn.Close()
      Me.Close()
   End Sub

   Private Sub frmTTestB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Try
         conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
         conn.Open()

         Dim SqlSBB As String     'SUM(br_bodova)
         SqlSBB = "SELECT SUM (br_bodova) FROM PITANJA"
         Dim cmdSBB As OleDbCommand = New OleDbCommand(SqlSBB, conn)
         ' The total of br_bodova over all rows is the denominator of every penalty percentage
         ' below.
         nSumNegativan = Int(cmdSBB.ExecuteScalar)
         conn.Close()

         conn.Open()
         ' Every column of PITANJA is loaded once; navigation and grading then read only from
         ' sviPodaci, not the database.
         Dim cmd As OleDbCommand = New OleDbCommand("Select * FROM PITANJA", conn)
         Adapter.SelectCommand = cmd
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

   ''' <summary>
   ''' Steps back one row and reloads the display; the odgovorio flag is read, but either value
   ''' leads to the same prikazisliku call.
   ''' </summary>
   Private Sub prikaziPrethodni()
     If trenutniRecord > 0 Then 'prikazi prethodni

        trenutniRecord -= 1
        lOdgovoreno = CBool(sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio"))
        If Not (lOdgovoreno) Then
           prikazisliku()
        Else
           prikazisliku()
        End If
     Else
        Exit Sub
     End If

     ' Marks reset on every move; at the first question nothing changes.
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
      ' The last valid index is Rows.Count - 1, so at the final question the handler exits before
      ' any reset.
      If trenutniRecord < sviPodaci.Tables(0).Rows.Count - 1 Then	' prikazi sledeći

         trenutniRecord += 1
         lOdgovoreno = CBool(sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorio"))
         If Not (lOdgovoreno) Then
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

   ''' <summary>
   ''' Copies the current row into the question and answer boxes, the correct-answer flags lA, lB
   ''' and lC, and the points at stake. Nothing changes if there is no table or it has no rows.
   ''' </summary>
   Private Sub prikazisliku()
         If sviPodaci.Tables.Count > 0 Then
            If sviPodaci.Tables(0).Rows.Count > 0 Then
               ' The picture file is slike/ + sif_slike + ".qs". It is relative to the working
               ' directory, unlike the database path, which uses StartupPath. If loading fails,
               ' the picture is cleared.
               Dim cSlika As String = PutDoSlika & sviPodaci.Tables(0).Rows(trenutniRecord)("sif_slike").ToString & ".qs"
               Dim nBr As Integer = sviPodaci.Tables(0).Rows.Count
               txtPitanje.Text = (sviPodaci.Tables(0).Rows(trenutniRecord)("pitanje").ToString)
               txtA.Text = (sviPodaci.Tables(0).Rows(trenutniRecord)("odgovora").ToString)
               txtB.Text = (sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorb").ToString)
               txtC.Text = (sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorc").ToString)
               lA = CBool(sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioa"))
               lB = CBool(sviPodaci.Tables(0).Rows(trenutniRecord)("odgovoriob"))
               lC = CBool(sviPodaci.Tables(0).Rows(trenutniRecord)("odgovorioc"))
               ' This question's penalty, added to nUkuNegativan only when a later Check finds a
               ' mistake.
               nNegativan = CInt(sviPodaci.Tables(0).Rows(trenutniRecord)("br_bodova").ToString)
               nBrPit = CInt(sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString)
               lblBrPit.Text = sviPodaci.Tables(0).Rows(trenutniRecord)("rb_pit").ToString
               nUkupno = nBr
               Try
                  ' A missing or unreadable picture is not an error; the box is just emptied.
                  picSlika.Image = System.Drawing.Image.FromFile(cSlika)
               Catch
                   picSlika.Image = Nothing
               End Try

               'prikazi slobodno C
               If txtC.Text = "" Then
                  btnC.Visible = False
                  txtC.Visible = False
                  panelC.Visible = False
               Else
                  btnC.Visible = True
                  txtC.Visible = True
                  panelC.Visible = True
               End If

               ' The lookup goes through the label text, which holds rb_pit, so it matches the
               ' index that btnCheck_Click wrote.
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

   Private Sub satVezba_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatVezba.Tick
      counter += 1
      ' Int truncates, so 119 ticks still read as 1 min.
      lblSatVezba.Text = Int(counter / 60) & " min."
      ' Counter grows by one per tick (interval 1000 ms), so this fires once Int(counter / 60)
      ' reaches 91, i.e. at counter 5460.
      If Int(counter / 60) > 90 Then

         counter = 0

         ' Example: a penalty total of 120 with 9 points lost gives 7.5, which is above 7 and sets
         ' the warning.
         If ((nUkuNegativan / nSumNegativan) * 100) > 7 Then
            sPoruka = "TVOJE ZNANJE NIJE ZADOVOLJAVAJUĆE!"
         Else : sPoruka = ""
         End If

         MsgBox("Isteklo vam je vrijeme" _
                & vbCrLf & "Rješeno: " & nCount.ToString & " / " & _
                nUkupno.ToString & vbCrLf & "Negativnih poena: " & nBrBod.ToString & " - " & nProcNegativnih.ToString _
               & vbCrLf & vbCrLf & sPoruka)
         Me.Close()
      End If
   End Sub

   ''' <summary>
   ''' The disabled state records the choice for btnCheck_Click, and navigation stays locked until
   ''' Check is pressed.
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
   ''' Grades the marked choices against the flags loaded by prikazisliku and records the question
   ''' as done before grading.
   ''' </summary>
   Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
      aNiz(CInt(lblBrPit.Text)) = 1
      lTacno = True
      btnPrethodni.Enabled = True
      btnNaredni.Enabled = True
      btnCheck.Enabled = False

      ' There are four cases per option. Correct and picked gives the ok image and GreenYellow.
      ' Correct but not picked gives the error image and Green and counts as wrong. Picked but
      ' incorrect gives the error image and Red and counts as wrong. Neither picked nor correct is
      ' left unchanged.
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

      ' B follows the same four cases as A.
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

      ' C follows the same four cases, even when the C row is hidden for a two-option question.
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

      ' One mistake anywhere costs the question's full br_bodova. Example: 4 points against a
      ' total of 50 gives nUkuNegativan 4 and nProcNegativnih CInt(8.0) = 8. Pressing Check with
      ' nothing picked counts as wrong whenever the row has a correct option.
      If lTacno = False Then
         nUkuNegativan = nUkuNegativan + nNegativan
         nBrBod = nUkuNegativan
         nProcNegativnih = CInt((nUkuNegativan / nSumNegativan) * 100)
      Else
         ' Only questions with no mistake raise nCount, which the timeout summary shows as solved.
         nTacnoResen = nTacnoResen + 1
         nCount = nTacnoResen
      End If

      ' All three answer buttons stay disabled until a navigation handler re-enables them, so a
      ' checked question can't be changed.
      btnA.Enabled = False
      btnB.Enabled = False
      btnC.Enabled = False
      nKlikOdg = nKlikOdg + 1

      ' Counts every check, so the warning appears once all 48 questions are checked.
      If nKlikOdg >= 48 Then
         If ((nUkuNegativan / nSumNegativan) * 100) > 7 Then
            MsgBox("Tvoje znanje nije zadovoljavajuće!")
         End If
      End If

End Sub
End Class
