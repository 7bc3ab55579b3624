' SQL Server stand-in: storage and queries are SQLite's. The schema file's batches (split at GO)
' make a new database; its CREATE PROCEDURE batches give each procedure's one statement, which
' runs with the parameters of the call.
Imports System.IO
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Class Database

    ''' <summary>A statement's answer: its columns and rows, or the count of rows it changed.</summary>
    Class Result
        Public Names As New List(Of String)
        Public Binary As New List(Of Boolean)
        Public Rows As New List(Of Object())
        Public Affected As Integer
    End Class

    Private Shared ReadOnly ProcedurePattern As New Regex("^\s*CREATE\s+PROC(?:EDURE)?\s+(?:\[?dbo\]?\.)?\[?(\w+)\]?.*?\bAS\b(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    Private Shared ReadOnly SchemaPrefix As New Regex("\[?dbo\]?\.", RegexOptions.IgnoreCase)

    Private ReadOnly Connection As SqliteConnection
    Private ReadOnly Procedures As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal databaseFile As String, ByVal schemaFile As String)
        Dim isNew As Boolean = Not File.Exists(databaseFile)
        Connection = New SqliteConnection("Data Source=" & databaseFile)
        Connection.Open()
        For Each batch As String In Regex.Split(File.ReadAllText(schemaFile), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim procedure As Match = ProcedurePattern.Match(batch)
            If procedure.Success Then
                Procedures(procedure.Groups(1).Value) = procedure.Groups(2).Value
            ElseIf isNew AndAlso batch.Trim() <> "" Then
                Execute(batch, New Dictionary(Of String, Object))
            End If
        Next
    End Sub

    ''' <summary>Runs the procedure's statement; an unknown name fails as SQL Server's does.</summary>
    Public Function RunProcedure(ByVal name As String, ByVal parameters As Dictionary(Of String, Object)) As Result
        Dim statement As String = Nothing
        If Not Procedures.TryGetValue(SchemaPrefix.Replace(name, "").Trim("["c, "]"c), statement) Then
            Throw New InvalidOperationException("Could not find stored procedure '" & name & "'.")
        End If
        Return Execute(statement, parameters)
    End Function

    ''' <summary>Runs one statement; the dbo. schema prefix is left to SQL Server's own names.</summary>
    Public Function Execute(ByVal sql As String, ByVal parameters As Dictionary(Of String, Object)) As Result
        Dim answer As New Result
        SyncLock Connection
            Using command As New SqliteCommand(SchemaPrefix.Replace(sql, ""), Connection)
                For Each parameter As KeyValuePair(Of String, Object) In parameters
                    command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                Next
                Using reader As SqliteDataReader = command.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        answer.Names.Add(reader.GetName(i))
                        answer.Binary.Add(reader.GetFieldType(i) Is GetType(Byte()))
                    Next
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        For i As Integer = 0 To reader.FieldCount - 1
                            row(i) = Value(reader, i)
                        Next
                        answer.Rows.Add(row)
                    End While
                    answer.Affected = If(reader.FieldCount = 0, reader.RecordsAffected, answer.Rows.Count)
                End Using
            End Using
        End SyncLock
        Return answer
    End Function

    ' A value as SQL Server would send it: bytes, text, or Nothing for NULL. Text stored under a
    ' declared date type is read as it was stored.
    Private Shared Function Value(ByVal reader As SqliteDataReader, ByVal i As Integer) As Object
        If reader.IsDBNull(i) Then Return Nothing
        Dim kind As Type = reader.GetFieldType(i)
        If kind Is GetType(Byte()) Then Return reader.GetValue(i)
        If kind Is GetType(String) OrElse kind Is GetType(DateTime) Then Return reader.GetString(i)
        Return Convert.ToString(reader.GetValue(i), CultureInfo.InvariantCulture)
    End Function

End Class
