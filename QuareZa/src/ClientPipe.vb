Imports System.IO
Imports System.IO.Pipes
Imports System.Text
Imports VistaDB.Provider
Imports Blog.Localizer.Traduzioni
Imports System.Data
Imports System.IO.Compression
Imports System.Xml

Public Class ClientPipe

    ''' <summary>
    ''' Holds the result of the latest SendRequest. Each call first resets it to Nothing, and it
    ''' stays Nothing if connecting, decompressing or parsing fails, so callers check it after the
    ''' call returns.
    ''' </summary>
    Public dt As DataTable = Nothing

    Public Sub SendRequest(database As String, query As String, ParamArray parameters As VistaDBParameter())
        dt = Nothing
        Try
            ' Connect has no timeout, so this call blocks until a server on the m_Server host
            ' accepts on "BusinessLogPipe".
            Using pipeClient As New NamedPipeClientStream(m_Server, "BusinessLogPipe", PipeDirection.InOut)
                pipeClient.Connect()
                Using writer As New StreamWriter(pipeClient)
                    Using reader As New StreamReader(pipeClient)
                        writer.AutoFlush = True
                        ' One header line goes first, then one "name|value" line per parameter,
                        ' then END_PARAMS to close the list. For example, parameter @id with value
                        ' 5 is sent as "@id|5".
                        writer.WriteLine($"DB={database};QUERY={query}")
                        For Each param As VistaDBParameter In parameters
                            writer.WriteLine($"{param.ParameterName}|{param.Value}")
                        Next
                        writer.WriteLine("END_PARAMS")
                        writer.Flush()
                        ' ReadToEnd returns only when the server closes its end, so the whole
                        ' reply arrives as one Base64 string.
                        Dim CompressedXMLresult As String = reader.ReadToEnd()
                        ' If decompression fails, this yields an empty string, ReadXml then fails,
                        ' and dt ends up Nothing.
                        Dim XMLresult = DecompressData(CompressedXMLresult)
                        dt = DeserializeXmlToDataTable(XMLresult)
                        If dt Is Nothing Then
                            Traduci("viewer.xml.error", m_LinguaAttiva)
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any failure in connecting, writing or reading is logged here and swallowed, so the
            ' caller sees only dt left as Nothing.
            ScriviLogEx(Traduci("viewer.connect.error", m_LinguaAttiva) & ex.Message)
        End Try
    End Sub

    Private Function DecompressData(compressedData As String) As String
        Try
            ' This undoes the server's encoding in three steps: Base64 text to bytes, GZip
            ' inflate, then UTF-8 decode.
            Dim compressedBytes As Byte() = Convert.FromBase64String(compressedData)
            Dim uncompressedBytes As Byte()
            Using compressedStream As New MemoryStream(compressedBytes)
                Using uncompressedStream As New MemoryStream()
                    ' The GZip stream is disposed before ToArray, so every inflated byte has been
                    ' copied into uncompressedStream.
                    Using decompressionStream As New GZipStream(compressedStream, CompressionMode.Decompress)
                        decompressionStream.CopyTo(uncompressedStream)
                    End Using
                    uncompressedBytes = uncompressedStream.ToArray()
                End Using
            End Using

            Return Encoding.UTF8.GetString(uncompressedBytes)
        Catch ex As Exception
            ScriviLogEx(Traduci("viewer.decompress.error", m_LinguaAttiva) & ex.Message)
            Return String.Empty
        End Try
    End Function

    Private Function DeserializeXmlToDataTable(xmlData As String) As DataTable
        Dim dataTable As New DataTable()
        Try
            Using reader As New StringReader(xmlData)
                ' DataTable.ReadXml does not infer a schema, so the reply XML must carry its own
                ' schema. Otherwise this throws and the function returns Nothing.
                dataTable.ReadXml(reader)
            End Using
        Catch ex As Exception
            ScriviLogEx(Traduci("viewer.xml.error", m_LinguaAttiva) & ex.Message)
            dataTable = Nothing
        End Try
        Return dataTable
    End Function

End Class
