' Stands in for DevExpress reporting: a report read from a .repx file keeps only its name and its
' parameters; the preview window lists them instead of rendering a layout.
Option Strict Off

Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports System.Xml

Namespace DevExpress.XtraReports.UI

    Public Class Parameter
        Public Property Name As String
        Public Property Value As Object
        Public Property Visible As Boolean = True
    End Class

    ' Parameters by name; a name the report doesn't list is added on first access.
    Public Class ParameterCollection
        Implements IEnumerable(Of Parameter)

        Private ReadOnly _items As New List(Of Parameter)

        Default Public ReadOnly Property Item(name As String) As Parameter
            Get
                For Each p As Parameter In _items
                    If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                Dim added As New Parameter With {.Name = name}
                _items.Add(added)
                Return added
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Parameter
            Get
                Return _items(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Sub Add(p As Parameter)
            _items.Add(p)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Parameter) Implements IEnumerable(Of Parameter).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class XtraReport
        Inherits Component

        Public Property Name As String = "XtraReport"
        Public ReadOnly Property Parameters As New ParameterCollection()

        Public Sub New()
        End Sub

        ' Reads the .repx as XML: the report's name from the root's Name attribute, and each element
        ' that carries a Name inside a Parameters element (or is itself a Parameter) as a parameter.
        ' A file that isn't XML gives a report named after the file, with no parameters.
        Public Shared Function FromFile(path As String, loadState As Boolean) As XtraReport
            If Not File.Exists(path) Then Throw New FileNotFoundException("Report file not found.", path)
            Dim report As New XtraReport() With {.Name = System.IO.Path.GetFileNameWithoutExtension(path)}
            Dim doc As New XmlDocument()
            Try
                doc.Load(path)
            Catch ex As XmlException
                Return report
            End Try
            Dim root As XmlElement = doc.DocumentElement
            Dim rootName As String = root.GetAttribute("Name")
            If rootName = "" Then rootName = root.GetAttribute("DisplayName")
            If rootName <> "" Then report.Name = rootName
            For Each el As XmlElement In root.GetElementsByTagName("*")
                Dim pName As String = el.GetAttribute("Name")
                If pName = "" Then Continue For
                Dim parent As XmlNode = el.ParentNode
                Dim isParam As Boolean = el.LocalName.IndexOf("Parameter", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                    (parent IsNot Nothing AndAlso parent.LocalName.Equals("Parameters", StringComparison.OrdinalIgnoreCase))
                If Not isParam Then Continue For
                If report.Parameters.Any(Function(p) String.Equals(p.Name, pName, StringComparison.OrdinalIgnoreCase)) Then Continue For
                Dim param As Parameter = report.Parameters(pName)
                If el.HasAttribute("Value") Then param.Value = el.GetAttribute("Value")
                If el.GetAttribute("Visible").Equals("false", StringComparison.OrdinalIgnoreCase) Then param.Visible = False
            Next
            Return report
        End Function

        ' Nothing to lay out: the preview lists the name and the parameters.
        Public Sub CreateDocument()
        End Sub
    End Class

    Public Module XtraReportPreviewExtensions

        ' Opens a window (not modal, like a preview) with the report's name and its parameters.
        <Extension>
        Public Sub ShowPreview(report As XtraReport)
            Dim frm As New Form() With {
                .Text = "Preview - " & report.Name,
                .Width = 640,
                .Height = 400,
                .StartPosition = FormStartPosition.CenterScreen,
                .ShowInTaskbar = False}
            Dim title As New Label() With {
                .Text = report.Name,
                .Dock = DockStyle.Top,
                .Height = 32,
                .Font = New Drawing.Font(frm.Font.FontFamily, 12, Drawing.FontStyle.Bold),
                .TextAlign = Drawing.ContentAlignment.MiddleLeft}
            Dim list As New ListView() With {
                .Dock = DockStyle.Fill,
                .View = View.Details,
                .FullRowSelect = True,
                .GridLines = True}
            list.Columns.Add("Parameter", 150)
            list.Columns.Add("Value", 330)
            list.Columns.Add("Shown", 120)
            For Each p As Parameter In report.Parameters
                Dim item As New ListViewItem(p.Name)
                item.SubItems.Add(If(p.Value Is Nothing, "", Convert.ToString(p.Value)))
                item.SubItems.Add(If(p.Visible, "visible", "hidden"))
                list.Items.Add(item)
            Next
            Dim close As New Button() With {.Text = "Close", .Dock = DockStyle.Bottom, .Height = 30}
            AddHandler close.Click, Sub() frm.Close()
            frm.Controls.Add(list)
            frm.Controls.Add(title)
            frm.Controls.Add(close)
            frm.CancelButton = close
            Dim owner As Form = Form.ActiveForm
            If owner IsNot Nothing Then frm.Show(owner) Else frm.Show()
        End Sub

    End Module
End Namespace
