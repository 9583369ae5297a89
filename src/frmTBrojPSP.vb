' Rebuilds the Pitanja table in the database L.mdb with the questions of one fixed test, then
' opens frmTTestPSP to run that test. Each of the four numbered buttons stores its test number (1
' to 4) in nBrojTesta. It then runs the same sequence on a new connection: empty and drop Pitanja,
' recreate it from the PitanjaStrukt template, add the rb_pit counter as primary key, and copy in
' the testovi rows whose sif_pit is listed in NovaFiks under that number. Each statement expects
' the table state left by the one before it. If any step throws, the error is shown and the test
' form does not open.
Partial Public Class frmTBrojPSP

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Replaced with a new connection on every button click, and closed again by that handler in
    ''' both the success path and the error path.
    ''' </summary>
    Private conn As System.Data.OleDb.OleDbConnection
    Private conn2 As System.Data.OleDb.OleDbConnection
    Private Adapter As New System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Holds only a file name, which the handlers join to Application.StartupPath, so the database
    ''' must sit in the same folder as the executable.
    ''' </summary>
    Const PutDoBaze As String = "L.mdb"
    ''' <summary>
    ''' Test number used in the INSERT filter. Each handler sets it first, before it builds the
    ''' query text, so the value always matches the button pressed.
    ''' </summary>
    Dim nBrojTesta As Integer

    ''' <summary>
    ''' Rebuilds Pitanja for test 1 and, only if every statement succeeds, opens the test form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        nBrojTesta = 1

        Dim Komanda As String, Komanda2 As String, Komanda6 As String
        Dim Komanda3 As String, Komanda4 As String
        Dim Komanda5 As String
        Try
            ' A missing file or a wrong password makes Open throw, so control goes straight to the
            ' Catch and the test form never opens.
            conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")

            conn.Open()
            'BRISANJE PODATAKA IZ TABELE PITANJA

            Komanda = "DELETE * FROM PITANJA"
            ' The commands are only built here. Nothing runs until the execution block below, and
            ' there cmd6 runs before cmd5.
            Dim cmd As New System.Data.OleDb.OleDbCommand(Komanda, conn)

            'BRISANJE TABELE PITANJA

            Komanda2 = "DROP TABLE Pitanja"
            ' Both this statement and the DELETE before it need Pitanja to exist. If the table is
            ' missing, the first statement throws and the whole rebuild stops.
            Dim cmd2 As New System.Data.OleDb.OleDbCommand(Komanda2, conn)

            'PRAVLJENJE NOVE TABELE PITANJA

            Komanda3 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            ' SELECT ... INTO copies the columns of PitanjaStrukt and also any rows it holds, so
            ' the new Pitanja starts with whatever rows are in the template.
            Dim cmd3 As New System.Data.OleDb.OleDbCommand(Komanda3, conn)

            'DODAVESNJE INDEX POLJA U TABELU PITANJA

            Komanda4 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            ' COUNTER is the Jet autonumber type. Adding it after the copy numbers any template
            ' rows first, and the later INSERT continues that sequence.
            Dim cmd4 As New System.Data.OleDb.OleDbCommand(Komanda4, conn)

            'DODAVESNJE PRIMARY KEY UZ INDEX POLJE U TABELU PITANJA

            Komanda6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            ' Needs rb_pit to exist, which is why cmd4 runs before cmd6. The new counter gives
            ' every row a distinct value, so the key can be added even when template rows are
            ' present.
            Dim cmd6 As New System.Data.OleDb.OleDbCommand(Komanda6, conn)

            'PUNJENJE PODACIMA - INSERT INTO

            Komanda5 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, " & _
            "komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT " & _
            "sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, " & _
            "br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN " & _
            "(SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            ' The subquery takes every sif_pit assigned to this test in NovaFiks; nBrojTesta is
            ' joined in as a bare number, so test 2 gives rb_fiksne=2. rb_pit is left out of the
            ' column list, so Jet fills it with the next counter values.
            Dim cmd5 As New System.Data.OleDb.OleDbCommand(Komanda5, conn)

            'IZVRSAVANJE QUERY-a

            cmd.ExecuteNonQuery()
            ' The order is empty, drop, recreate, add counter, add key, fill. An exception skips
            ' the remaining statements and leaves Pitanja as the last successful step left it, for
            ' example dropped but not yet recreated.
            cmd2.ExecuteNonQuery()
            cmd3.ExecuteReader()
            cmd4.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd5.ExecuteReader()

            ' Closed before the test form opens, so frmTTestPSP reads the rebuilt table while this
            ' form holds no open connection.
            conn.Close()
        Catch ex As Exception
            ' Closes the connection on failure. The message is then reported, and Exit Sub returns
            ' without showing the test form.
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        'OTVARANJE FORME ZA TEST

        Dim frm As New frmTTestPSP
        ' Opened modally, so this handler waits until the test form closes and the buttons here
        ' cannot rebuild Pitanja while a test is open.
        frm.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same sequence as Button1_Click, but for test 2. The four handlers are copies, so any
        ' change to the statements must be repeated in each one.
        nBrojTesta = 2

        Dim Komanda As String, Komanda2 As String, Komanda6 As String
        Dim Komanda3 As String, Komanda4 As String
        Dim Komanda5 As String
        Try
            conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")

            conn.Open()
            'BRISANJE PODATAKA IZ TABELE PITANJA

            Komanda = "DELETE * FROM PITANJA"
            Dim cmd As New System.Data.OleDb.OleDbCommand(Komanda, conn)

            'BRISANJE TABELE PITANJA

            Komanda2 = "DROP TABLE Pitanja"
            Dim cmd2 As New System.Data.OleDb.OleDbCommand(Komanda2, conn)

            'PRAVLJENJE NOVE TABELE PITANJA

            Komanda3 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim cmd3 As New System.Data.OleDb.OleDbCommand(Komanda3, conn)

            'DODAVESNJE INDEX POLJA U TABELU PITANJA

            Komanda4 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim cmd4 As New System.Data.OleDb.OleDbCommand(Komanda4, conn)

            'DODAVESNJE PRIMARY KEY UZ INDEX POLJE U TABELU PITANJA

            Komanda6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim cmd6 As New System.Data.OleDb.OleDbCommand(Komanda6, conn)

            'PUNJENJE PODACIMA - INSERT INTO

            Komanda5 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, " & _
            "komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT " & _
            "sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, " & _
            "br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN " & _
            "(SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd5 As New System.Data.OleDb.OleDbCommand(Komanda5, conn)

            'IZVRSAVANJE QUERY-a

            cmd.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd3.ExecuteReader()
            cmd4.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd5.ExecuteReader()

            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        'OTVARANJE FORME ZA TEST

        Dim frm As New frmTTestPSP
        frm.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Test number 3; otherwise identical to Button1_Click.
        nBrojTesta = 3

        Dim Komanda As String, Komanda2 As String, Komanda6 As String
        Dim Komanda3 As String, Komanda4 As String
        Dim Komanda5 As String
        Try
            conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")

            conn.Open()
            'BRISANJE PODATAKA IZ TABELE PITANJA

            Komanda = "DELETE * FROM PITANJA"
            Dim cmd As New System.Data.OleDb.OleDbCommand(Komanda, conn)

            'BRISANJE TABELE PITANJA

            Komanda2 = "DROP TABLE Pitanja"
            Dim cmd2 As New System.Data.OleDb.OleDbCommand(Komanda2, conn)

            'PRAVLJENJE NOVE TABELE PITANJA

            Komanda3 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim cmd3 As New System.Data.OleDb.OleDbCommand(Komanda3, conn)

            'DODAVESNJE INDEX POLJA U TABELU PITANJA

            Komanda4 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim cmd4 As New System.Data.OleDb.OleDbCommand(Komanda4, conn)

            'DODAVESNJE PRIMARY KEY UZ INDEX POLJE U TABELU PITANJA

            Komanda6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim cmd6 As New System.Data.OleDb.OleDbCommand(Komanda6, conn)

            'PUNJENJE PODACIMA - INSERT INTO

            Komanda5 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, " & _
            "komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT " & _
            "sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, " & _
            "br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN " & _
            "(SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd5 As New System.Data.OleDb.OleDbCommand(Komanda5, conn)

            'IZVRSAVANJE QUERY-a

            cmd.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd3.ExecuteReader()
            cmd4.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd5.ExecuteReader()

            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        'OTVARANJE FORME ZA TEST

        Dim frm As New frmTTestPSP
        frm.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Test number 4; otherwise identical to Button1_Click.
        nBrojTesta = 4

        Dim Komanda As String, Komanda2 As String, Komanda6 As String
        Dim Komanda3 As String, Komanda4 As String
        Dim Komanda5 As String
        Try
            conn = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\" & PutDoBaze & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")

            conn.Open()
            'BRISANJE PODATAKA IZ TABELE PITANJA

            Komanda = "DELETE * FROM PITANJA"
            Dim cmd As New System.Data.OleDb.OleDbCommand(Komanda, conn)

            'BRISANJE TABELE PITANJA

            Komanda2 = "DROP TABLE Pitanja"
            Dim cmd2 As New System.Data.OleDb.OleDbCommand(Komanda2, conn)

            'PRAVLJENJE NOVE TABELE PITANJA

            Komanda3 = "SELECT PitanjaStrukt.* INTO Pitanja FROM PitanjaStrukt"
            Dim cmd3 As New System.Data.OleDb.OleDbCommand(Komanda3, conn)

            'DODAVESNJE INDEX POLJA U TABELU PITANJA

            Komanda4 = "ALTER TABLE Pitanja ADD COLUMN rb_pit COUNTER"
            Dim cmd4 As New System.Data.OleDb.OleDbCommand(Komanda4, conn)

            'DODAVESNJE PRIMARY KEY UZ INDEX POLJE U TABELU PITANJA

            Komanda6 = "ALTER TABLE Pitanja ADD PRIMARY KEY (rb_pit)"
            Dim cmd6 As New System.Data.OleDb.OleDbCommand(Komanda6, conn)

            'PUNJENJE PODACIMA - INSERT INTO

            Komanda5 = "INSERT INTO Pitanja ( sif_pit, pitanje, odgovora, odgovorb, odgovorc, " & _
            "komentar, zakon, sif_slike, br_bodova, odgovorioa, odgovoriob, odgovorioc)SELECT " & _
            "sif_pit, pitanje, odgovora, odgovorb, odgovorc, komentar, zakon, sif_slike, " & _
            "br_bodova, odgovorioa, odgovoriob, odgovorioc  FROM(testovi)WHERE sif_pit IN " & _
            "(SELECT sif_pit FROM NovaFiks WHERE rb_fiksne=" & nBrojTesta & ")"
            Dim cmd5 As New System.Data.OleDb.OleDbCommand(Komanda5, conn)

            'IZVRSAVANJE QUERY-a

            cmd.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd3.ExecuteReader()
            cmd4.ExecuteScalar()
            cmd6.ExecuteScalar()
            cmd5.ExecuteReader()

            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "plavo L")
            Exit Sub
        End Try
        'OTVARANJE FORME ZA TEST

        Dim frm As New frmTTestPSP
        ' As in the other handlers, this is reached only after Pitanja has been rebuilt without an
        ' error.
        frm.ShowDialog()
    End Sub


    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        ' Only closes this form. Pitanja keeps the questions of the last test that was built.
        Me.Close()
    End Sub
End Class
