' Stands in for DevExpress WinForms controls: DevExpress.XtraBars (bar manager, bars, bar items),
' written from what the BusinessLog Viewer calls, on top of System.Windows.Forms (each bar is a ToolStrip).
Option Strict Off
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    <Flags>
    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        Glyph = 2
        PaintStyle = 4
        Width = 8
        KeyTip = 16
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property SvgImage As SvgImage
        Public Property SvgImageSize As Size
    End Class

    ''' <summary>
    ''' A command shown by every bar, sub-menu, ribbon group or status bar that links it. Each link is a
    ''' ToolStripItem (a view) that follows Caption, Hint, Enabled and Visibility, and whose click raises ItemClick.
    ''' </summary>
    Public MustInherit Class BarItem
        Inherits Component

        Private m_caption As String = ""
        Private m_hint As String = ""
        Private m_enabled As Boolean = True
        Private m_visibility As BarItemVisibility = BarItemVisibility.Always
        Private m_alignment As BarItemLinkAlignment
        Private m_superTip As SuperToolTip
        Friend ReadOnly Views As New List(Of ToolStripItem)()

        Public Event ItemClick As ItemClickEventHandler

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property PaintStyle As BarItemPaintStyle
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = If(value, "")
                UpdateViews()
            End Set
        End Property

        Public Property Hint As String
            Get
                Return m_hint
            End Get
            Set(value As String)
                m_hint = If(value, "")
                UpdateViews()
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return m_superTip
            End Get
            Set(value As SuperToolTip)
                m_superTip = value
                UpdateViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(value As Boolean)
                m_enabled = value
                UpdateViews()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return m_visibility
            End Get
            Set(value As BarItemVisibility)
                m_visibility = value
                UpdateViews()
            End Set
        End Property

        Public Property Alignment As BarItemLinkAlignment
            Get
                Return m_alignment
            End Get
            Set(value As BarItemLinkAlignment)
                m_alignment = value
                UpdateViews()
            End Set
        End Property

        Friend ReadOnly Property IsShown As Boolean
            Get
                Return m_visibility <> BarItemVisibility.Never AndAlso m_visibility <> BarItemVisibility.OnlyInCustomizing
            End Get
        End Property

        ''' <summary>Clicks the item as the user would: ItemClick is raised only when it is enabled and visible.</summary>
        Public Sub PerformClick()
            If Not m_enabled OrElse Not IsShown Then Return
            OnItemClick()
        End Sub

        Protected Overridable Sub OnItemClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ''' <summary>A new view of this item for a bar (inMenu False) or a drop-down menu (inMenu True).</summary>
        Friend Function CreateView(inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripItem = CreateToolStripItem(inMenu)
            v.Tag = Me
            AddHandler v.Click, Sub(s, e) PerformClick()
            Views.Add(v)
            UpdateView(v)
            Return v
        End Function

        Protected Overridable Function CreateToolStripItem(inMenu As Boolean) As ToolStripItem
            If inMenu Then Return New ToolStripMenuItem()
            Return New ToolStripButton()
        End Function

        Protected Overridable Sub UpdateView(v As ToolStripItem)
            v.Text = m_caption
            ' A SuperTip is shown as the plain text of its ToString, and only when Hint is empty.
            ' DevExpress shows its own formatted super tooltip instead.
            v.ToolTipText = If(m_hint <> "", m_hint, If(m_superTip IsNot Nothing, m_superTip.ToString(), ""))
            v.Enabled = m_enabled
            v.Available = IsShown
            v.Alignment = If(m_alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            ' Only Image or LargeImage is drawn, and every view shows image and text together.
            ' SvgImage, SvgImageSize and both PaintStyle settings are ignored in this stub,
            ' whereas DevExpress draws SVG glyphs and picks caption, glyph or both from the paint
            ' style.
            Dim img As Image = If(ImageOptions.Image, ImageOptions.LargeImage)
            If img IsNot Nothing AndAlso Not TypeOf v Is ToolStripControlHost Then
                v.Image = img
                v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            End If
        End Sub

        Friend Sub UpdateViews()
            For Each v As ToolStripItem In Views
                UpdateView(v)
            Next
        End Sub

        ''' <summary>Forgets the views among items (and their drop-downs) that are being thrown away.</summary>
        Friend Shared Sub ReleaseViews(items As ToolStripItemCollection)
            For Each v As ToolStripItem In items
                Dim dd As ToolStripDropDownItem = TryCast(v, ToolStripDropDownItem)
                If dd IsNot Nothing Then ReleaseViews(dd.DropDownItems)
                TryCast(v.Tag, BarItem)?.Views.Remove(v)
            Next
        End Sub

        ''' <summary>Views of the links in order, with separators where a link begins a group.</summary>
        Friend Shared Sub FillItems(target As ToolStripItemCollection, links As IEnumerable(Of LinkPersistInfo), inMenu As Boolean)
            ReleaseViews(target)
            target.Clear()
            For Each l As LinkPersistInfo In links
                If l.Item Is Nothing OrElse Not l.Visible Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(l.Item.CreateView(inMenu))
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Protected Overrides Function CreateToolStripItem(inMenu As Boolean) As ToolStripItem
            If inMenu Then Return New ToolStripMenuItem()
            Return New ToolStripLabel()
        End Function
    End Class

    ''' <summary>A drop-down whose entries are the items its LinksPersistInfo lists.</summary>
    Public Class BarSubItem
        Inherits BarItem

        Public Sub New()
            LinksPersistInfo.Changed = Sub()
                                           For Each v As ToolStripDropDownItem In Views.OfType(Of ToolStripDropDownItem)()
                                               FillItems(v.DropDownItems, LinksPersistInfo, True)
                                           Next
                                       End Sub
        End Sub

        Public ReadOnly Property LinksPersistInfo As New LinksInfo()

        Protected Overrides Function CreateToolStripItem(inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripDropDownItem
            If inMenu Then v = New ToolStripMenuItem() Else v = New ToolStripDropDownButton()
            FillItems(v.DropDownItems, LinksPersistInfo, True)
            Return v
        End Function
    End Class

    Public Class BarToggleSwitchItem
        Inherits BarItem

        Private m_checked As Boolean

        Public Property Checked As Boolean
            Get
                Return m_checked
            End Get
            Set(value As Boolean)
                m_checked = value
                UpdateViews()
            End Set
        End Property

        Protected Overrides Sub OnItemClick()
            m_checked = Not m_checked
            UpdateViews()
            MyBase.OnItemClick()
        End Sub

        ''' <summary>
        ''' The switch appears as a checkable button on a bar, or a checked menu item, rather than
        ''' the toggle switch DevExpress draws. Each click flips Checked before ItemClick is raised.
        ''' </summary>
        Protected Overrides Function CreateToolStripItem(inMenu As Boolean) As ToolStripItem
            If inMenu Then Return New ToolStripMenuItem()
            Return New ToolStripButton()
        End Function

        Protected Overrides Sub UpdateView(v As ToolStripItem)
            MyBase.UpdateView(v)
            Dim b As ToolStripButton = TryCast(v, ToolStripButton)
            If b IsNot Nothing Then b.Checked = m_checked
            Dim m As ToolStripMenuItem = TryCast(v, ToolStripMenuItem)
            If m IsNot Nothing Then m.Checked = m_checked
        End Sub
    End Class

    ''' <summary>Its caption and its editor (Edit) side by side; a RepositoryItemProgressBar shows as a progress bar.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private m_value As Object

        Public Property Edit As RepositoryItem
        Public Property EditWidth As Integer = 100

        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(value As Object)
                m_value = value
                UpdateViews()
            End Set
        End Property

        ''' <summary>
        ''' Only two editors exist in this stub: a ProgressBar for RepositoryItemProgressBar, and a
        ''' TextBox for any other repository item, or for none. The text box copies only ReadOnly
        ''' from the repository item. DevExpress instead hosts the editor that the repository item
        ''' describes.
        ''' </summary>
        Protected Overrides Function CreateToolStripItem(inMenu As Boolean) As ToolStripItem
            Dim panel As New Panel() With {.BackColor = SystemColors.Control, .Margin = New Padding(2, 1, 2, 1)}
            panel.Controls.Add(New Label() With {.AutoSize = True, .BackColor = SystemColors.Control})
            Dim editor As Control
            If TypeOf Edit Is RepositoryItemProgressBar Then
                editor = New ProgressBar() With {.Minimum = 0, .Maximum = 100, .Height = 16}
            Else
                editor = New TextBox() With {.ReadOnly = Edit IsNot Nothing AndAlso Edit.ReadOnly}
            End If
            editor.Width = EditWidth
            panel.Controls.Add(editor)
            Return New ToolStripControlHost(panel)
        End Function

        Protected Overrides Sub UpdateView(v As ToolStripItem)
            MyBase.UpdateView(v)
            Dim host As ToolStripControlHost = TryCast(v, ToolStripControlHost)
            If host Is Nothing Then Return
            Dim label As Control = host.Control.Controls(0)
            Dim editor As Control = host.Control.Controls(1)
            label.Text = Caption
            ' Caption then editor, both centred in a row as tall as the taller.
            Dim h As Integer = Math.Max(label.PreferredSize.Height, editor.Height)
            label.Location = New Point(0, (h - label.PreferredSize.Height) \ 2)
            editor.Location = New Point(If(Caption = "", 0, label.PreferredSize.Width + 4), (h - editor.Height) \ 2)
            host.Control.Size = New Size(editor.Right, h)
            host.Size = host.Control.Size
            If TypeOf editor Is ProgressBar Then
                Dim pb As ProgressBar = DirectCast(editor, ProgressBar)
                Dim n As Integer = 0
                If m_value IsNot Nothing AndAlso m_value IsNot DBNull.Value Then Integer.TryParse(Convert.ToString(m_value), n)
                pb.Value = Math.Max(pb.Minimum, Math.Min(pb.Maximum, n))
            Else
                editor.Text = Convert.ToString(m_value)
            End If
        End Sub
    End Class

    ''' <summary>One link of a bar or sub-menu to an item.</summary>
    Public Class LinkPersistInfo
        Public Sub New()
        End Sub

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.UserDefine = userDefine
            Me.Item = item
            Me.PaintStyle = paintStyle
        End Sub

        ''' <summary>
        ''' KeyTip, mostRecentlyUsed and image are dropped here. UserDefine, Width and PaintStyle
        ''' are kept, but FillItems reads only Item, Visible and BeginGroup, so a link's own width
        ''' or paint style has no effect in this stub, unlike DevExpress.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, keyTip As String, visible As Boolean, beginGroup As Boolean,
                       mostRecentlyUsed As Boolean, width As Integer, image As Object, paintStyle As BarItemPaintStyle)
            Me.UserDefine = userDefine
            Me.Item = item
            Me.Visible = visible
            Me.BeginGroup = beginGroup
            Me.Width = width
            Me.PaintStyle = paintStyle
        End Sub

        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property Visible As Boolean = True
        Public Property UserDefine As BarLinkUserDefines
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Width As Integer
    End Class

    Public Class LinksInfo
        Inherits Utils.NotifyingCollection(Of LinkPersistInfo)
    End Class

    Public Class BarItemCollection
        Inherits Collection(Of BarItem)

        Public Sub AddRange(items As BarItem())
            For Each i As BarItem In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DisableClose As Boolean
        Public Property DisableCustomization As Boolean
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
    End Class

    ''' <summary>A tool bar: a ToolStrip showing the items its LinksPersistInfo lists, docked where DockStyle says.</summary>
    Public Class Bar
        Friend Manager As BarManager
        Friend Strip As ToolStrip

        Public Sub New()
            LinksPersistInfo.Changed = Sub() Manager?.RequestBuild()
        End Sub

        Public Property BarName As String = ""
        Public Property Text As String = ""
        ''' <summary>
        ''' CanDockStyle and OptionsBar are stored but never read. The strip's grip is hidden, so
        ''' bars cannot be dragged, floated or customized as DevExpress bars can.
        ''' </summary>
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
        Public ReadOnly Property OptionsBar As New BarOptions()

        Friend ReadOnly Property WinFormsDock As DockStyle
            Get
                ' BarDockStyle.None (a floating bar in DevExpress) and Standalone (a bar placed in
                ' a standalone dock control there) both end up docked at the top in this stub.
                Select Case DockStyle
                    Case BarDockStyle.Bottom : Return Windows.Forms.DockStyle.Bottom
                    Case BarDockStyle.Left : Return Windows.Forms.DockStyle.Left
                    Case BarDockStyle.Right : Return Windows.Forms.DockStyle.Right
                    Case Else : Return Windows.Forms.DockStyle.Top
                End Select
            End Get
        End Property

        Friend Sub BuildStrip()
            If Strip Is Nothing Then
                Strip = New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .ShowItemToolTips = True, .Text = Text}
            End If
            Dim d As DockStyle = WinFormsDock
            Strip.Dock = If(d = Windows.Forms.DockStyle.Bottom, Windows.Forms.DockStyle.Top, d)
            If d = Windows.Forms.DockStyle.Left OrElse d = Windows.Forms.DockStyle.Right Then Strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            Strip.SuspendLayout()
            BarItem.FillItems(Strip.Items, LinksPersistInfo, False)
            Strip.ResumeLayout()
        End Sub
    End Class

    Public Class BarCollection
        Inherits Collection(Of Bar)

        Private ReadOnly m_manager As BarManager

        Friend Sub New(manager As BarManager)
            m_manager = manager
        End Sub

        Public Sub AddRange(bars As Bar())
            For Each b As Bar In bars
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Bar)
            MyBase.InsertItem(index, item)
            item.Manager = m_manager
            m_manager.RequestBuild()
        End Sub
    End Class

    ''' <summary>A docked host of bars: as tall (or wide) as the bars it holds.</summary>
    Public Class BarDockControl
        Inherits Panel

        Public Property Manager As BarManager

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            AddHandler e.Control.SizeChanged, Sub(s, a) UpdateSize()
            UpdateSize()
        End Sub

        Friend Sub UpdateSize()
            Dim n As Integer = 0
            For Each c As Control In Controls
                n += If(Dock = DockStyle.Left OrElse Dock = DockStyle.Right, c.Width, c.Height)
            Next
            If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then Width = n Else Height = n
        End Sub
    End Class

    Public Class BarDockControlCollection
        Inherits Collection(Of BarDockControl)

        Public Sub AddRange(controls As BarDockControl())
            For Each c As BarDockControl In controls
                Add(c)
            Next
        End Sub
    End Class

    ''' <summary>Owns the bars and items of a form; places each bar's ToolStrip in the BarDockControl of its side.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private m_init As Integer

        Public Sub New()
            Bars = New BarCollection(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As BarCollection
        Public ReadOnly Property DockControls As New BarDockControlCollection()
        Public ReadOnly Property Items As New BarItemCollection()
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection()
        Public Property Form As Control
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' StatusBar and LargeIcons are only stored. A status bar is placed like any other bar, by
        ''' its own DockStyle, and icon size does not change.
        ''' </summary>
        Public Property StatusBar As Bar
        Public Property LargeIcons As Boolean

        Friend Sub RequestBuild()
            If m_init = 0 Then Build()
        End Sub

        ''' <summary>(Re)fills each bar's strip and puts it in its dock control, first rows nearest the edge.</summary>
        Private Sub Build()
            For Each b As Bar In Bars
                b.BuildStrip()
                Dim host As BarDockControl = DockControls.FirstOrDefault(Function(d) d.Dock = b.WinFormsDock)
                If host Is Nothing Then
                    If Form Is Nothing Then Continue For
                    host = New BarDockControl() With {.Dock = b.WinFormsDock, .Manager = Me}
                    DockControls.Add(host)
                    Form.Controls.Add(host)
                End If
                If b.Strip.Parent IsNot host Then host.Controls.Add(b.Strip)
            Next
            For Each host As BarDockControl In DockControls
                ' Docking lays out the highest child index first: the bar of row 0 gets the highest index.
                Dim ordered = Bars.Where(Function(b) b.Strip IsNot Nothing AndAlso b.Strip.Parent Is host).
                                   OrderByDescending(Function(b) b.DockRow).ThenByDescending(Function(b) b.DockCol).ToList()
                For i As Integer = 0 To ordered.Count - 1
                    host.Controls.SetChildIndex(ordered(i).Strip, i)
                Next
                host.UpdateSize()
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_init = Math.Max(0, m_init - 1)
            RequestBuild()
        End Sub
    End Class

End Namespace
