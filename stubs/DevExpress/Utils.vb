' Stands in for DevExpress WinForms controls: DevExpress.Utils (+ .Svg), DevExpress.LookAndFeel and DevExpress.Data,
' written from what the BusinessLog Viewer calls, on top of System.Windows.Forms.
Option Strict Off
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms

Namespace DevExpress.Utils

    ''' <summary>A collection that calls Changed after each change.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits Collection(Of T)

        Friend Changed As Action

        Public Sub AddRange(items As T())
            For Each i As T In items
                Me.Items.Add(i)
            Next
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed?.Invoke()
        End Sub
    End Class

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum ToolTipAnchor
        [Default]
        [Object]
        Cursor
    End Enum

    Public Enum ToolTipIconType
        None
        Application
        Asterisk
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
    End Enum

    ''' <summary>Display format of a column or editor: FormatType plus a .NET format string.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value)
            Dim v As Object = value
            If TypeOf v Is String Then
                Dim d As Date, n As Double
                If FormatType = FormatType.DateTime AndAlso Date.TryParse(CStr(v), d) Then
                    v = d
                ElseIf FormatType = FormatType.Numeric AndAlso Double.TryParse(CStr(v), n) Then
                    v = n
                End If
            End If
            Try
                If FormatString.Contains("{0") Then Return String.Format(FormatString, v)
                Return String.Format("{0:" & FormatString & "}", v)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Look-only settings: kept, not drawn, but for a grid format rule's ForeColor, BackColor and Font.</summary>
    Public Class AppearanceObject
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As New TextOptions()
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of BaseToolTipItem)()

        ''' <summary>The items' texts, one a line (used as a plain tool tip).</summary>
        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text).Where(Function(t) Not String.IsNullOrEmpty(t)))
        End Function
    End Class

    Public Class SvgImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_images As New List(Of KeyValuePair(Of String, Svg.SvgImage))()

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub Add(name As String, image As Svg.SvgImage)
            m_images.Add(New KeyValuePair(Of String, Svg.SvgImage)(name, image))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return m_images.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Svg.SvgImage
            Get
                Return m_images(index).Value
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>An SVG image kept as its text; nothing renders it.</summary>
    <TypeConverter(GetType(SvgImageConverter))>
    <Serializable>
    Public Class SvgImage
        Public Sub New()
            Me.New("")
        End Sub

        Public Sub New(svgText As String)
            Me.SvgText = If(svgText, "")
        End Sub

        Public ReadOnly Property SvgText As String

        Public Overrides Function ToString() As String
            Return SvgText
        End Function
    End Class

    ''' <summary>Lets resources (.resx string entries with a type attribute) hold SvgImages.</summary>
    Public Class SvgImageConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function CanConvertTo(context As ITypeDescriptorContext, destinationType As Type) As Boolean
            Return destinationType Is GetType(String) OrElse MyBase.CanConvertTo(context, destinationType)
        End Function

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is String Then Return New SvgImage(CStr(value))
            Return MyBase.ConvertFrom(context, culture, value)
        End Function

        Public Overrides Function ConvertTo(context As ITypeDescriptorContext, culture As CultureInfo, value As Object, destinationType As Type) As Object
            If destinationType Is GetType(String) Then
                Return If(TryCast(value, SvgImage)?.SvgText, "")
            End If
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
    End Class

    ''' <summary>Application skin: kept, not applied.</summary>
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
    End Class

    Public NotInheritable Class DXSkinColors
        Private Sub New()
        End Sub

        Public NotInheritable Class FillColors
            Private Sub New()
            End Sub

            Public Shared ReadOnly Property Warning As Color
                Get
                    ' This stub returns one fixed colour, whereas in DevExpress this colour comes
                    ' from the active skin and changes with it.
                    Return Color.FromArgb(255, 192, 0)
                End Get
            End Property
        End Class
    End Class

End Namespace

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum

End Namespace
