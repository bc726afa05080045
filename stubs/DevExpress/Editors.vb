' Stands in for DevExpress WinForms controls: DevExpress.XtraEditors (+ .Controls, .Repository, .DXErrorProvider),
' written from what the BusinessLog Viewer calls, on top of System.Windows.Forms.
Option Strict Off
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum WaitAnimationOptions
        [Default]
        Panel
        Indicator
    End Enum

    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    Public Enum FormatConditionComparisonType
        Greater
        GreaterOrEqual
    End Enum

    Public Enum FormatConditionValueType
        Automatic
        Number
        Percent
    End Enum

    ' ---- Conditional formatting: the grid draws value and expression rules; icon sets are kept, not drawn ----

    Public MustInherit Class FormatConditionRuleBase
    End Class

    Public MustInherit Class FormatConditionRuleAppearanceBase
        Inherits FormatConditionRuleBase
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property PredefinedName As String = ""
    End Class

    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleAppearanceBase
        Public Property Condition As FormatCondition
        Public Property Expression As String = ""
        Public Property Value1 As Object
    End Class

    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleAppearanceBase
        Public Property Expression As String = ""
    End Class

    Public Class FormatConditionIconSetIcon
        Public Property PredefinedName As String = ""
        Public Property Value As Decimal
        Public Property ValueComparison As FormatConditionComparisonType
    End Class

    Public Class FormatConditionIconSet
        Public Property Name As String = ""
        Public Property CategoryName As String = ""
        Public Property ValueType As FormatConditionValueType
        Public ReadOnly Property Icons As New List(Of FormatConditionIconSetIcon)()
    End Class

    Public Class FormatConditionRuleIconSet
        Inherits FormatConditionRuleBase
        Public Property IconSet As FormatConditionIconSet
    End Class

    ' ---- Forms and dialogs ----

    Public Class FormIconOptions
        Private ReadOnly m_form As Form

        Friend Sub New(form As Form)
            m_form = form
        End Sub

        ''' <summary>
        ''' Image and SvgImage are only stored here, and the form's icon never changes with them,
        ''' unlike DevExpress, where setting IconOptions.Image sets the form's icon.
        ''' </summary>
        Public Property Image As Image
        Public Property SvgImage As SvgImage

        Public Property ShowIcon As Boolean
            Get
                Return m_form.ShowIcon
            End Get
            Set(value As Boolean)
                m_form.ShowIcon = value
            End Set
        End Property
    End Class

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            IconOptions = New FormIconOptions(Me)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property IconOptions As FormIconOptions
        ''' <summary>
        ''' Nothing in this stub reads this look-and-feel object, so skins and styles set on it
        ''' leave the plain WinForms drawing as it is, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
    End Class

    ''' <summary>Shared part of the two file dialogs: the WinForms dialog shown with these settings.</summary>
    Public MustInherit Class XtraFileDialogBase
        Inherits Component

        Public Property FileName As String = ""
        Public Property Filter As String = ""
        Public Property InitialDirectory As String = ""

        Protected MustOverride Function CreateDialog() As FileDialog

        Public Function ShowDialog(Optional owner As IWin32Window = Nothing) As DialogResult
            Using d As FileDialog = CreateDialog()
                d.FileName = If(FileName, "")
                d.Filter = If(Filter, "")
                d.InitialDirectory = If(InitialDirectory, "")
                Dim r As DialogResult = d.ShowDialog(owner)
                If r = DialogResult.OK Then FileName = d.FileName
                Return r
            End Using
        End Function
    End Class

    Public Class XtraSaveFileDialog
        Inherits XtraFileDialogBase

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Protected Overrides Function CreateDialog() As FileDialog
            Return New SaveFileDialog()
        End Function
    End Class

    Public Class XtraOpenFileDialog
        Inherits XtraFileDialogBase

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Protected Overrides Function CreateDialog() As FileDialog
            Return New OpenFileDialog()
        End Function
    End Class

    ' ---- Editors ----

    ''' <summary>Implemented by the controls whose Properties object changes what they show.</summary>
    Friend Interface IPropertiesOwner
        Sub ApplyProperties()
    End Interface

    ''' <summary>A text box (with an optional label above it, from AdvancedModeOptions.Label).</summary>
    Public Class TextEdit
        Inherits UserControl
        Implements IPropertiesOwner

        Protected ReadOnly m_props As RepositoryItemTextEdit
        Friend ReadOnly Box As New TextBox()
        Private ReadOnly m_label As New Label() With {.AutoSize = False, .Visible = False, .ForeColor = SystemColors.GrayText}
        Private m_tip As ToolTip
        Private m_toolTip As String = ""

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            m_props = CreateProperties()
            m_props.Owner = Me
            Controls.Add(m_label)
            Controls.Add(Box)
            AddHandler Box.TextChanged, Sub(s, e)
                                            OnTextChanged(e)
                                            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                                        End Sub
            AddHandler Box.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler Box.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler Box.KeyUp, Sub(s, e) OnKeyUp(e)
            Size = New Size(100, 20)
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit()
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return m_props
            End Get
        End Property

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Box.Text = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The getter always gives the box's text, so a number or date set here comes back as a
        ''' string, unlike DevExpress, where EditValue keeps the value that was set until the user
        ''' edits it. Null and DBNull give an empty box, and NullText is not shown as DevExpress
        ''' shows it.
        ''' </summary>
        Public Overridable Property EditValue As Object
            Get
                Return Box.Text
            End Get
            Set(value As Object)
                Box.Text = If(value Is Nothing OrElse value Is DBNull.Value, "", value.ToString())
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return m_toolTip
            End Get
            Set(value As String)
                m_toolTip = If(value, "")
                If m_tip Is Nothing Then m_tip = New ToolTip()
                m_tip.SetToolTip(Box, m_toolTip)
                For Each c As Control In Controls
                    m_tip.SetToolTip(c, m_toolTip)
                Next
            End Set
        End Property

        Friend Overridable Sub ApplyProperties() Implements IPropertiesOwner.ApplyProperties
            Box.UseSystemPasswordChar = m_props.UseSystemPasswordChar
            Box.ReadOnly = m_props.ReadOnly
            If m_props.Appearance.Options.UseBackColor Then Box.BackColor = m_props.Appearance.BackColor
            If m_props.Appearance.Options.UseForeColor Then Box.ForeColor = m_props.Appearance.ForeColor
            If m_props.Appearance.Options.UseFont AndAlso m_props.Appearance.Font IsNot Nothing Then Box.Font = m_props.Appearance.Font
            ' The label shows whenever AdvancedModeOptions.Label has text and the control is tall
            ' enough, whatever UseAdvancedMode holds. In DevExpress this label belongs to advanced
            ' mode only.
            m_label.Text = m_props.AdvancedModeOptions.Label
            PerformLayout()
        End Sub

        ''' <summary>Width taken by buttons at the right of the box.</summary>
        Protected Overridable ReadOnly Property ButtonsWidth As Integer
            Get
                Return 0
            End Get
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim top As Integer = 0
            Dim showLabel As Boolean = Not String.IsNullOrEmpty(m_label.Text) AndAlso Height >= Box.Height + m_label.PreferredHeight
            m_label.Visible = showLabel
            If showLabel Then
                m_label.SetBounds(0, 0, Width, m_label.PreferredHeight)
                top = m_label.Height
            End If
            Box.SetBounds(0, top + Math.Max(0, (Height - top - Box.Height) \ 2), Math.Max(0, Width - ButtonsWidth), Box.Height)
            LayoutButtons(New Rectangle(Box.Right, top, Width - Box.Right, Height - top))
        End Sub

        ''' <summary>Places the buttons in area (right of the box, full height below the label).</summary>
        Protected Overridable Sub LayoutButtons(area As Rectangle)
        End Sub
    End Class

    ''' <summary>A text box with the buttons of Properties.Buttons at its right.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly m_buttons As New List(Of Button)()

        Public Event ButtonClick As ButtonPressedEventHandler

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit()
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(m_props, RepositoryItemButtonEdit)
            End Get
        End Property

        Friend Overrides Sub ApplyProperties()
            For Each b As Button In m_buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            m_buttons.Clear()
            ' Each visible entry becomes a plain WinForms button that shows DisplayText. Button
            ' images and the predefined glyphs of each kind are never drawn, unlike DevExpress.
            For Each eb As EditorButton In Properties.Buttons
                If Not eb.Visible Then Continue For
                Dim b As New Button() With {.Text = eb.DisplayText, .Enabled = eb.Enabled, .Tag = eb, .BackColor = SystemColors.Control}
                Dim pressed As EditorButton = eb
                AddHandler b.Click, Sub(s, e) RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(pressed))
                m_buttons.Add(b)
                Controls.Add(b)
            Next
            MyBase.ApplyProperties()
        End Sub

        Protected Overrides ReadOnly Property ButtonsWidth As Integer
            Get
                ' Nothing while the base constructor lays out, before this class's fields exist.
                If m_buttons Is Nothing Then Return 0
                Return m_buttons.Sum(Function(b) ButtonWidth(b))
            End Get
        End Property

        Private Function ButtonWidth(b As Button) As Integer
            Dim eb As EditorButton = DirectCast(b.Tag, EditorButton)
            Return If(eb.Width > 0, eb.Width, Math.Max(24, TextRenderer.MeasureText(b.Text, b.Font).Width + 10))
        End Function

        Protected Overrides Sub LayoutButtons(area As Rectangle)
            If m_buttons Is Nothing Then Return
            Dim x As Integer = area.Left
            For Each b As Button In m_buttons
                b.SetBounds(x, area.Top, ButtonWidth(b), area.Height)
                x += b.Width
            Next
        End Sub
    End Class

    ''' <summary>
    ''' TimeEdit here is only the text box with its Properties object swapped. It has no time mask,
    ''' spin buttons or parsing, and it never raises ParseEditValue, unlike DevExpress.
    ''' </summary>
    Public Class TimeEdit
        Inherits TextEdit

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTimeEdit()
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(m_props, RepositoryItemTimeEdit)
            End Get
        End Property
    End Class

    Public Class LabelControl
        Inherits Label

        Private m_mode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            AutoSize = True
        End Sub

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return m_mode
            End Get
            Set(value As LabelAutoSizeMode)
                m_mode = value
                ' Horizontal and Vertical act alike here, since WinForms AutoSize grows both width
                ' and height. In DevExpress, Vertical keeps the width and wraps the text onto more
                ' lines.
                AutoSize = (value <> LabelAutoSizeMode.None)
            End Set
        End Property
    End Class

    Public Class SimpleButtonImageOptions
        Public Property Image As Image
        Public Property SvgImage As SvgImage
        Public Property SvgImageSize As Size
    End Class

    Public Class SimpleButton
        Inherits Button

        ''' <summary>
        ''' The images set here are never drawn on the button, unlike DevExpress.
        ''' </summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions()
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Implements IPropertiesOwner

        Private ReadOnly m_props As New RepositoryItemCheckEdit()

        Public Sub New()
            m_props.Owner = Me
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return m_props
            End Get
        End Property

        Friend Sub ApplyProperties() Implements IPropertiesOwner.ApplyProperties
            Text = m_props.Caption
            If m_props.Appearance.Options.UseFont AndAlso m_props.Appearance.Font IsNot Nothing Then Font = m_props.Appearance.Font
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PictureEdit
        Inherits PictureBox
        Implements IPropertiesOwner

        Private ReadOnly m_props As New RepositoryItemPictureEdit()
        Private m_value As Object

        Public Sub New()
            m_props.Owner = Me
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return m_props
            End Get
        End Property

        Public Property ToolTipIconType As ToolTipIconType

        ''' <summary>An Image, or the bytes of one.</summary>
        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(value As Object)
                m_value = value
                If TypeOf value Is Image Then
                    Image = DirectCast(value, Image)
                ElseIf TypeOf value Is Byte() Then
                    Try
                        Image = Image.FromStream(New MemoryStream(DirectCast(value, Byte())))
                    Catch ex As ArgumentException
                        Image = Nothing
                    End Try
                Else
                    Image = Nothing
                End If
            End Set
        End Property

        Friend Sub ApplyProperties() Implements IPropertiesOwner.ApplyProperties
            Select Case m_props.SizeMode
                ' Squeeze maps to Zoom here, so small pictures are enlarged too. DevExpress
                ' Squeeze shows a picture that fits at its own size and only shrinks larger ones.
                ' StretchHorizontal and StretchVertical fall to Normal here.
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : SizeMode = PictureBoxSizeMode.Zoom
                Case PictureSizeMode.Stretch : SizeMode = PictureBoxSizeMode.StretchImage
                Case Else : SizeMode = PictureBoxSizeMode.Normal
            End Select
            If m_props.Appearance.Options.UseBackColor Then BackColor = m_props.Appearance.BackColor
        End Sub
    End Class

    ''' <summary>A horizontal line through the middle of its bounds.</summary>
    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property AutoSizeMode As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y As Integer = Height \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, y, Width, y)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        [Default]
        Combo
        Ellipsis
        Close
        Delete
        OK
        Plus
        Minus
        Redo
        Undo
        Search
        Clear
        DropDown
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum CheckBoxStyle
        [Default]
        Custom
        SvgCheckBox1
        SvgCheckBox2
        SvgCheckBox3
        SvgCheckBox4
        SvgCheckBox5
        SvgToggle1
        SvgToggleSwitch1
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
        Style1
        Style2
        Style3
        Style4
        Style5
        Style6
        Style7
        Style8
        Style9
        Style10
        Style11
        Style12
        Style13
        Style14
        Style15
        Style16
        U2612
        UserDefined
        UserDefined2
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        Squeeze
        StretchHorizontal
        StretchVertical
    End Enum

    Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property SvgImage As SvgImage
        Public Property SvgImageSize As Size
    End Class

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut,
                       appearance As SerializableAppearanceObject, appearanceHovered As SerializableAppearanceObject,
                       appearancePressed As SerializableAppearanceObject, appearanceDisabled As SerializableAppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            Me.Kind = kind
            Me.Caption = If(caption, "")
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.ToolTip = If(toolTip, "")
            Me.Tag = tag
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property ImageOptions As New EditorButtonImageOptions()
        Public Property ToolTip As String = ""
        Public Property Tag As Object

        ''' <summary>The caption, or a sign for the button's kind (images are not drawn).</summary>
        Friend ReadOnly Property DisplayText As String
            Get
                If Not String.IsNullOrEmpty(Caption) Then Return Caption
                Select Case Kind
                    Case ButtonPredefines.Combo, ButtonPredefines.DropDown : Return "v"
                    Case ButtonPredefines.Close, ButtonPredefines.Delete : Return "x"
                    Case Else : Return "..."
                End Select
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits Utils.NotifyingCollection(Of EditorButton)
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ConvertEditValueEventArgs
        Inherits EventArgs

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ConvertEditValueEventHandler(sender As Object, e As ConvertEditValueEventArgs)

    Public Class ImageComboBoxItem
        Public Sub New()
        End Sub

        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = If(description, "")
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub

        Public Property Description As String = ""
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor, alone (a grid column's or a bar item's editor) or inside an edit control.</summary>
    Public MustInherit Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Friend Owner As Object
        Private m_readOnly As Boolean
        Private m_init As Integer

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property NullText As String = ""
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()

        Public Property [ReadOnly] As Boolean
            Get
                Return m_readOnly
            End Get
            Set(value As Boolean)
                m_readOnly = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Tells the owning control to show the current settings.</summary>
        Protected Sub OnChanged()
            ' Only the setters that call OnChanged, and EndInit, push settings to the control.
            ' Changes to Appearance, AdvancedModeOptions.Label or other plain properties show only
            ' at the next such call, unlike DevExpress, which repaints when they change.
            If m_init = 0 Then TryCast(Owner, IPropertiesOwner)?.ApplyProperties()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_init = Math.Max(0, m_init - 1)
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each i As RepositoryItem In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class TextEditAdvancedModeOptions
        Public Property Label As String = ""
        Public ReadOnly Property ShiftedLabelAppearance As New AppearanceObject()
    End Class

    Public Class MaskSettings
        Private ReadOnly m_values As New Dictionary(Of String, Object)()

        ''' <summary>
        ''' The values are only stored, and no mask limits what the editor accepts or shows, unlike
        ''' DevExpress masks.
        ''' </summary>
        Public Sub [Set](name As String, value As Object)
            m_values(name) = value
        End Sub

        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            m_values.TryGetValue(name, v)
            Return v
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private m_useSystemPasswordChar As Boolean

        Public ReadOnly Property AdvancedModeOptions As New TextEditAdvancedModeOptions()
        Public Property UseAdvancedMode As DefaultBoolean = DefaultBoolean.Default
        Public Property ValidateOnEnterKey As Boolean
        ''' <summary>
        ''' The prompt is kept but never shown in the empty box, unlike DevExpress.
        ''' </summary>
        Public Property NullValuePrompt As String = ""
        Public ReadOnly Property MaskSettings As New MaskSettings()

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return m_useSystemPasswordChar
            End Get
            Set(value As Boolean)
                m_useSystemPasswordChar = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public Sub New()
            Buttons.Changed = AddressOf OnChanged
        End Sub

        Public ReadOnly Property Buttons As New EditorButtonCollection()
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit

        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default

        ''' <summary>Raised when a value of this editor is turned into the text shown; Handled means e.Value is that text.</summary>
        Public Event ParseEditValue As ConvertEditValueEventHandler

        Friend Sub RaiseParseEditValue(e As ConvertEditValueEventArgs)
            RaiseEvent ParseEditValue(Me, e)
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Property WordWrap As Boolean = True
        Public Property ScrollBars As ScrollBars
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemButtonEdit

        Public Property ScrollBars As ScrollBars
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Items As New ImageComboBoxItemCollection()
        Public Property SmallImages As Object
        Public Property LargeImages As Object

        ''' <summary>The item whose Value matches value (compared as text), or Nothing.</summary>
        Friend Function FindItem(value As Object) As ImageComboBoxItem
            Dim key As String = Convert.ToString(value)
            Return Items.FirstOrDefault(Function(i) Convert.ToString(i.Value) = key)
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits Collection(Of ImageComboBoxItem)

        Public Sub AddRange(items As ImageComboBoxItem())
            For Each i As ImageComboBoxItem In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemButtonEdit

        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
    End Class

    Public Class CheckBoxOptions
        Public Property Style As CheckBoxStyle
        Public Property SvgColorChecked As Color
        Public Property SvgColorUnchecked As Color
        Public Property SvgImageSize As Size
    End Class

    Public Class CheckEditImageOptions
        Public Property ImageChecked As Image
        Public Property ImageUnchecked As Image
        Public Property SvgImageChecked As SvgImage
        Public Property SvgImageUnchecked As SvgImage
        Public Property SvgImageSize As Size
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private m_caption As String = ""

        Public ReadOnly Property CheckBoxOptions As New CheckBoxOptions()
        Public ReadOnly Property ImageOptions As New CheckEditImageOptions()
        Public Property CheckStyle As CheckStyles

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = If(value, "")
                OnChanged()
            End Set
        End Property

        ''' <summary>True for True, non-zero numbers and the texts "true"/"1"/"y"/"s".</summary>
        Friend Shared Function ToChecked(value As Object) As Boolean
            If value Is Nothing OrElse value Is DBNull.Value Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            If TypeOf value Is String Then
                Dim s As String = CStr(value).Trim().ToLowerInvariant()
                Dim n As Double
                If Double.TryParse(s, n) Then Return n <> 0
                Return s = "true" OrElse s = "y" OrElse s = "s" OrElse s = "yes" OrElse s = "si"
            End If
            Try
                Return Convert.ToDouble(value) <> 0
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private m_sizeMode As PictureSizeMode

        Public Property ShowMenu As Boolean = True

        Public Property SizeMode As PictureSizeMode
            Get
                Return m_sizeMode
            End Get
            Set(value As PictureSizeMode)
                m_sizeMode = value
                OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>A progress bar from 0 to 100.</summary>
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemRichTextEdit
        Inherits RepositoryItem

        Public Property AllowHtmlDraw As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowCaretInReadOnly As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    Public Enum ConditionOperator
        None
        IsBlank
        IsNotBlank
    End Enum

    Public Enum ErrorType
        None
        [Default]
        Information
        Warning
        Critical
    End Enum

    Public MustInherit Class ValidationRuleBase
        Public Property ErrorText As String = ""
        Public Property ErrorType As ErrorType = ErrorType.Default

        Public MustOverride Function Validate(control As Control, value As Object) As Boolean
    End Class

    Public Class ConditionValidationRule
        Inherits ValidationRuleBase

        Public Property ConditionOperator As ConditionOperator

        Public Overrides Function Validate(control As Control, value As Object) As Boolean
            Dim text As String = If(value Is Nothing OrElse value Is DBNull.Value, "", value.ToString())
            Select Case ConditionOperator
                Case ConditionOperator.IsNotBlank : Return Not String.IsNullOrWhiteSpace(text)
                Case ConditionOperator.IsBlank : Return String.IsNullOrWhiteSpace(text)
                Case Else : Return True
            End Select
        End Function
    End Class

    ''' <summary>Checks each control's rule on Validate() and shows the failing rules' ErrorText beside their controls.</summary>
    Public Class DXValidationProvider
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_rules As New Dictionary(Of Control, ValidationRuleBase)()
        Private ReadOnly m_errors As New ErrorProvider() With {.BlinkStyle = ErrorBlinkStyle.NeverBlink}

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetValidationRule(control As Control, rule As ValidationRuleBase)
            If rule Is Nothing Then m_rules.Remove(control) Else m_rules(control) = rule
        End Sub

        Public Function Validate() As Boolean
            Dim ok As Boolean = True
            For Each kv As KeyValuePair(Of Control, ValidationRuleBase) In m_rules
                Dim value As Object = kv.Key.Text
                Dim edit As TextEdit = TryCast(kv.Key, TextEdit)
                If edit IsNot Nothing Then value = edit.EditValue
                If kv.Value.Validate(kv.Key, value) Then
                    m_errors.SetError(kv.Key, "")
                Else
                    ' ErrorType is never read, so every failing rule gets the same ErrorProvider
                    ' icon. DevExpress shows a different icon for Information, Warning and
                    ' Critical.
                    m_errors.SetError(kv.Key, kv.Value.ErrorText)
                    ok = False
                End If
            Next
            Return ok
        End Function

        ''' <summary>The error shown beside control by the last Validate() ("" when none).</summary>
        Public Function GetError(control As Control) As String
            Return m_errors.GetError(control)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then m_errors.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
