' Four button handlers each pick a random fixed-test number from their own range. Each one
' rebuilds the Pitanja table in the L.mdb Access database, fills it with the questions of that
' fixed test, and then opens a matching form modally. The chosen number reaches the SQL through
' the shared field nBrojTesta, and conn is replaced by a fresh connection on every click. On any
' database error the handler shows the message and returns without opening its form. Randomize
' runs in Load, which happens before any click, so Rnd gives a different sequence on each start.
Imports System.Data.OleDb

Public Class ExerciseForm


    'GLOBALNE PROMJENLJIVE
    Dim conn As OleDbConnection
    Dim conn2 As OleDbConnection
    ''' <summary>
    ''' Joined to Application.StartupPath, so the database file has to sit in the executable's
    ''' folder.
    ''' </summary>
    Const PutDoBaze As String = "L.mdb"
    ''' <summary>
    ''' Holds the rb_fiksne value picked by the latest click. It is an Integer, so concatenating it
    ''' into the INSERT text yields plain digits.
    ''' </summary>
    Dim nBrojTesta As Integer
    Dim Adapter As New OleDbDataAdapter


    ''' <summary>
    ''' Pressing Escape also runs this, because btnVkraj is the form's CancelButton.
    ''' </summary>
    Private Sub btnVkraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVkraj.Click
        Me.Close()


    End Sub

    Private Sub ExerciseForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the clock, so each start picks other fixed tests.
        Randomize()
    End Sub

    ''' <summary>
    ''' Builds Pitanja from fixed tests 37 to 46, then opens QuizForm.
    ''' </summary>
    Private Sub btnVcd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVcd.Click

        'DEF PROMJENLJIVIH
        Dim BrojTesta As Integer

        Dim strADDCOLUMN, strADDKEY As String


        Dim frmNo As QuizForm

        ' Rnd returns a value in [0,1), so 10*Rnd()+1 lies in [1,11) and Int gives 1 to 10. Adding
        ' 36 maps that to 37 to 46; for example, Rnd=0.95 gives 10.5, then 10, then 46.
        BrojTesta = Int(10 * Rnd() + 1)
        nBrojTesta = BrojTesta + 36
        Try

            ' Uses the Jet 4.0 OLE DB provider with a database password, and that provider loads
            ' only in a 32-bit process.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath + "\" & _
                                            PutDoBaze & ";Jet OLEDB:Database Password=" & "<database-password>" & ";")

            conn.Open()


            Dim strDEL As String


            Dim strDROP, strINSERT, SELECTstruk As String

            ' Both the DELETE and the DROP need Pitanja to exist. If it is missing, the first
            ' statement throws, control jumps to Catch, and no form opens.
            strDEL = "DELETE * FROM PITANJA"
            strDROP = "DROP TABLE Pitanja"

            ' SELECT INTO creates a new Pitanja with PitanjaStrukt's columns and copies whatever
            ' rows PitanjaStrukt holds.
            SELECTstruk = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"

            ' COUNTER is Access autonumbering, so rb_pit numbers the rows as they are inserted.
            ' The primary key statement names rb_pit, so it has to run after the column exists.
            strADDCOLUMN = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strADDKEY = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            ' Copies the rows of testovi whose sif_pit is listed in NovaFiks for the chosen
            ' rb_fiksne. If that number has no NovaFiks rows, Pitanja stays without any testovi
            ' rows.
            strINSERT = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"



            Dim CMDdel As New OleDbCommand(strDEL, conn)
            Dim CMDdrop As New OleDbCommand(strDROP, conn)
            Dim CMDselect As New OleDbCommand(SELECTstruk, conn)
            Dim CMDaddColumn As New OleDbCommand(strADDCOLUMN, conn)
            Dim CMDaddKey As New OleDbCommand(strADDKEY, conn)
            Dim CMDinsert As New OleDbCommand(strINSERT, conn)


            ' The order matters because each step depends on the one before it: DROP frees the
            ' name for SELECT INTO, the ALTERs need the new table, the key needs the column, and
            ' the INSERT needs the finished table.
            CMDdel.ExecuteNonQuery()
            CMDdrop.ExecuteNonQuery()
            CMDselect.ExecuteReader()
            CMDaddColumn.ExecuteScalar()
            CMDaddKey.ExecuteScalar()
            CMDinsert.ExecuteReader()

            ' Closed before the dialog opens, so the connection is not held while the next form
            ' runs.
            conn.Close()

        Catch ex As Exception
            conn.Close()
            ' Exit Sub skips the form, so the form opens only after all six statements have
            ' succeeded.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try

        ' ShowDialog is modal, so this handler returns only after QuizForm is closed.
        frmNo = New QuizForm()
        frmNo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Follows the same rebuild sequence as btnVcd_Click, but uses fixed tests 5 to 28 and opens
    ''' PracticeForm.
    ''' </summary>
    Private Sub btnVb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVb.Click

        'DEF PROMJENLJIVIH
        Dim BrojTesta As Integer

        Dim strADDCOLUMN, strADDKEY As String


        Dim frmNo As PracticeForm

        ' Int(24*Rnd()+1) gives 1 to 24, and adding 4 makes it 5 to 28; for example, Rnd=0 gives
        ' 1, which becomes 5.
        BrojTesta = Int(24 * Rnd() + 1)
        nBrojTesta = BrojTesta + 4
        Try

            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath + "\" & _
                                            PutDoBaze & ";Jet OLEDB:Database Password=" & "<database-password>" & ";")

            conn.Open()


            Dim strDEL As String


            Dim strDROP, strINSERT, SELECTstruk As String

            strDEL = "DELETE * FROM PITANJA"
            strDROP = "DROP TABLE Pitanja"

            SELECTstruk = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"

            strADDCOLUMN = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strADDKEY = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strINSERT = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"



            Dim CMDdel As New OleDbCommand(strDEL, conn)
            Dim CMDdrop As New OleDbCommand(strDROP, conn)
            Dim CMDselect As New OleDbCommand(SELECTstruk, conn)
            Dim CMDaddColumn As New OleDbCommand(strADDCOLUMN, conn)
            Dim CMDaddKey As New OleDbCommand(strADDKEY, conn)
            Dim CMDinsert As New OleDbCommand(strINSERT, conn)


            CMDdel.ExecuteNonQuery()
            CMDdrop.ExecuteNonQuery()
            CMDselect.ExecuteReader()
            CMDaddColumn.ExecuteScalar()
            CMDaddKey.ExecuteScalar()
            CMDinsert.ExecuteReader()

            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try

        frmNo = New PracticeForm()
        frmNo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Follows the same rebuild sequence, but uses fixed tests 29 to 36 and opens ATestForm.
    ''' </summary>
    Private Sub btnVa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVa.Click
        'DEF PROMJENLJIVIH
        Dim BrojTesta As Integer

        Dim strADDCOLUMN, strADDKEY As String


        Dim frmNo As ATestForm

        ' Int(8*Rnd()+1) gives 1 to 8, and adding 28 makes it 29 to 36; for example, Rnd=0.5 gives
        ' 5, which becomes 33.
        BrojTesta = Int(8 * Rnd() + 1)
        nBrojTesta = BrojTesta + 28

        Try

            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath + "\" & _
                                            PutDoBaze & ";Jet OLEDB:Database Password=" & "<database-password>" & ";")

            conn.Open()


            Dim strDEL As String


            Dim strDROP, strINSERT, SELECTstruk As String

            strDEL = "DELETE * FROM PITANJA"
            strDROP = "DROP TABLE Pitanja"

            SELECTstruk = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"

            strADDCOLUMN = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strADDKEY = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strINSERT = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"



            Dim CMDdel As New OleDbCommand(strDEL, conn)
            Dim CMDdrop As New OleDbCommand(strDROP, conn)
            Dim CMDselect As New OleDbCommand(SELECTstruk, conn)
            Dim CMDaddColumn As New OleDbCommand(strADDCOLUMN, conn)
            Dim CMDaddKey As New OleDbCommand(strADDKEY, conn)
            Dim CMDinsert As New OleDbCommand(strINSERT, conn)


            CMDdel.ExecuteNonQuery()
            CMDdrop.ExecuteNonQuery()
            CMDselect.ExecuteReader()
            CMDaddColumn.ExecuteScalar()
            CMDaddKey.ExecuteScalar()
            CMDinsert.ExecuteReader()

            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try

        frmNo = New ATestForm()
        frmNo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Follows the same rebuild sequence, but uses fixed tests 1 to 4 and opens PspTestForm.
    ''' </summary>
    Private Sub btnVpsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVpsp.Click
        'DEF PROMJENLJIVIH
        Dim BrojTesta As Integer

        Dim strADDCOLUMN, strADDKEY As String


        Dim frmNo As PspTestForm

        ' With no offset the range is 1 to 4. Taken together, the four handlers cover the blocks
        ' 1–4, 5–28, 29–36 and 37–46, which join without overlapping, so each button draws only
        ' from its own rb_fiksne values.
        BrojTesta = Int(4 * Rnd() + 1)
        nBrojTesta = BrojTesta
        Try

            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath + "\" & _
                                            PutDoBaze & ";Jet OLEDB:Database Password=" & "<database-password>" & ";")

            conn.Open()


            Dim strDEL As String


            Dim strDROP, strINSERT, SELECTstruk As String

            strDEL = "DELETE * FROM PITANJA"
            strDROP = "DROP TABLE Pitanja"

            SELECTstruk = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"

            strADDCOLUMN = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strADDKEY = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strINSERT = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"



            Dim CMDdel As New OleDbCommand(strDEL, conn)
            Dim CMDdrop As New OleDbCommand(strDROP, conn)
            Dim CMDselect As New OleDbCommand(SELECTstruk, conn)
            Dim CMDaddColumn As New OleDbCommand(strADDCOLUMN, conn)
            Dim CMDaddKey As New OleDbCommand(strADDKEY, conn)
            Dim CMDinsert As New OleDbCommand(strINSERT, conn)


            CMDdel.ExecuteNonQuery()
            CMDdrop.ExecuteNonQuery()
            CMDselect.ExecuteReader()
            CMDaddColumn.ExecuteScalar()
            CMDaddKey.ExecuteScalar()
            CMDinsert.ExecuteReader()

            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try

        frmNo = New PspTestForm()
        frmNo.ShowDialog()
    End Sub
End Class
