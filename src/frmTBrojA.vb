' Eight buttons each rebuild the Pitanja table in the Jet database L.mdb and then open frmTTestA
' for one test. Each handler sets nBrojTesta to its own number, from 29 for Button1 up to 36 for
' Button8, and opens a new connection into the shared conn field. It then empties and drops
' Pitanja, recreates it from PitanjaStrukt, adds the rb_pit counter and key, and copies in the
' testovi rows that NovaFiks lists under that number. The statements must run in that order,
' because each one relies on the table state the one before leaves. frmTTestA opens only after
' every statement succeeds; a failure shows the error and the user stays on this form.
Imports System.Data.OleDb
Public Class frmTBrojA

    ''' <summary>
    ''' Shared by all eight handlers. Each click replaces it with a fresh connection and closes it
    ''' at the end of the Try or in the Catch, so no connection stays open between clicks.
    ''' </summary>
    Dim conn As OleDbConnection
    Dim conn2 As OleDbConnection
    Dim Adapter As New OleDbDataAdapter
    ''' <summary>
    ''' This holds only a file name. Each connection string joins it to Application.StartupPath with
    ''' a backslash, so L.mdb must sit in the folder the program starts from.
    ''' </summary>
    Const PutDoBaze As String = "L.mdb"
    ''' <summary>
    ''' Test number written into the NovaFiks filter. Each handler sets it before building its
    ''' INSERT, so the value left by an earlier click never matters.
    ''' </summary>
    Dim nBrojTesta As Integer

    ''' <summary>
    ''' Closes only this form. frmTTestA is shown with ShowDialog, so it has already closed before
    ''' this button can be clicked.
    ''' </summary>
    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads test 29. With nBrojTesta = 29 the filter becomes rb_fiksne=29, so Pitanja ends up
    ''' holding the testovi rows whose sif_pit NovaFiks lists under 29.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        nBrojTesta = 29
        Try
            ' Uses the Jet 4.0 provider on an .mdb file. If the file is missing or the password
            ' does not match, Open throws and the Catch reports the error before any statement
            ' runs.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim QueryString, MyQuery As String
            Dim QueryString2 As String
            ' Del
            QueryString = "DELETE * FROM PITANJA"
            ' Jet compares table names without regard to case, so PITANJA and Pitanja name the
            ' same table. That table must already exist, or this DELETE throws and no later step
            ' runs.
            Dim command1 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            ' Drop
            Dim QueryString3 As String
            QueryString3 = "DROP TABLE Pitanja"
            ' The DROP has to come before the make-table query, because SELECT ... INTO fails when
            ' its target table already exists.
            Dim command2 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString3, conn)
            ' Select Into
            MyQuery = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' Make-table query: Pitanja gets PitanjaStrukt's columns and any rows it holds, but no
            ' primary key. That is why rb_pit and the key are added next.
            Dim command0 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(MyQuery, conn)
            ' Add ID
            QueryString = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            ' COUNTER is Jet's auto-numbering type. The INSERT below leaves rb_pit out of its
            ' column list, so each row it adds gets the next number.
            Dim command As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            Dim AddPrimaryKey As String = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' This needs rb_pit to exist, so it must run after the ADD COLUMN. As the primary key,
            ' it keeps every row's rb_pit distinct.
            Dim command3 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(AddPrimaryKey, conn)
            ' Fiksni pitanja
            QueryString2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" & _
                "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' The IN subquery adds each testovi row once, however many NovaFiks rows list its
            ' sif_pit under 29. If nothing matches, Pitanja keeps only what PitanjaStrukt held,
            ' and the form still opens. The twelve named columns must exist in both PitanjaStrukt
            ' and testovi.
            Dim command22 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString2, conn)

            ' The commands are only built above; the database is first touched here. The
            ' statements run in this order with no transaction, so each change stays in place once
            ' its statement has run.
            command1.ExecuteNonQuery()
            command2.ExecuteNonQuery()
            ' ExecuteReader and ExecuteScalar are used here only to run the statements; their
            ' results are discarded.
            command0.ExecuteReader()
            command.ExecuteScalar()
            command3.ExecuteScalar()
            command22.ExecuteReader()

            ' Closing here means the connection is not held while frmTTestA is shown.
            conn.Close()

        Catch ex As Exception
            conn.Close()
            ' Only ex.Message is shown, so the user is not told which of the six statements
            ' failed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        ' An exception at any step skips the remaining commands; the Catch closes the connection,
        ' shows the error and leaves, so frmTTestA opens only on a fully rebuilt Pitanja.
        Dim myTTestA As New frmTTestA
        ' ShowDialog blocks this handler until frmTTestA closes.
        myTTestA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1, for test 30. nBrojTesta is an Integer, so the query text ends in
    ''' rb_fiksne=30) with no quotes, and the value is compared as a number.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        nBrojTesta = 30
        Try
            ' A new connection object replaces the one the previous click left in conn.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim QueryString, MyQuery As String
            Dim QueryString2 As String
            ' Del
            QueryString = "DELETE * FROM PITANJA"
            Dim command1 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            ' Drop
            Dim QueryString3 As String
            ' Dropping Pitanja also removes its rb_pit counter and key. The steps below create
            ' them again, so the numbering starts over on every click.
            QueryString3 = "DROP TABLE Pitanja"
            Dim command2 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString3, conn)
            ' Select Into
            MyQuery = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim command0 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(MyQuery, conn)
            ' Add ID
            QueryString = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim command As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            Dim AddPrimaryKey As String = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim command3 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(AddPrimaryKey, conn)
            ' Fiksni pitanja
            QueryString2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" & _
                "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' For test 30, testovi rows that NovaFiks does not list under 30 are left out. Rows
            ' chosen for an earlier click were dropped with the old table, so they never mix with
            ' this test's rows.
            Dim command22 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString2, conn)

            command1.ExecuteNonQuery()
            command2.ExecuteNonQuery()
            command0.ExecuteReader()
            ' ALTER TABLE returns no value; ExecuteScalar only runs it here.
            command.ExecuteScalar()
            command3.ExecuteScalar()
            command22.ExecuteReader()

            conn.Close()

        Catch ex As Exception
            conn.Close()
            ' The dialog title is fixed text; the message body comes from the exception.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim myTTestA As New frmTTestA
        ' The next form is reached only when the Try finished without an exception.
        myTTestA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Test 31; this handler differs from the others only in this number.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        nBrojTesta = 31
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim QueryString, MyQuery As String
            Dim QueryString2 As String
            ' Del
            QueryString = "DELETE * FROM PITANJA"
            ' If Pitanja is missing, this is the first statement to fail, and it fails before
            ' anything in the database has changed.
            Dim command1 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            ' Drop
            Dim QueryString3 As String
            QueryString3 = "DROP TABLE Pitanja"
            Dim command2 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString3, conn)
            ' Select Into
            MyQuery = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' PitanjaStrukt is only read, never changed, so it serves as the template for every
            ' rebuild.
            Dim command0 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(MyQuery, conn)
            ' Add ID
            QueryString = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim command As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            Dim AddPrimaryKey As String = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim command3 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(AddPrimaryKey, conn)
            ' Fiksni pitanja
            QueryString2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" & _
                "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' The subquery reads only sif_pit from NovaFiks for rb_fiksne=31. No other NovaFiks
            ' column plays a part in choosing rows.
            Dim command22 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString2, conn)

            command1.ExecuteNonQuery()
            command2.ExecuteNonQuery()
            command0.ExecuteReader()
            command.ExecuteScalar()
            command3.ExecuteScalar()
            ' The INSERT runs last, after the key exists, so the key applies to every row it adds.
            command22.ExecuteReader()

            ' Reached only when all six statements succeeded.
            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim myTTestA As New frmTTestA
        myTTestA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Test 32. Its filter string ends in rb_fiksne=32), and everything else matches the other
    ''' handlers.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        nBrojTesta = 32
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim QueryString, MyQuery As String
            Dim QueryString2 As String
            ' Del
            QueryString = "DELETE * FROM PITANJA"
            Dim command1 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            ' Drop
            Dim QueryString3 As String
            QueryString3 = "DROP TABLE Pitanja"
            ' Between this DROP and the make-table query below, no Pitanja table exists.
            Dim command2 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString3, conn)
            ' Select Into
            MyQuery = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim command0 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(MyQuery, conn)
            ' Add ID
            QueryString = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim command As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            Dim AddPrimaryKey As String = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' The key is built over the rows copied from PitanjaStrukt before any testovi rows
            ' arrive.
            Dim command3 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(AddPrimaryKey, conn)
            ' Fiksni pitanja
            QueryString2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" & _
                "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' If testovi holds two rows with the same sif_pit and that sif_pit is listed under 32,
            ' both rows are inserted, each with its own rb_pit.
            Dim command22 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString2, conn)

            command1.ExecuteNonQuery()
            command2.ExecuteNonQuery()
            command0.ExecuteReader()
            command.ExecuteScalar()
            command3.ExecuteScalar()
            ' The INSERT is the last statement, so a failure here leaves the rebuilt table empty
            ' of test 32 rows. The dialog then does not open.
            command22.ExecuteReader()

            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim myTTestA As New frmTTestA
        myTTestA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Test 33, built the same way as the other handlers.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        nBrojTesta = 33
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim QueryString, MyQuery As String
            Dim QueryString2 As String
            ' Del
            QueryString = "DELETE * FROM PITANJA"
            Dim command1 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            ' Drop
            Dim QueryString3 As String
            QueryString3 = "DROP TABLE Pitanja"
            Dim command2 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString3, conn)
            ' Select Into
            MyQuery = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' Pitanja takes PitanjaStrukt's column names and types, which the INSERT column list
            ' must match.
            Dim command0 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(MyQuery, conn)
            ' Add ID
            QueryString = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim command As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            Dim AddPrimaryKey As String = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim command3 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(AddPrimaryKey, conn)
            ' Fiksni pitanja
            QueryString2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" & _
                "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' With nBrojTesta = 33 the text ends in rb_fiksne=33). The testovi rows whose sif_pit
            ' NovaFiks lists under 33 are added.
            Dim command22 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString2, conn)

            command1.ExecuteNonQuery()
            command2.ExecuteNonQuery()
            command0.ExecuteReader()
            command.ExecuteScalar()
            command3.ExecuteScalar()
            command22.ExecuteReader()

            conn.Close()

        Catch ex As Exception
            ' This runs for a failure at any point in the Try, including Open itself.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim myTTestA As New frmTTestA
        myTTestA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Test 34, built the same way as the other handlers.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        nBrojTesta = 34
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim QueryString, MyQuery As String
            Dim QueryString2 As String
            ' Del
            QueryString = "DELETE * FROM PITANJA"
            Dim command1 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            ' Drop
            Dim QueryString3 As String
            QueryString3 = "DROP TABLE Pitanja"
            ' The DROP needs the table that the DELETE just emptied. If the DELETE had failed, the
            ' Catch would already have been reached.
            Dim command2 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString3, conn)
            ' Select Into
            MyQuery = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim command0 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(MyQuery, conn)
            ' Add ID
            QueryString = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim command As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            Dim AddPrimaryKey As String = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim command3 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(AddPrimaryKey, conn)
            ' Fiksni pitanja
            QueryString2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" & _
                "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' Filter text ends in rb_fiksne=34). Rows are taken from testovi, never from
            ' PitanjaStrukt.
            Dim command22 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString2, conn)

            command1.ExecuteNonQuery()
            command2.ExecuteNonQuery()
            command0.ExecuteReader()
            command.ExecuteScalar()
            command3.ExecuteScalar()
            command22.ExecuteReader()

            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim myTTestA As New frmTTestA
        ' frmTTestA opens on the Pitanja just filled for test 34.
        myTTestA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Test 35, built the same way as the other handlers.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        nBrojTesta = 35
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim QueryString, MyQuery As String
            Dim QueryString2 As String
            ' Del
            QueryString = "DELETE * FROM PITANJA"
            Dim command1 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            ' Drop
            Dim QueryString3 As String
            QueryString3 = "DROP TABLE Pitanja"
            Dim command2 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString3, conn)
            ' Select Into
            MyQuery = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' After this step Pitanja exists again, so a later DELETE on the next click can
            ' succeed.
            Dim command0 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(MyQuery, conn)
            ' Add ID
            QueryString = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim command As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            Dim AddPrimaryKey As String = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim command3 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(AddPrimaryKey, conn)
            ' Fiksni pitanja
            QueryString2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" & _
                "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' Filter text ends in rb_fiksne=35). The subquery is evaluated inside Jet, so no rows
            ' pass through this program.
            Dim command22 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString2, conn)

            command1.ExecuteNonQuery()
            command2.ExecuteNonQuery()
            command0.ExecuteReader()
            command.ExecuteScalar()
            command3.ExecuteScalar()
            command22.ExecuteReader()

            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim myTTestA As New frmTTestA
        ' Control returns here when frmTTestA closes, with this form still open.
        myTTestA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Test 36, the last of the eight. Button1 to Button8 cover test numbers 29 through 36 with no
    ''' gaps.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        nBrojTesta = 36
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim QueryString, MyQuery As String
            Dim QueryString2 As String
            ' Del
            QueryString = "DELETE * FROM PITANJA"
            Dim command1 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            ' Drop
            Dim QueryString3 As String
            QueryString3 = "DROP TABLE Pitanja"
            ' Dropping the table ends the rb_pit numbering of the previous rebuild, so the next
            ' numbers start fresh.
            Dim command2 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString3, conn)
            ' Select Into
            MyQuery = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim command0 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(MyQuery, conn)
            ' Add ID
            QueryString = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim command As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString, conn)
            Dim AddPrimaryKey As String = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim command3 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(AddPrimaryKey, conn)
            ' Fiksni pitanja
            QueryString2 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)" & _
                "SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' Filter text ends in rb_fiksne=36). An empty NovaFiks list for 36 gives a Pitanja
            ' with no testovi rows.
            Dim command22 As Data.OleDb.OleDbCommand = New Data.OleDb.OleDbCommand(QueryString2, conn)

            command1.ExecuteNonQuery()
            command2.ExecuteNonQuery()
            command0.ExecuteReader()
            command.ExecuteScalar()
            command3.ExecuteScalar()
            command22.ExecuteReader()

            ' Closing the connection ends this handler's use of the database before the dialog
            ' opens.
            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim myTTestA As New frmTTestA
        ' This handler waits here until the user closes frmTTestA.
        myTTestA.ShowDialog()
    End Sub
End Class
