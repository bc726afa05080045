' Stands in for DevExpress exporting: writes the grid's shown rows to xlsx, pdf, html and text.
' headers are the captions of the visible columns in order; rows hold each shown row's cell texts as displayed.
' xlsx through DocumentFormat.OpenXml, pdf through PDFsharp (its core build: a TrueType file from the machine).
Option Strict Off

Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Text
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports X = DocumentFormat.OpenXml.Spreadsheet
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace DevExpress.Export
    ''' <summary>
    ''' Writes already formatted header and row texts to a file in one of four formats, and each
    ''' export method builds the whole output from the lists it is given. The xlsx path makes a
    ''' one-sheet workbook with the header row followed by one row per entry. The pdf path lays the
    ''' rows on landscape A4 pages and repeats the header on each page, with column widths set once
    ''' from the header and up to 500 sampled rows. The html and text paths write a table or
    ''' tab-separated lines in UTF-8 without a byte order mark. PDF export first installs a font
    ''' resolver, which needs one of the listed TrueType files on the machine.
    ''' </summary>
    Friend Module GridExport

        Sub ExportXlsx(path As String, headers As IList(Of String), rows As IList(Of String()))
            Using doc As SpreadsheetDocument = SpreadsheetDocument.Create(path, SpreadsheetDocumentType.Workbook)
                Dim wbPart As WorkbookPart = doc.AddWorkbookPart()
                wbPart.Workbook = New X.Workbook()
                Dim wsPart As WorksheetPart = wbPart.AddNewPart(Of WorksheetPart)()
                Dim data As New X.SheetData()
                data.Append(XlsxRow(1UI, headers))
                Dim n As UInteger = 1UI
                For Each r As String() In rows
                    n += 1UI
                    data.Append(XlsxRow(n, r))
                Next
                wsPart.Worksheet = New X.Worksheet(data)
                Dim sheets As X.Sheets = wbPart.Workbook.AppendChild(New X.Sheets())
                sheets.Append(New X.Sheet() With {.Id = wbPart.GetIdOfPart(wsPart), .SheetId = 1UI, .Name = "Sheet1"})
                wbPart.Workbook.Save()
            End Using
        End Sub

        Private Function XlsxRow(index As UInteger, cells As IList(Of String)) As X.Row
            Dim row As New X.Row() With {.RowIndex = index}
            For Each text As String In cells
                ' Every cell is written as inline text, so numbers and dates reach the sheet as
                ' text, whereas DevExpress's data-aware xlsx export keeps value types and formats.
                Dim cell As New X.Cell() With {.DataType = X.CellValues.InlineString}
                cell.Append(New X.InlineString(New X.Text(XmlSafe(text)) With {.Space = SpaceProcessingModeValues.Preserve}))
                row.Append(cell)
            Next
            Return row
        End Function

        ' Characters that XML can't hold are dropped; a cell holds at most 32767 characters.
        Private Function XmlSafe(text As String) As String
            If text Is Nothing Then Return ""
            Dim sb As New StringBuilder(text.Length)
            For Each c As Char In text
                If c = ChrW(9) OrElse c = ChrW(10) OrElse c = ChrW(13) OrElse AscW(c) >= 32 AndAlso AscW(c) <> &HFFFE AndAlso AscW(c) <> &HFFFF Then
                    sb.Append(c)
                End If
            Next
            If sb.Length > 32767 Then sb.Length = 32767
            Return sb.ToString()
        End Function

        Sub ExportPdf(path As String, headers As IList(Of String), rows As IList(Of String()))
            SetFontResolver()
            Const Margin As Double = 28
            Const LineHeight As Double = 10
            Const Pad As Double = 2
            Dim font As New XFont(FileFontResolver.Family, 7, XFontStyleEx.Regular, New XPdfFontOptions(PdfFontEncoding.Unicode))
            Dim bold As New XFont(FileFontResolver.Family, 7, XFontStyleEx.Bold, New XPdfFontOptions(PdfFontEncoding.Unicode))
            Dim doc As New PdfDocument()
            Dim page As PdfPage = Nothing
            Dim gfx As XGraphics = Nothing
            Dim widths As Double() = Nothing
            Dim y As Double = 0
            Dim rowIndex As Integer = -1 ' -1 is the header, repeated on each page
            Do
                If page Is Nothing OrElse y + LineHeight > page.Height.Point - Margin Then
                    If gfx IsNot Nothing Then gfx.Dispose()
                    page = doc.AddPage()
                    page.Size = PageSize.A4
                    page.Orientation = PageOrientation.Landscape
                    gfx = XGraphics.FromPdfPage(page)
                    If widths Is Nothing Then widths = ColumnWidths(headers, rows, page.Width.Point - 2 * Margin)
                    y = Margin
                    DrawLine(gfx, bold, headers, widths, Margin, y, LineHeight, Pad)
                    y += LineHeight
                    gfx.DrawLine(XPens.Black, Margin, y, page.Width.Point - Margin, y)
                    y += 1
                    If rowIndex = -1 Then rowIndex = 0
                    Continue Do
                End If
                If rowIndex >= rows.Count Then Exit Do
                DrawLine(gfx, font, rows(rowIndex), widths, Margin, y, LineHeight, Pad)
                y += LineHeight
                rowIndex += 1
            Loop
            If gfx IsNot Nothing Then gfx.Dispose()
            doc.Save(path)
        End Sub

        ' Each cell's text on one line, clipped to its column.
        Private Sub DrawLine(gfx As XGraphics, font As XFont, cells As IList(Of String), widths As Double(), x0 As Double, y As Double, h As Double, pad As Double)
            Dim x As Double = x0
            For c As Integer = 0 To widths.Length - 1
                Dim text As String = If(c < cells.Count AndAlso cells(c) IsNot Nothing, OneLine(cells(c)), "")
                If text <> "" Then
                    Dim state As XGraphicsState = gfx.Save()
                    gfx.IntersectClip(New XRect(x, y, widths(c) - pad, h))
                    gfx.DrawString(text, font, XBrushes.Black, New XRect(x, y, widths(c) - pad, h), XStringFormats.CenterLeft)
                    gfx.Restore(state)
                End If
                x += widths(c)
            Next
        End Sub

        ' Widths in proportion to each column's longest text (capped), filling the printable width.
        Private Function ColumnWidths(headers As IList(Of String), rows As IList(Of String()), total As Double) As Double()
            Dim n As Integer = headers.Count
            Dim weights(n - 1) As Double
            For c As Integer = 0 To n - 1
                weights(c) = System.Math.Max(4, Len(headers(c)))
            Next
            Dim sample As Integer = System.Math.Min(rows.Count, 500)
            For r As Integer = 0 To sample - 1
                For c As Integer = 0 To System.Math.Min(n, rows(r).Length) - 1
                    weights(c) = System.Math.Max(weights(c), System.Math.Min(60, Len(rows(r)(c))))
                Next
            Next
            Dim sum As Double = 0
            For Each w As Double In weights
                sum += w
            Next
            Dim widths(n - 1) As Double
            For c As Integer = 0 To n - 1
                widths(c) = total * weights(c) / sum
            Next
            Return widths
        End Function

        Private Function OneLine(text As String) As String
            Return text.Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
        End Function

        Private Sub SetFontResolver()
            If TypeOf GlobalFontSettings.FontResolver Is FileFontResolver Then Return
            If FileFontResolver.FindFile(False) Is Nothing Then
                Throw New InvalidOperationException("PDF export needs a TrueType font and none was found: install the Debian package fonts-dejavu-core (" &
                                                    FileFontResolver.Candidates(0) & ").")
            End If
            GlobalFontSettings.FontResolver = New FileFontResolver()
        End Sub

        ' Gives PDFsharp the font files of the machine: DejaVu Sans on Linux, Arial on Windows.
        Private Class FileFontResolver
            Implements IFontResolver

            Public Const Family As String = "ExportSans"

            Public Shared ReadOnly Candidates As String() = {
                "/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf|/usr/share/fonts/truetype/dejavu/DejaVuSans-Bold.ttf",
                "/usr/share/fonts/truetype/liberation/LiberationSans-Regular.ttf|/usr/share/fonts/truetype/liberation/LiberationSans-Bold.ttf",
                Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "Fonts", "arial.ttf") & "|" &
                    Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "Fonts", "arialbd.ttf")}

            ' The regular file, or the bold one when it is there (else the regular one again).
            Public Shared Function FindFile(bold As Boolean) As String
                For Each pair As String In Candidates
                    Dim files As String() = pair.Split("|"c)
                    If File.Exists(files(0)) Then
                        If bold AndAlso File.Exists(files(1)) Then Return files(1)
                        Return files(0)
                    End If
                Next
                Return Nothing
            End Function

            Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Return New FontResolverInfo(If(isBold, "ExportSans-Bold", "ExportSans-Regular"))
            End Function

            Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
                Return File.ReadAllBytes(FindFile(faceName = "ExportSans-Bold"))
            End Function
        End Class

        Sub ExportHtml(path As String, headers As IList(Of String), rows As IList(Of String()))
            Dim sb As New StringBuilder()
            sb.AppendLine("<!DOCTYPE html>")
            sb.AppendLine("<html><head><meta charset=""utf-8""><title>" & WebUtility.HtmlEncode(System.IO.Path.GetFileNameWithoutExtension(path)) & "</title></head><body>")
            sb.AppendLine("<table border=""1"" cellspacing=""0"" cellpadding=""3"">")
            sb.Append("<tr>")
            For Each h As String In headers
                sb.Append("<th>").Append(WebUtility.HtmlEncode(If(h, ""))).Append("</th>")
            Next
            sb.AppendLine("</tr>")
            For Each r As String() In rows
                sb.Append("<tr>")
                For Each cell As String In r
                    sb.Append("<td>").Append(WebUtility.HtmlEncode(If(cell, ""))).Append("</td>")
                Next
                sb.AppendLine("</tr>")
            Next
            sb.AppendLine("</table>")
            sb.AppendLine("</body></html>")
            File.WriteAllText(path, sb.ToString(), New UTF8Encoding(False))
        End Sub

        Sub ExportText(path As String, headers As IList(Of String), rows As IList(Of String()))
            Using w As New StreamWriter(path, False, New UTF8Encoding(False))
                w.WriteLine(String.Join(vbTab, TextCells(headers)))
                For Each r As String() In rows
                    w.WriteLine(String.Join(vbTab, TextCells(r)))
                Next
            End Using
        End Sub

        ' Tabs and line breaks inside a cell become spaces, so each row stays one line.
        Private Function TextCells(cells As IList(Of String)) As String()
            Dim result(cells.Count - 1) As String
            For i As Integer = 0 To cells.Count - 1
                result(i) = If(cells(i) Is Nothing, "", OneLine(cells(i)))
            Next
            Return result
        End Function

    End Module
End Namespace
