Imports System.Data.OleDb

''' <summary>
''' Screen with 24 buttons, one per fixed "B" test. Each button rebuilds the Pitanja table in L.mdb
''' from one entry of NovaFiks, then opens frmTTestB on top of this screen. All 24 handlers run the
''' same steps. Only the number put in nBrojTesta differs.
''' </summary>
Public Class frmTBrojB
    ''' <summary>
    ''' A new connection is created on every button click and stored here. Each click replaces
    ''' whatever connection the previous click left in this field.
    ''' </summary>
    Dim conn As OleDbConnection
    Dim conn2 As OleDbConnection
    Dim Adapter As New OleDbDataAdapter
    ''' <summary>
    ''' The file name is joined to Application.StartupPath, so L.mdb has to sit in the same folder
    ''' as the executable.
    ''' </summary>
    Const PutDoBaze As String = "L.mdb"
    ''' <summary>
    ''' Set at the start of each handler, before the INSERT text is built. The number is copied into
    ''' the SQL string when the string is built, so changing it later has no effect on that query.
    ''' </summary>
    Dim nBrojTesta As Integer

    ''' <summary>
    ''' Pressing Esc also lands here, because the designer makes btnZatvori the form's CancelButton.
    ''' </summary>
    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        ' Only closes this screen. While a test window opened by ShowDialog is up, this form takes
        ' no input, so this handler cannot run in the middle of a test started here.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button1 loads the questions for rb_fiksne 5 into a fresh Pitanja table, then shows the test
    ''' window as a modal dialog.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Declared per click and assigned only after the Try succeeds, so each click that gets
        ' through the rebuild makes its own frmTTestB instance.
        Dim form1 As frmTTestB
        ' The SQL strings and commands are locals and are rebuilt on every click. Across handlers
        ' only conn and nBrojTesta are shared, and both are set again before each use.
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Each button uses its own number plus four: Button1 gives 5, Button2 gives 6, and so on
        ' up to Button24 giving 28.
        nBrojTesta = 5
        ' One Try covers every database step from opening the connection to the final INSERT. The
        ' first statement that throws skips all later ones, and none of them is retried.
        Try
            ' Jet OLEDB 4.0 only exists as a 32-bit provider, so the process must run as 32-bit
            ' for this connection to open.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            ' Open throws if L.mdb is missing from the startup folder or cannot be opened with
            ' this connection string. The Catch then reports it, and Pitanja is left untouched
            ' because no statement has run yet.
            conn.Open()

            ' Runs first against the existing table, so Pitanja must already exist when a button
            ' is pressed.
            Const strobris As String = "DELETE * FROM PITANJA"
            ' Both constants are fixed text. strpitanje2 is the only statement whose text changes
            ' with nBrojTesta, so it is the one place where a handler's test number enters the
            ' database.
            Const strdroptab As String = "DROP TABLE Pitanja"

            ' This can only run after SELECT INTO has recreated Pitanja. COUNTER makes rb_pit a
            ' Jet autonumber column, so Jet fills it in on insert.
            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            ' A make-table query does not carry over keys or indexes from its source. The primary
            ' key is therefore added by hand, and only after rb_pit exists.
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            ' Creates Pitanja with the same columns as PitanjaStrukt, along with any rows
            ' PitanjaStrukt holds. To change the columns of Pitanja, change PitanjaStrukt.
            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' rb_pit is left out of the column list so Jet numbers each row itself. There is no
            ' ORDER BY, so the numbers follow whatever order Jet returns the rows from testovi.
            ' The twelve columns must exist with the same names in both testovi and PitanjaStrukt.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            ' Creating a command only binds its text to the open connection. Nothing reaches the
            ' database until the Execute calls further down, so a mistake in any SQL text shows up
            ' there, not here.
            cmdobris = New OleDbCommand(strobris, conn)

            ' The commands are created in a different order from the one they run in. Only the
            ' order of the Execute calls matters, so reordering these five lines changes nothing.
            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            ' When NovaFiks has no row with rb_fiksne 5, the INSERT this command carries matches
            ' nothing, raises no error and adds no rows. The test window still opens, on a Pitanja
            ' holding only what PitanjaStrukt held.
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' The drop has to come before SELECT INTO, because a make-table query will not write
            ' into a table that already exists. The steps then run in a fixed order: create the
            ' table, add rb_pit, add the key, fill the rows. Each step relies on the one before
            ' it.
            cmdpitanje3.ExecuteNonQuery()
            ' ExecuteReader runs the make-table statement here. The reader it returns is not
            ' stored, so no rows are ever read from it, and only the change to L.mdb is used.
            cmdpitanje1.ExecuteReader()
            ' ExecuteScalar only serves to run the ALTER statement, and its return value is
            ' discarded.
            cmdpitanje.ExecuteScalar()
            ' Needs rb_pit to exist, so this must stay after the ADD COLUMN step.
            cmdpitanje4.ExecuteScalar()
            ' Runs last, so that rb_pit already exists as an autonumber primary key when the rows
            ' arrive.
            cmdpitanje2.ExecuteReader()
            ' Closing before the test window opens means this screen holds no open connection to
            ' L.mdb for the whole time the test runs.
            conn.Close()
        Catch ex As Exception
            ' Any failed step lands here. If it came after the DROP, Pitanja may be missing or
            ' only partly rebuilt, and the DELETE at the start of the next click then fails the
            ' same way until the table exists again.
            conn.Close()
            ' Only the exception's message text reaches the user, under a critical icon and the
            ' caption plavo L. The exception itself is not kept or logged.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        ' This runs after the Try block. The Catch leaves the handler, so the test window opens
        ' only when every rebuild step above completed.
        form1 = New frmTTestB
        ' ShowDialog blocks until the test window closes, so this screen stays behind it for the
        ' whole test.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 6.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button2 plus four gives 6.
        nBrojTesta = 6
        Try
            ' Each click puts a new connection in conn. The one from the previous click was closed
            ' at the end of that click's handler.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' With nBrojTesta at 6, the finished text ends in WHERE rb_fiksne=6), so the INSERT
            ' copies from testovi exactly the rows whose sif_pit NovaFiks lists under 6.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' From this call until the SELECT INTO on the next line runs, Pitanja does not exist.
            ' A failure between the two leaves L.mdb without the table.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' Reached whether Open failed or a later statement did. Closing a connection that
            ' never opened does nothing, so this one call covers both cases.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' ShowDialog returns only after the test window closes, so a second rebuild cannot start
        ' from this screen while the test for 6 is running.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 7.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button3 plus four gives 7.
        nBrojTesta = 7
        Try
            ' The string joins StartupPath, a backslash and the file name. A startup folder F
            ' gives the data source F\L.mdb.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' The IN test keeps each testovi row at most once, even when NovaFiks lists its
            ' sif_pit twice under 7. Two testovi rows with the same listed sif_pit are both
            ' copied.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            ' The new table takes its columns, and any rows, from PitanjaStrukt alone, so no rows
            ' from the previously loaded test survive the rebuild.
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' The Catch only reports and returns. It does not try to restore Pitanja, so the table
            ' stays in whatever state the failing step left it.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 8.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button4 plus four gives 8.
        nBrojTesta = 8
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            ' Fails with an error when Pitanja is absent, for example after an earlier rebuild
            ' stopped between DROP and SELECT INTO. The Catch then shows that error, and no test
            ' for 8 opens.
            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' If a sif_pit listed under 8 in NovaFiks has no matching row in testovi, that entry
            ' is skipped without an error, so Pitanja can end up with fewer rows than NovaFiks
            ' lists.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            ' This command's ALTER needs rb_pit, so it can only succeed once the ADD COLUMN
            ' command created on the line above has actually run.
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            ' Reached only when all six statements ran, which is the condition for the test window
            ' below to open.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 9.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button5 plus four gives 9.
        nBrojTesta = 9
        ' The Try starts after nBrojTesta is set, so the value 9 is in place before any statement
        ' text that uses it is built.
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' For 9, the subquery reads SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=9. Jet
            ' evaluates it when the INSERT runs, not here, so rows added to NovaFiks before that
            ' call still count.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            ' If PitanjaStrukt is missing or renamed, this make-table step throws and Pitanja is
            ' left dropped, so later clicks fail at their DELETE as well.
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            ' The message box is modal, so the handler pauses here until the user dismisses it,
            ' then leaves without opening a test.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 10.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim form1 As frmTTestB
        ' These locals exist only for this click. Nothing in them is visible to the other 23
        ' button handlers, which declare their own copies.
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button6 plus four gives 10.
        nBrojTesta = 10
        Try
            ' The connection is only described here. The file is first touched by Open on the next
            ' line.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' Nothing in the text limits how many rows are copied: every testovi row matching a
            ' sif_pit that NovaFiks lists under 10 goes into Pitanja.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            ' Adding the key after the column and before the rows means the INSERT on the next
            ' line is checked against the key for every row it adds.
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' No result comes back from the dialog. ShowDialog's return value is discarded, and the
        ' handler ends when the test window closes.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 11.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button7 plus four gives 11.
        nBrojTesta = 11
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            ' Open is the first statement that can fail on a missing or unreadable L.mdb. Nothing
            ' in the database has been changed if it throws.
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' With 11 the subquery ends in rb_fiksne=11. The number goes in as bare digits,
            ' without quotes, so it is compared as a number.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            ' Pitanja now holds PitanjaStrukt's columns, but no rb_pit column and no key yet. The
            ' next two calls add them, in that order.
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' Closing here, before the message box, means the connection is not held open while
            ' the user reads the error.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' Because this call blocks, the handler and its locals stay alive until the test for 11 is
        ' closed.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 12.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button8 plus four gives 12.
        nBrojTesta = 12
        Try
            ' Each handler builds the same connection string from PutDoBaze, which all 24 handlers
            ' read. Moving or renaming L.mdb therefore means changing that constant.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' The column list and the SELECT list must stay in the same order. Jet pairs them by
            ' position, so the first selected value goes into sif_pit, the second into pitanje,
            ' and so on through odgovorioc.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' After this call the earlier rows and structure of Pitanja are gone for good. Only
            ' PitanjaStrukt defines what the rebuilt table looks like.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            ' On this path the connection is closed inside the Try, so for a rebuild of 12 that
            ' succeeds, the Catch's Close is never reached.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 13.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button9 plus four gives 13.
        nBrojTesta = 13
        ' Because nBrojTesta is set before the Try, the field keeps 13 after a failed rebuild
        ' until another button sets it again.
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' Rows come only from testovi. NovaFiks contributes just the list of sif_pit values
            ' for 13, none of its other columns.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' DROP TABLE removes the table together with any key or index on it. That is why the
            ' key has to be created again by the ALTER that follows later.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            ' If this ALTER fails, the INSERT on the next line never runs, and Pitanja is left
            ' with its structure but without the rows for 13.
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' Each click gets a fresh frmTTestB, so opening test 13 after test 12 does not reuse the
        ' earlier window.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 14.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button10 plus four gives 14.
        nBrojTesta = 14
        Try
            ' The path has no fallback. If StartupPath\L.mdb does not exist, Open fails rather
            ' than looking elsewhere.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' Worked case for 14: if NovaFiks lists four sif_pit values under 14 and testovi holds
            ' one row for each, the INSERT adds four rows, and each gets its own rb_pit from Jet.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' Runs second, after the DELETE has shown that Pitanja exists. If the DELETE failed,
            ' the Catch is reached and this DROP never runs.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' The error text comes from the OLE DB provider through the exception, so the wording
            ' the user sees depends on Jet, not on this code.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 15.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button11 plus four gives 15.
        nBrojTesta = 15
        Try
            ' The fresh connection for test 15 replaces the reference in conn. No other code in
            ' this class reads conn between clicks.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            ' A failure here leaves L.mdb with no Pitanja at all, because the DROP on the line
            ' before has already gone through.
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            ' The key goes on after rb_pit exists and while the table holds at most
            ' PitanjaStrukt's rows, so the rows for 15 all arrive under the key.
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            ' The caption plavo L is the same for every handler, so the box alone does not show
            ' which of the tests 5 to 28 failed. Here it was 15.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 16.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button12 plus four gives 16.
        nBrojTesta = 16
        ' Every statement inside this Try uses the one connection opened on the next lines. No
        ' command here opens a connection of its own.
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' The INSERT sets twelve named columns. Any further column of Pitanja other than
            ' rb_pit is left empty or at its default for every row added for 16.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' Up to this call, a failure would leave Pitanja in place, although the DELETE may
            ' already have emptied it.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' Exceptions of every type are caught here, not only OLE DB ones, so any error in the
            ' rebuild ends in the same message box.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 17.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button13 plus four gives 17.
        nBrojTesta = 17
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            ' If Open throws here, no statement for 17 has run, so Pitanja still holds what it
            ' held before this click.
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' For 17 the tail of the statement reads WHERE sif_pit IN (SELECT sif_pit FROM
            ' NovaFiks WHERE rb_fiksne=17). A sif_pit that is also listed under other numbers is
            ' still copied once.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            ' This is the only statement that writes question rows for 17. Everything before it
            ' only prepares the table.
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' When this runs after a successful Open, it releases L.mdb before the user sees the
            ' error text.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        ' The window is built only after conn is closed, so its constructor runs with no
        ' connection from this screen open.
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 18.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button14 plus four gives 18.
        nBrojTesta = 18
        Try
            ' Nothing about 18 is in the connection string. The test number only enters the SQL
            ' text built further down.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' Empty case for 18: when NovaFiks has no rb_fiksne=18 rows, the subquery returns
            ' nothing, IN matches no testovi row, and the INSERT completes with zero rows added.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            ' ADD COLUMN with COUNTER changes the rebuilt table only. PitanjaStrukt itself is not
            ' altered, so the next rebuild starts from the same structure again.
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' If the failing step left conn closed, this Close has nothing to do and simply
            ' returns.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' Closing the test window returns here, and the handler then ends. Nothing on this screen
        ' is refreshed after test 18.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 19.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button15 plus four gives 19.
        nBrojTesta = 19
        Try
            ' The file name part comes from PutDoBaze, the same constant every handler uses, so
            ' all tests from 5 to 28 write to the one L.mdb.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' The test number is the only value spliced into this statement, and it is an Integer.
            ' For 19 the text is therefore fixed except for the two digits 1 and 9.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            ' The INSERT command is created last, but like the others it runs only when its
            ' Execute call is reached, after the five earlier statements.
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            ' A primary key on rb_pit means no two rows for 19 can share a number. Since Jet fills
            ' rb_pit itself, the INSERT does not have to prevent repeats.
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            ' Leaving here after the message keeps the user on this screen, where the same or
            ' another button can be pressed to try again.
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 20.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button16 plus four gives 20.
        nBrojTesta = 20
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            ' A click during which Open fails still leaves conn pointing at this new, unopened
            ' connection.
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' For 20, a testovi row whose sif_pit is Null is never copied, because IN does not
            ' match Null values.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' This DROP and the SELECT INTO after it replace Pitanja as a whole, so nothing
            ' written into it during the previous test survives into test 20.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            ' Closing here, after the last statement and before the window is built, is what makes
            ' the success path release L.mdb.
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' While test 20 is open this screen cannot be clicked, so Button16 cannot rebuild Pitanja
        ' under the running test.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 21.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button17 plus four gives 21.
        nBrojTesta = 21
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            ' The COUNTER text is the same in every handler, so every rebuilt Pitanja gets the
            ' same rb_pit column no matter which test is loaded.
            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' Worked case for 21: if NovaFiks lists two sif_pit values under 21 but testovi has a
            ' row for only one of them, Pitanja ends up with one new row.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' This is the first statement that changes the schema. The DELETE before it only
            ' removed rows.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            ' The user sees only the message, and there is no retry. Pressing Button17 again
            ' repeats the whole rebuild from the DELETE.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 22.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button18 plus four gives 22.
        nBrojTesta = 22
        Try
            ' All 24 handlers build this same string inline, so a change to the provider or the
            ' path has to be made in every one of them.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' The subquery does not depend on the testovi row being checked, so its list of
            ' sif_pit values for 22 is the same for every row.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            ' SELECT INTO creates the table and copies rows in one statement, so there is no
            ' moment when an empty Pitanja with PitanjaStrukt's columns exists apart from those
            ' rows.
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            ' MsgBox blocks until the user clicks OK, and only then does Exit Sub leave the
            ' handler.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 23.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button19 plus four gives 23.
        nBrojTesta = 23
        Try
            ' The backslash between StartupPath and the file name is added here by hand.
            ' StartupPath itself is used as returned.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' For 23 the full condition is sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE
            ' rb_fiksne=23). The digits are all that separate this handler's text from the others.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            ' The column is added to the live table in L.mdb, not to any copy held by the program,
            ' so the change is visible to every later query.
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            ' When this returns, Pitanja holds exactly the rows for 23 that testovi could supply,
            ' plus any rows PitanjaStrukt carried.
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' Nothing after this call runs until the user closes test 23's window.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 24.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button20 plus four gives 24.
        nBrojTesta = 24
        ' Any exception thrown inside this block, including one from building the connection, is
        ' handled by the same Catch below.
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' With nBrojTesta at 24, the INSERT takes the rows listed in NovaFiks under 24.
            ' Numbers below 5 or above 28 are never used by this screen.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' If the DROP fails, Pitanja keeps its old structure but has already lost its rows to
            ' the DELETE above.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            ' Ends the click with Pitanja in whatever state the failed step left it. No undo of
            ' the steps that already ran is attempted.
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 25.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim form1 As frmTTestB
        ' Three of the strings and their commands share one Dim line each. The grouping has no
        ' bearing on the order in which they run.
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button21 plus four gives 25.
        nBrojTesta = 25
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' A question for test 25 is copied only if its sif_pit is listed under 25 in NovaFiks
            ' and is also present in testovi.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' The DELETE before this line has already emptied Pitanja, so the table holds no rows
            ' by the time it is dropped.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            ' Any error from this INSERT, such as a column named here that is missing from
            ' testovi, sends control to the Catch before the Close on the next line.
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' The test window for 25 opens modally, and its result, if any, is ignored.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 26.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button22 plus four gives 26.
        nBrojTesta = 26
        ' The only statement above this Try stores 26 in nBrojTesta, so every step that touches
        ' the database sits inside it.
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' For 26 the SQL reads WHERE rb_fiksne=26). The & operator writes the Integer with no
            ' thousands separators or decimals.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            ' Adding rb_pit now, while the table holds at most PitanjaStrukt's rows, means none of
            ' test 26's rows are present before the column exists.
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            ' The caption and icon are the same for all failures, whether Open failed or one of
            ' the six statements did.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' This handler waits here for the whole of test 26, then returns control to this screen.
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 27.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button23 plus four gives 27.
        nBrojTesta = 27
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            ' Opening comes before any SQL text is built, so a database that cannot be opened
            ' stops the click before nBrojTesta is used at all.
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' The same sif_pit can be listed under 27 and under other numbers in NovaFiks. Only
            ' the rb_fiksne=27 rows decide what this INSERT copies.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' The DROP and the SELECT INTO after it run as two separate statements, and no
            ' transaction is started here, so this code does not undo a failure between them.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            cmdpitanje2.ExecuteReader()
            ' With the INSERT done, nothing else in this handler writes to Pitanja.
            conn.Close()
        Catch ex As Exception
            ' Close is called on the field, so it acts on the connection this click created, not
            ' on one left over from an earlier click.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        form1 = New frmTTestB
        form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1_Click, for rb_fiksne 28, the highest number this screen can load.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim form1 As frmTTestB
        Dim strpitanje, strpitanje1, strpitanje4 As String
        Dim cmdpitanje, cmdpitanje1, cmdpitanje4 As OleDbCommand
        Dim strpitanje2 As String
        Dim cmdpitanje2 As OleDbCommand
        Dim cmdpitanje3 As OleDbCommand
        Dim cmdobris As OleDbCommand
        ' Button24 plus four gives 28.
        nBrojTesta = 28
        Try
            ' This is the last of 24 identical connection strings. A change made in one handler
            ' and not the others would make tests behave differently by button.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD;")
            conn.Open()

            Const strobris As String = "DELETE * FROM PITANJA"
            Const strdroptab As String = "DROP TABLE Pitanja"

            strpitanje = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strpitanje4 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"

            strpitanje1 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' For 28, the highest number on this screen, the filter is rb_fiksne=28. NovaFiks rows
            ' with other rb_fiksne values play no part in this click.
            strpitanje2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" _
            & "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  " _
            & "FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"


            cmdobris = New OleDbCommand(strobris, conn)

            cmdpitanje3 = New OleDbCommand(strdroptab, conn)
            cmdpitanje = New OleDbCommand(strpitanje, conn)
            cmdpitanje4 = New OleDbCommand(strpitanje4, conn)
            cmdpitanje1 = New OleDbCommand(strpitanje1, conn)
            cmdpitanje2 = New OleDbCommand(strpitanje2, conn)

            ''Brisanje iz tabele PITANJA
            cmdobris.ExecuteNonQuery()

            ' For test 28 as for every other, Pitanja exists again only after the SELECT INTO
            ' below succeeds.
            cmdpitanje3.ExecuteNonQuery()
            cmdpitanje1.ExecuteReader()
            cmdpitanje.ExecuteScalar()
            cmdpitanje4.ExecuteScalar()
            ' After this last step Pitanja has PitanjaStrukt's columns, an autonumber primary key
            ' on rb_pit, and the rows for 28.
            cmdpitanje2.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            ' Leaving without a window keeps the user on this screen, where Button24 or any other
            ' test button can be pressed again.
            Exit Sub
        End Try
        form1 = New frmTTestB
        ' When test 28's window closes, this handler ends and the screen is ready for the next
        ' choice or for btnZatvori.
        form1.ShowDialog()
    End Sub
End Class
