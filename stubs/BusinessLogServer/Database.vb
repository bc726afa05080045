' Stands in for the BusinessLog server (not part of this project): its databases.
' One SQLite file per database name in the data folder, the name lower-cased ("dbConfig" and
' "dbconfig" are both dbconfig.db). A new file gets the tables of schema\<name>.sql, beside the
' program. The only T-SQL rewritten is "SELECT TOP n ...", which becomes "SELECT ... LIMIT n".
Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Class Database

    Private Shared ReadOnly lockCrea As New Object()
    Private Shared ReadOnly reTop As New Regex("^\s*select\s+top\s+(\d+)\s+", RegexOptions.IgnoreCase)

    ''' <summary>
    ''' The folder of the .sql files: "schema" beside the program.
    ''' </summary>
    Public Shared ReadOnly Property CartellaSchema As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema")
        End Get
    End Property

    ''' <summary>
    ''' Creates, in the data folder, every database that has a schema and no file yet.
    ''' </summary>
    Public Shared Sub CreaDatabase(cartellaDati As String)
        For Each f As String In Directory.GetFiles(CartellaSchema, "*.sql")
            NomeFile(cartellaDati, Path.GetFileNameWithoutExtension(f))
        Next
    End Sub

    ''' <summary>
    ''' Runs one statement with its parameters (bound by name) and returns the rows it reads.
    ''' </summary>
    Public Shared Function Esegui(cartellaDati As String, database As String, sql As String,
                                  parametri As List(Of KeyValuePair(Of String, String))) As DataTable
        Dim file As String = NomeFile(cartellaDati, database)
        Dim dt As New DataTable("Risultato")

        Using cn As New SqliteConnection("Data Source=" & file & ";Version=3")
            cn.Open()
            Using cmd As New SqliteCommand(TraduciTop(sql), cn)
                For Each p As KeyValuePair(Of String, String) In parametri
                    Dim nome As String = p.Key
                    If Not (nome.StartsWith("@") OrElse nome.StartsWith(":") OrElse nome.StartsWith("$")) Then
                        nome = "@" & nome
                    End If
                    cmd.Parameters.AddWithValue(nome, p.Value)
                Next

                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    For i As Integer = 0 To rd.FieldCount - 1
                        Dim nomeColonna As String = rd.GetName(i)
                        If dt.Columns.Contains(nomeColonna) Then
                            nomeColonna = nomeColonna & "_" & i
                        End If
                        Dim col As DataColumn = dt.Columns.Add(nomeColonna, rd.GetFieldType(i))
                        If col.DataType Is GetType(DateTime) Then
                            ' Written without time zone, read back as it is.
                            col.DateTimeMode = DataSetDateTime.Unspecified
                        End If
                    Next

                    Dim valori(rd.FieldCount - 1) As Object
                    Do While rd.Read()
                        rd.GetValues(valori)
                        dt.Rows.Add(valori)
                    Loop
                End Using
            End Using
        End Using

        Return dt
    End Function

    ''' <summary>
    ''' "SELECT TOP n rest" becomes "SELECT rest LIMIT n"; anything else is left as it is.
    ''' </summary>
    Public Shared Function TraduciTop(sql As String) As String
        Dim m As Match = reTop.Match(sql)
        If Not m.Success Then Return sql
        Dim resto As String = sql.Substring(m.Length).TrimEnd().TrimEnd(";"c)
        Return "SELECT " & resto & " LIMIT " & m.Groups(1).Value
    End Function

    ''' <summary>
    ''' The file of a database; a new one is created with its schema.
    ''' </summary>
    Private Shared Function NomeFile(cartellaDati As String, database As String) As String
        Dim nome As String = database.Trim().ToLowerInvariant()
        If nome = "" OrElse nome.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse nome.Contains("..") Then
            Throw New ArgumentException("Nome database non valido: " & database)
        End If

        Dim file As String = Path.Combine(cartellaDati, nome & ".db")
        SyncLock lockCrea
            If Not IO.File.Exists(file) Then
                Dim schema As String = Path.Combine(CartellaSchema, nome & ".sql")
                If Not IO.File.Exists(schema) Then
                    Throw New ArgumentException("Database sconosciuto: " & database)
                End If
                Try
                    Using cn As New SqliteConnection("Data Source=" & file & ";Version=3")
                        cn.Open()
                        Using cmd As New SqliteCommand(IO.File.ReadAllText(schema), cn)
                            cmd.ExecuteNonQuery()
                        End Using
                    End Using
                Catch
                    IO.File.Delete(file)
                    Throw
                End Try
                Console.WriteLine("Creato " & file)
            End If
        End SyncLock
        Return file
    End Function

End Class
