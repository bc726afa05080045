' Scans the shared markup text line by line for the first tag whose line contains the key, and
' returns that tag's it or en attribute value.
Imports System.IO
Imports System.Text.RegularExpressions

Partial Public Class Traduzioni

    ''' <summary>
    ''' Markup text searched by Traduci; it is shared by every call.
    ''' </summary>
    Private Shared input As String

    Public Shared Function Traduci(ByVal valore As String, ByVal lingua As String) As String

        Dim output As String = String.Empty

        Dim lng As String = lingua.ToLower()

        ' Group 1 captures the it value and group 2 the en value; it must come before en, with
        ' whitespace between them.
        Dim pattern As String = "<[^>]+\s+it=""([^""]*)""\s+en=""([^""]*)"""

        Using sr As New StringReader(input)
            While sr.Peek <> -1
                Dim line As String = sr.ReadLine()
                Dim match As Match = Regex.Match(line, pattern)
                ' The key test is a case-insensitive substring check on the whole line, so "home"
                ' also matches a line containing "homepage".
                If (match.Success AndAlso line.ToLower.Contains(valore.ToLower())) Then
                    Select Case lng
                        Case "it"
                            output = match.Groups(1).Captures(0).Value
                            Exit While
                        Case "en"
                            output = match.Groups(2).Captures(0).Value
                            Exit While
                        ' Any other language stops the scan and leaves output empty.
                        Case Else
                            Exit While
                    End Select
                End If
            End While
        End Using

        ' Stays empty when no line matched.
        Return output

    End Function

End Class
