' Main menu form of the program, plus a module holding the shared database connection and global
' state. On load, the form reads the Sifra value from the PROGRAM table in L.mdb and the serial
' number of drive C, adds up the digits of both, and needs a total of 77. If the total is not 77,
' it shows the registration form and exits the application. Each button opens another form as a
' modal dialog.
Imports System.Media
Imports System.Data
Imports System.Data.OleDb
Module [Global]
    ''' <summary>
    ''' Points the Jet 4.0 provider at L.mdb in the executable's startup folder. The string is built
    ''' once, when the module is first used.
    ''' </summary>
    Public ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\L.mdb;Jet OLEDB:Database Password=<database-password>;"
    ''' <summary>
    ''' Shared connection that valraNo_Load opens. The data reader's CloseConnection behaviour
    ''' closes it again.
    ''' </summary>
    Public oledbcon As New OleDbConnection(ConnectionString)
    Public DataAdapter As OleDbDataAdapter
    Public TableData As DataSet
    Public strSQL As String
    Public cur As New Form
    Public Answer As String
    Public password As String
    Public CurrentIndex As Integer
    Public nBrGrupe As Integer


End Module
Public Class valraNo
    Private currentFileName As String
    Private Const PutDoBaze As String = "L.mdb"
    Private sviPodaci As New System.Data.DataSet
    Private trenutniRecord As Integer = 0
    Private conn As OleDb.OleDbConnection
    Private Adapter As New OleDb.OleDbDataAdapter

    Private Sub btnKraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKraj.Click
        currentFileName = "CARAWAY.WAV"
        Application.Exit()
    End Sub

    Private Sub btnPrirucnik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrirucnik.Click
        Dim frmPrirucnikM As New frmPrirucnik
        frmPrirucnikM.ShowDialog()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks the menu until the opened form closes. The other buttons follow the same
    ''' pattern.
    ''' </summary>
    Private Sub btnVezba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVezba.Click
        Dim frmVezbaM As New ExerciseForm
        frmVezbaM.ShowDialog()
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Dim frmTestM As New frmTest
        frmTestM.ShowDialog()
    End Sub
    Private Sub btnTest2010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest2010.Click
        Dim frmTestM As New frmTest2
        frmTestM.ShowDialog()
    End Sub
    Private Sub btnZakon2010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZakon2010.Click
        Dim frmPriZakon2M As New frmPriZakon2
        frmPriZakon2M.ShowDialog()
    End Sub
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim frmHelpM As New frmHelp
        frmHelpM.ShowDialog()
    End Sub
    Private Sub valraNo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim zvuk As String = "CARSTART.WAV"
        Dim frmregm As New frmRegistracija
        Dim bol As Boolean = False
        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM PROGRAM", [Global].oledbcon)
        Dim oFso As Object
        Dim oDrive As Object
        Dim DriveSerial As String
        Dim dr As OleDbDataReader
        oFso = CreateObject("Scripting.FileSystemObject")

        ' If drive C is not ready, DriveSerial is set from -1 instead of a serial number.
        oDrive = oFso.GetDrive("C")
        With oDrive
            If .IsReady Then
                DriveSerial = .SerialNumber
            Else
                DriveSerial = -1
            End If
        End With
        oDrive = Nothing
        oFso = Nothing
        Dim i, duzBroja, sedmica, sbroja As Integer

        [Global].oledbcon.Open()
        ' With CloseConnection, closing dr also closes the shared connection, so it can be opened
        ' again later.
        dr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Do While dr.Read()
            ' Each row overwrites Label1, so only the last row's Sifra is kept for the check.
            Me.Label1.Text = dr("Sifra")
        Loop
        dr.Close()
        duzBroja = DriveSerial.Length
        sbroja = 0
        sedmica = 0
        ' Adds only the characters of the serial that are digits and skips all others.
        For i = 0 To duzBroja - 1
            If IsNumeric(DriveSerial.Substring(i, 1)) Then
                sbroja = sbroja + DriveSerial.Substring(i, 1)
            End If
        Next
        duzBroja = Label1.Text.Length
        For i = 0 To duzBroja - 1
            ' Every character of the Sifra text is added as a number, with no digit check.
            sedmica = sedmica + Label1.Text.Substring(i, 1)
        Next
        ' For example, serial digits 1, 2, 3, 4 give sbroja = 10. The check then passes only when
        ' the Sifra digits add up to 67.
        If sbroja + sedmica = 77 Then
            bol = True
        End If
        If Not bol Then
            ' The registration dialog is modal, so the exit runs only after the user closes it.
            frmregm.ShowDialog()
            Application.Exit()
        End If
        currentFileName = zvuk
    End Sub

    Private Sub ClockTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
        ' TimeString is the current system time as text, refreshed on each timer tick.
        ClockLabel.Text = TimeString
    End Sub

    Private Sub lnkAuto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAuto.LinkClicked
        lnkAuto.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.drivingschool.example")
    End Sub
End Class
