' Stands in for DevExpress WinForms controls: DevExpress.XtraBars.Ribbon (ribbon, pages, groups, status bar, ribbon form),
' written from what the BusinessLog Viewer calls, on top of System.Windows.Forms (the ribbon is one ToolStrip).
Option Strict Off
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraBars.Ribbon

    Public Class RibbonForm
        Inherits XtraEditors.XtraForm

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Friend Page As RibbonPage

        Public Sub New()
            ItemLinks.Changed = Sub() Page?.Ribbon?.Rebuild()
        End Sub

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property ItemLinks As New Utils.NotifyingCollection(Of BarItem)()
    End Class

    Public Class RibbonPage
        Inherits Component

        Friend Ribbon As RibbonControl

        Public Sub New()
            Groups.Changed = Sub()
                                 For Each g As RibbonPageGroup In Groups
                                     g.Page = Me
                                 Next
                                 Ribbon?.Rebuild()
                             End Sub
        End Sub

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Groups As New Utils.NotifyingCollection(Of RibbonPageGroup)()
    End Class

    ''' <summary>
    ''' Docked at the top; shows its pages' groups in one ToolStrip: each group's caption (in grey), then its
    ''' items, groups apart by separators.
    ''' </summary>
    Public Class RibbonControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly m_strip As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .ShowItemToolTips = True}
        Private m_init As Integer

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(m_strip)
            AddHandler m_strip.SizeChanged, Sub(s, e) Height = m_strip.Height
            Pages.Changed = Sub()
                                For Each p As RibbonPage In Pages
                                    p.Ribbon = Me
                                Next
                                Rebuild()
                            End Sub
        End Sub

        Public ReadOnly Property Items As New BarItemCollection()
        ''' <summary>
        ''' Created but never added to the strip, so no minimize button shows, unlike DevExpress,
        ''' whose ribbon shows this item so the user can collapse the ribbon.
        ''' </summary>
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem()
        Public ReadOnly Property Pages As New Utils.NotifyingCollection(Of RibbonPage)()
        Public Property StatusBar As RibbonStatusBar
        Public Property MaxItemId As Integer

        Friend Sub Rebuild()
            If m_init > 0 Then Return
            m_strip.SuspendLayout()
            BarItem.ReleaseViews(m_strip.Items)
            m_strip.Items.Clear()
            ' Every page's groups are laid out in one strip, one page after another; DevExpress
            ' instead shows page tabs and only the selected page's groups.
            For Each p As RibbonPage In Pages
                For Each g As RibbonPageGroup In p.Groups
                    If m_strip.Items.Count > 0 Then m_strip.Items.Add(New ToolStripSeparator())
                    If Not String.IsNullOrEmpty(g.Text) Then m_strip.Items.Add(New ToolStripLabel(g.Text) With {.ForeColor = SystemColors.ControlDarkDark, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)})
                    For Each i As BarItem In g.ItemLinks
                        m_strip.Items.Add(i.CreateView(False))
                    Next
                Next
            Next
            m_strip.ResumeLayout()
            Height = m_strip.Height
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_init = Math.Max(0, m_init - 1)
            Rebuild()
        End Sub
    End Class

    ''' <summary>Docked at the bottom; a ToolStrip of the items it links.</summary>
    Public Class RibbonStatusBar
        Inherits Panel

        Private ReadOnly m_strip As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .ShowItemToolTips = True}

        Public Sub New()
            Dock = DockStyle.Bottom
            Controls.Add(m_strip)
            AddHandler m_strip.SizeChanged, Sub(s, e) Height = m_strip.Height
            ItemLinks.Changed = Sub()
                                    BarItem.FillItems(m_strip.Items, ItemLinks.Select(Function(i) New LinkPersistInfo(i)), False)
                                    Height = m_strip.Height
                                End Sub
        End Sub

        Public ReadOnly Property ItemLinks As New Utils.NotifyingCollection(Of BarItem)()
        Public Property Ribbon As RibbonControl
    End Class

End Namespace
