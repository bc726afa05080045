Imports System.IO
Imports System.Reflection

Partial Public Class Traduzioni

    ''' <summary>
    ''' Loads the translation lines that Traduci scans, shipped inside this assembly as Traduzioni.xml.
    ''' </summary>
    Shared Sub New()
        Using stream As Stream = Assembly.GetExecutingAssembly().GetManifestResourceStream("Traduzioni.xml")
            Using reader As New StreamReader(stream)
                input = reader.ReadToEnd()
            End Using
        End Using
    End Sub

End Class
