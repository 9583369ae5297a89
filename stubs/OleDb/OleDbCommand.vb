' Stand-in for the Jet 4.0 OLE DB provider's command (System.Data.OleDb), which Mono does not
' implement. It turns the Jet statements that the forms send into SQLite and runs them through
' Mono.Data.Sqlite; a failing statement throws, as under Jet.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand

        Private ReadOnly commandText As String
        Private ReadOnly connection As OleDbConnection
        Private affected As Integer

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            commandText = cmdText
            Me.connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Run()
            Return affected
        End Function

        Public Function ExecuteScalar() As Object
            Dim table As DataTable = Run()
            If table.Rows.Count = 0 OrElse table.Columns.Count = 0 Then Return Nothing
            Return table.Rows(0)(0)
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        ' The rows are read at once, so a reader left open does not stop the next command.
        Public Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim table As DataTable = Run()
            Dim closeWith As OleDbConnection = Nothing
            If (behavior And CommandBehavior.CloseConnection) <> 0 Then closeWith = connection
            Return New OleDbDataReader(table, closeWith)
        End Function

        ' Opens and closes the connection only if it was closed, as the OLE DB adapter does.
        Friend Function FillInto(ByVal dataSet As DataSet) As Integer
            Dim wasClosed As Boolean = connection.Sqlite.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Dim table As DataTable = Run()
                table.TableName = "Table"
                dataSet.Tables.Add(table)
                Return table.Rows.Count
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function

        ' Runs the SQLite statements for the Jet one; the last statement's rows are returned.
        Private Function Run() As DataTable
            Dim table As DataTable = Nothing
            affected = 0
            For Each statement As String In Translate(commandText, connection.Sqlite)
                table = New DataTable
                Using command As New SqliteCommand(statement, connection.Sqlite)
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        affected = Math.Max(reader.RecordsAffected, 0)
                        If reader.FieldCount > 0 Then table.Load(reader)
                    End Using
                End Using
            Next
            Return table
        End Function

        Private Shared ReadOnly DeleteAll As New Regex("^\s*DELETE\s+\*\s+FROM\s", RegexOptions.IgnoreCase)
        Private Shared ReadOnly SelectInto As New Regex("^\s*SELECT\s+(\w+)\.\*\s+INTO\s+(\w+)\s+FROM\s+(\w+)\s*$", RegexOptions.IgnoreCase)
        Private Shared ReadOnly AddCounter As New Regex("^\s*ALTER\s+TABLE\s+(\w+)\s+ADD\s+COLUMN\s+(\w+)\s+COUNTER\s*$", RegexOptions.IgnoreCase)
        Private Shared ReadOnly AddPrimaryKey As New Regex("^\s*ALTER\s+TABLE\s+(\w+)\s+ADD\s+PRIMARY\s+KEY\s*\(\s*(\w+)\s*\)\s*$", RegexOptions.IgnoreCase)

        ' Jet statements that SQLite does not take become their SQLite equivalents; the rest run as
        ' written.
        Private Shared Function Translate(ByVal sql As String, ByVal sqlite As SqliteConnection) As String()
            Dim m As Match = SelectInto.Match(sql)
            If m.Success Then
                ' A new table with the source's column definitions, then the source's rows.
                Dim createSource As Object
                Using lookup As New SqliteCommand("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @name COLLATE NOCASE", sqlite)
                    lookup.Parameters.AddWithValue("@name", m.Groups(3).Value)
                    createSource = lookup.ExecuteScalar()
                End Using
                If createSource Is Nothing Then Throw New SqliteException("no such table: " & m.Groups(3).Value)
                Dim definition As String = CStr(createSource)
                Return New String() {
                    "CREATE TABLE [" & m.Groups(2).Value & "] " & definition.Substring(definition.IndexOf("("c)),
                    "INSERT INTO [" & m.Groups(2).Value & "] SELECT * FROM [" & m.Groups(3).Value & "]"}
            End If
            m = AddCounter.Match(sql)
            If m.Success Then
                ' Like Jet's autonumber: existing rows are numbered, and each inserted row takes
                ' its row id, which counts from 1 in a new table.
                Dim t As String = m.Groups(1).Value, c As String = m.Groups(2).Value
                Return New String() {
                    "ALTER TABLE [" & t & "] ADD COLUMN [" & c & "] INTEGER",
                    "UPDATE [" & t & "] SET [" & c & "] = rowid",
                    "CREATE TRIGGER [" & t & "_" & c & "_counter] AFTER INSERT ON [" & t & "] WHEN NEW.[" & c & "] IS NULL " &
                        "BEGIN UPDATE [" & t & "] SET [" & c & "] = NEW.rowid WHERE rowid = NEW.rowid; END"}
            End If
            m = AddPrimaryKey.Match(sql)
            If m.Success Then
                Return New String() {"CREATE UNIQUE INDEX [" & m.Groups(1).Value & "_" & m.Groups(2).Value & "_pk] ON [" & m.Groups(1).Value & "] ([" & m.Groups(2).Value & "])"}
            End If
            Return New String() {DeleteAll.Replace(sql, "DELETE FROM ")}
        End Function

    End Class

End Namespace
