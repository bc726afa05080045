' Stands in for the BusinessLog server (not part of this project): the named pipe side.
' One request per connection: the client writes "DB=<database>;QUERY=<sql>", then zero or more
' "<ParameterName>|<Value>" lines, then "END_PARAMS"; the server answers the result table as XML
' with its schema, UTF-8, gzip-compressed, base64, and closes the connection.
' A failing statement is answered with its error text (gzip + base64, not XML), so the client's
' XML read fails and it ends with no table.
Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.IO.Compression
Imports System.IO.Pipes
Imports System.Text
Imports System.Threading

Public Class Server

    Public Const NomePipe As String = "BusinessLogPipe"

    Private Shared m_Cartella As String = String.Empty
    Private Shared m_Fermato As Boolean = False
    Private Shared m_Thread As Thread = Nothing

    ''' <summary>
    ''' Creates the data folder and the databases that have a schema, then listens on the pipe
    ''' on a background thread and returns.
    ''' </summary>
    Public Shared Sub Avvia(cartellaDati As String)
        ' Under Mono a second server would silently take the pipe's name from the first one.
        If ServerAttivo() Then
            Throw New InvalidOperationException("Un altro server risponde già sulla pipe " & NomePipe)
        End If

        Directory.CreateDirectory(cartellaDati)
        m_Cartella = cartellaDati
        Database.CreaDatabase(cartellaDati)

        m_Fermato = False
        m_Thread = New Thread(AddressOf Ascolta)
        m_Thread.IsBackground = True
        m_Thread.Start()
    End Sub

    ''' <summary>
    ''' Stops listening: the waiting pipe instance is woken by a connection of our own.
    ''' </summary>
    Public Shared Sub Ferma()
        If m_Thread Is Nothing Then Return
        m_Fermato = True
        Try
            Using c As New NamedPipeClientStream(".", NomePipe, PipeDirection.InOut)
                c.Connect(2000)
            End Using
        Catch ex As Exception
        End Try
        m_Thread.Join(5000)
        m_Thread = Nothing
    End Sub

    ''' <summary>
    ''' Runs a statement on one database of a data folder and returns its result table
    ''' (empty for statements that return no rows).
    ''' </summary>
    Public Shared Function EseguiSql(cartellaDati As String, database As String, sql As String) As DataTable
        Return BusinessLogServer.Database.Esegui(cartellaDati, database, sql, New List(Of KeyValuePair(Of String, String)))
    End Function

    Private Shared Function ServerAttivo() As Boolean
        Try
            Using c As New NamedPipeClientStream(".", NomePipe, PipeDirection.InOut)
                c.Connect(500)
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Sub Ascolta()
        Dim pipe As NamedPipeServerStream = Nothing
        Do While Not m_Fermato
            Try
                If pipe Is Nothing Then
                    pipe = NuovaIstanza()
                End If
                pipe.WaitForConnection()
                If m_Fermato Then Exit Do

                ' The next instance is made before this one is handed over: under Mono the pipe
                ' is a Unix socket shared by the instances, closed when the last one is closed,
                ' which would drop the clients already queued on it.
                Dim connessa As NamedPipeServerStream = pipe
                pipe = NuovaIstanza()

                ' Each connection is served on its own thread.
                Dim t As New Thread(AddressOf Servi)
                t.IsBackground = True
                t.Start(connessa)
            Catch ex As Exception
                Console.WriteLine("Errore pipe: " & ex.Message)
                If pipe IsNot Nothing Then pipe.Dispose()
                pipe = Nothing
                Thread.Sleep(1000)
            End Try
        Loop
        If pipe IsNot Nothing Then pipe.Dispose()
    End Sub

    Private Shared Function NuovaIstanza() As NamedPipeServerStream
        Return New NamedPipeServerStream(NomePipe, PipeDirection.InOut,
                                         NamedPipeServerStream.MaxAllowedServerInstances,
                                         PipeTransmissionMode.Byte, PipeOptions.None)
    End Function

    Private Shared Sub Servi(o As Object)
        Dim pipe As NamedPipeServerStream = CType(o, NamedPipeServerStream)
        Try
            Using pipe
                Dim reader As New StreamReader(pipe, New UTF8Encoding(False))

                ' A client that only tests the connection closes without writing.
                Dim richiesta As String = reader.ReadLine()
                If richiesta Is Nothing Then Return

                Dim parametri As New List(Of KeyValuePair(Of String, String))
                Dim riga As String = reader.ReadLine()
                Do While riga IsNot Nothing AndAlso riga <> "END_PARAMS"
                    Dim p As Integer = riga.IndexOf("|"c)
                    If p >= 0 Then
                        parametri.Add(New KeyValuePair(Of String, String)(riga.Substring(0, p), riga.Substring(p + 1)))
                    End If
                    riga = reader.ReadLine()
                Loop

                Dim risposta As String
                Try
                    Dim db As String = String.Empty
                    Dim sql As String = String.Empty
                    LeggiRichiesta(richiesta, db, sql)
                    Console.WriteLine(db & ": " & sql)
                    Dim dt As DataTable = Database.Esegui(m_Cartella, db, sql, parametri)
                    Dim sw As New StringWriter()
                    dt.WriteXml(sw, XmlWriteMode.WriteSchema)
                    risposta = sw.ToString()
                Catch ex As Exception
                    Console.WriteLine("Errore: " & richiesta & " -> " & ex.Message.Replace(vbLf, " "))
                    risposta = "ERRORE: " & ex.Message
                End Try

                Dim dati As Byte() = Encoding.ASCII.GetBytes(Comprimi(risposta))
                pipe.Write(dati, 0, dati.Length)
                pipe.Flush()
            End Using
        Catch ex As Exception
            Console.WriteLine("Errore connessione: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Splits "DB=database;QUERY=sql" at the first ";QUERY=".
    ''' </summary>
    Private Shared Sub LeggiRichiesta(richiesta As String, ByRef db As String, ByRef sql As String)
        Dim p As Integer = richiesta.IndexOf(";QUERY=")
        If Not richiesta.StartsWith("DB=") OrElse p < 0 Then
            Throw New InvalidDataException("Richiesta non valida")
        End If
        db = richiesta.Substring(3, p - 3)
        sql = richiesta.Substring(p + 7)
    End Sub

    ''' <summary>
    ''' UTF-8, gzip, base64.
    ''' </summary>
    Private Shared Function Comprimi(testo As String) As String
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(testo)
        Using ms As New MemoryStream()
            Using gz As New GZipStream(ms, CompressionMode.Compress)
                gz.Write(bytes, 0, bytes.Length)
            End Using
            Return Convert.ToBase64String(ms.ToArray())
        End Using
    End Function

End Class
