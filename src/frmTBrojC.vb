' Rebuilds the Pitanja table in the Jet database L.mdb for one of ten fixed test numbers, then
' opens frmTTestCD modally. Each numbered button handler stores its number (37 through 46) in
' nBrojTesta and runs the same steps. It empties and drops Pitanja, recreates it from
' PitanjaStrukt, adds an autonumber key rb_pit, and copies in the testovi rows whose sif_pit is
' listed in NovaFiks under that number. The handlers share only the conn field and nBrojTesta, and
' each click overwrites both before use, so the most recent successful click decides what Pitanja
' holds. The commands run in a fixed order on one connection, with no transaction around them.
Imports System.Data.OleDb
Public Class frmTBrojC
    'OBJEKTI ZA POVEZIVANJE SA BAZOM
    Dim conn As OleDbConnection
    Dim conn2 As OleDbConnection
    Dim Adapter As New OleDbDataAdapter
    ''' <summary>
    ''' Bare file name of the Access database. Every handler joins it to Application.StartupPath
    ''' with a backslash, so the file must sit in the same folder as the executable.
    ''' </summary>
    Const PutDoBaze As String = "L.mdb"
    ''' <summary>
    ''' Test number for the current rebuild. It is set at the start of each handler, before the
    ''' INSERT text is built, and is concatenated into the NovaFiks filter as a plain integer
    ''' literal.
    ''' </summary>
    Dim nBrojTesta As Integer

    ''' <summary>
    ''' Rebuilds Pitanja for test 37. Every numbered handler below repeats this exact sequence and
    ''' differs only in the value given to nBrojTesta, so any change to the SQL or the step order
    ''' must be made in all ten.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        nBrojTesta = 37
        Try
            ' A new connection replaces whatever conn held from an earlier click. If Open fails
            ' (missing file, wrong password or no Jet provider), control goes straight to the
            ' Catch and nothing in the database changes.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            ' Jet table names are not case-sensitive, so PITANJA and Pitanja are the same table.
            ' Both this DELETE and the DROP after it need the table to exist; if it is missing,
            ' the exception ends the handler before any rebuild step runs.
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            ' Dropping the table, rather than only emptying it, lets it be recreated with the
            ' current column layout of PitanjaStrukt and a fresh counter column.
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            ' SELECT INTO creates Pitanja with the columns of PitanjaStrukt and copies that
            ' table's rows. It fails if Pitanja still exists, which is why the DROP must run
            ' before it.
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            ' COUNTER is the Jet autonumber type, so rb_pit receives a value for each row without
            ' the INSERT supplying one.
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            ' The key can only be declared once the column exists, so strSQL5 must run before
            ' strSQL6.
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' Copies the testovi rows whose sif_pit is listed in NovaFiks for this test; for this
            ' button the filter ends in "WHERE rb_fiksne=37". The column list leaves out rb_pit,
            ' which is filled by the counter. IN only filters, so a sif_pit repeated in NovaFiks
            ' does not add a row twice. If no NovaFiks row carries this number, nothing comes from
            ' testovi and the dialog still opens.
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            ' The commands run as DELETE, DROP, SELECT INTO, ADD COLUMN, ADD PRIMARY KEY, INSERT,
            ' whatever order they were created in. Each step is applied at once. For example, if
            ' the DROP succeeds and the SELECT INTO then fails, Pitanja is gone, and the next
            ' click fails at its first DELETE.
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            ' Only the side effect of creating the table matters here; the returned reader is
            ' never read.
            cmd4.ExecuteReader()
            ' ExecuteScalar here just runs the DDL statement; its return value is discarded.
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            ' The INSERT runs last, after the key exists, so each copied row gets its own rb_pit
            ' value from the counter.
            cmd3.ExecuteReader()
            ' The connection is closed before the dialog opens, so this form holds no open
            ' connection while it waits.
            conn.Close()
        Catch ex As Exception
            ' Runs after a failure in any step, Open included. It reports only the exception text,
            ' and whatever steps already ran stay applied.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        ' This line is reached only after a full rebuild; an exception caught above shows the
        ' error and leaves the handler.
        Dim frm As New frmTTestCD
        ' A new dialog instance is created on every click, and ShowDialog blocks this handler
        ' until it closes.
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild as Button1, for test 38.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        nBrojTesta = 38
        Try
            ' The connection string is rebuilt on each click from the startup folder and
            ' PutDoBaze, so moving the executable without the database makes Open fail here.
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' With nBrojTesta = 38 the subquery reads "SELECT sif_pit FROM NovaFiks WHERE
            ' rb_fiksne=38".
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            ' The DELETE and the DROP must both succeed before the table is recreated; a failure
            ' in either leaves Pitanja as it was.
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd4.ExecuteReader()
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        ' The dialog opens only when all six commands above succeeded.
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild for test 39.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        nBrojTesta = 39
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' Here the filter becomes rb_fiksne=39. Only the sif_pit values listed for that number
            ' decide which testovi rows are copied.
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd4.ExecuteReader()
            ' Adding the primary key after the counter column makes rb_pit unique for every row of
            ' the rebuilt table.
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        ' This handler waits here until frmTTestCD is closed.
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild for test 40.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        nBrojTesta = 40
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' With nBrojTesta = 40 the text ends in "WHERE rb_fiksne=40)". Because the number is
            ' an Integer, the concatenated literal has no quotes or decimal part.
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            ' The SELECT INTO must succeed before the two ALTER statements, because they act on
            ' the table it creates.
            cmd4.ExecuteReader()
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        ' The dialog is shown only when the rebuild finished without an exception.
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closes this form only. No database work happens here, so Pitanja keeps whatever the last
    ''' successful rebuild put into it.
    ''' </summary>
    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same rebuild for test 41. This handler follows btnZatvori in the source, but its value
    ''' continues the sequence after Button4.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        nBrojTesta = 41
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' Here the filter becomes rb_fiksne=41.
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd4.ExecuteReader()
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            ' The INSERT is the only step that reads testovi and NovaFiks; all earlier steps touch
            ' only Pitanja and PitanjaStrukt.
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild for test 42.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        nBrojTesta = 42
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' With nBrojTesta = 42 only NovaFiks rows with rb_fiksne=42 contribute sif_pit values.
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd4.ExecuteReader()
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' Failure in any of the six commands, or in Open, ends up here and leaves the dialog
            ' unopened.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild for test 43.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        nBrojTesta = 43
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' Here the filter becomes rb_fiksne=43.
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            ' The table is recreated at this point, so the two ALTER commands that follow find it.
            cmd4.ExecuteReader()
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild for test 44.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        nBrojTesta = 44
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' With nBrojTesta = 44 the subquery selects sif_pit where rb_fiksne=44.
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd4.ExecuteReader()
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            ' Each row copied here gets a counter value in rb_pit, which the primary key added
            ' just before requires to be unique.
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild for test 45.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        nBrojTesta = 45
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' Here the filter becomes rb_fiksne=45.
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd4.ExecuteReader()
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            ' This is the final write; after it Pitanja holds the PitanjaStrukt rows plus the
            ' testovi rows for test 45.
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rebuild for test 46, the highest number any button sets.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        nBrojTesta = 46
        Try
            conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            conn.Open()
            Dim strSQL1 As String = "DELETE * FROM PITANJA"
            Dim strSQL2 As String = "DROP TABLE Pitanja"
            Dim strSQL3 As String
            Dim strSQL4 As String = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim strSQL5 As String
            Dim strSQL6 As String
            strSQL5 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            strSQL6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' With nBrojTesta = 46 the filter ends in "WHERE rb_fiksne=46".
            strSQL3 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN (SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd1 As OleDbCommand = New OleDbCommand(strSQL1, conn)
            Dim cmd2 As OleDbCommand = New OleDbCommand(strSQL2, conn)
            Dim cmd3 As OleDbCommand
            Dim cmd4 As OleDbCommand = New OleDbCommand(strSQL4, conn)
            Dim cmd5 As OleDbCommand
            Dim cmd6 As OleDbCommand
            cmd5 = New OleDbCommand(strSQL5, conn)
            cmd6 = New OleDbCommand(strSQL6, conn)
            cmd3 = New OleDbCommand(strSQL3, conn)
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd4.ExecuteReader()
            cmd5.ExecuteScalar()
            cmd6.ExecuteScalar()
            ' The INSERT must stay after the key and counter statements, so the copied rows are
            ' numbered under the new key.
            cmd3.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            ' The connection is closed before the message box appears, so the database is not held
            ' open while the error is shown.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        Dim frm As New frmTTestCD
        ' A new frmTTestCD is opened modally, so this form stays blocked until the dialog is
        ' closed.
        frm.ShowDialog()
    End Sub
End Class
