' Stands in for DevExpress WinForms controls: DevExpress.XtraTabbedMdi and DevExpress.XtraTab,
' written from what the BusinessLog Viewer calls, on top of System.Windows.Forms (the tabs are a TabControl strip).
Option Strict Off
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Enum ClosePageButtonShowMode
        [Default]
        InActiveTabPageHeader
        InAllTabPageHeaders
        InTabControlHeader
        InAllTabPagesAndTabControlHeader
        InActiveTabPageAndTabControlHeader
        InActiveTabPageHeaderAndOnMouseHover
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property HeaderActive As New AppearanceObject()
    End Class

End Namespace

Namespace DevExpress.XtraTabbedMdi

    ''' <summary>The tab of one MDI child.</summary>
    Public Class XtraMdiTabPage
        Friend ReadOnly Tab As TabPage

        Friend Sub New(child As Form)
            MdiChild = child
            Tab = New TabPage(child.Text) With {.Tag = Me}
        End Sub

        Public ReadOnly Property MdiChild As Form
        ''' <summary>
        ''' Only stored: the TabPage gets no image, so no icon appears on the tab, unlike
        ''' DevExpress, which draws the page image in its header.
        ''' </summary>
        Public Property Image As Image

        Public Property Text As String
            Get
                Return Tab.Text
            End Get
            Set(value As String)
                Tab.Text = value
            End Set
        End Property
    End Class

    Public Class XtraMdiTabPageCollection
        Inherits ReadOnlyCollection(Of XtraMdiTabPage)

        Friend Sub New(list As IList(Of XtraMdiTabPage))
            MyBase.New(list)
        End Sub
    End Class

    ''' <summary>
    ''' One page per MDI child of MdiParent, shown as a tab strip at the top of the MDI area; choosing a tab
    ''' activates its child (shown maximized), closing a child removes its page.
    ''' </summary>
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_pages As New List(Of XtraMdiTabPage)()
        Private ReadOnly m_tabs As New TabControl() With {.Dock = DockStyle.Top, .Height = 24}
        Private m_parent As Form
        Private m_client As MdiClient
        Private m_selecting As Boolean

        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            Pages = New XtraMdiTabPageCollection(m_pages)
            AddHandler m_tabs.SelectedIndexChanged, AddressOf OnTabSelected
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Pages As XtraMdiTabPageCollection
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearancePage As New XtraTab.PageAppearance()
        ''' <summary>
        ''' Only stored: no close button is ever drawn on the tabs, whatever the mode, unlike
        ''' DevExpress, which shows close buttons as this mode says.
        ''' </summary>
        Public Property ClosePageButtonShowMode As XtraTab.ClosePageButtonShowMode
        ''' <summary>
        ''' Ignored here: double-clicking a tab never makes its page float out of the strip, unlike
        ''' DevExpress, where this setting decides whether it can.
        ''' </summary>
        Public Property FloatOnDoubleClick As DefaultBoolean = DefaultBoolean.Default

        Public Property MdiParent As Form
            Get
                Return m_parent
            End Get
            Set(value As Form)
                If m_parent IsNot Nothing Then RemoveHandler m_parent.ControlAdded, AddressOf OnParentControlAdded
                m_parent = value
                If m_parent Is Nothing Then Return
                AddHandler m_parent.ControlAdded, AddressOf OnParentControlAdded
                Dim client As MdiClient = m_parent.Controls.OfType(Of MdiClient)().FirstOrDefault()
                If client IsNot Nothing Then Attach(client)
            End Set
        End Property

        Public Property SelectedPage As XtraMdiTabPage
            Get
                Dim t As TabPage = m_tabs.SelectedTab
                Return If(t Is Nothing, Nothing, DirectCast(t.Tag, XtraMdiTabPage))
            End Get
            Set(value As XtraMdiTabPage)
                If value Is Nothing OrElse Not m_pages.Contains(value) Then Return
                If m_tabs.SelectedTab IsNot value.Tab Then
                    m_tabs.SelectedTab = value.Tab
                Else
                    value.MdiChild.Activate()
                End If
            End Set
        End Property

        Private Sub OnParentControlAdded(sender As Object, e As ControlEventArgs)
            If TypeOf e.Control Is MdiClient Then Attach(DirectCast(e.Control, MdiClient))
        End Sub

        Private Sub Attach(client As MdiClient)
            If m_client Is client Then Return
            m_client = client
            AddHandler client.ControlAdded, Sub(s, e) AddPage(TryCast(e.Control, Form))
            AddHandler client.ControlRemoved, Sub(s, e) RemovePage(TryCast(e.Control, Form))
            AddHandler m_parent.MdiChildActivate, AddressOf OnChildActivated
            ' The tab strip lies above the MDI area and below the other docked controls.
            m_parent.Controls.Add(m_tabs)
            m_parent.Controls.SetChildIndex(m_tabs, 0)
            m_parent.Controls.SetChildIndex(client, 0)
            m_tabs.Visible = False
        End Sub

        Private Sub AddPage(child As Form)
            If child Is Nothing OrElse m_pages.Any(Function(p) p.MdiChild Is child) Then Return
            Dim page As New XtraMdiTabPage(child)
            m_pages.Add(page)
            AddHandler child.TextChanged, Sub(s, e) page.Text = child.Text
            m_selecting = True
            m_tabs.TabPages.Add(page.Tab)
            m_selecting = False
            m_tabs.Visible = True
            child.WindowState = FormWindowState.Maximized
        End Sub

        Private Sub RemovePage(child As Form)
            Dim page As XtraMdiTabPage = m_pages.FirstOrDefault(Function(p) p.MdiChild Is child)
            If page Is Nothing Then Return
            m_pages.Remove(page)
            m_tabs.TabPages.Remove(page.Tab)
            page.Tab.Dispose()
            m_tabs.Visible = m_pages.Count > 0
            If m_pages.Count = 0 Then RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub OnChildActivated(sender As Object, e As EventArgs)
            Dim child As Form = m_parent.ActiveMdiChild
            If child Is Nothing Then Return
            AddPage(child)
            Dim page As XtraMdiTabPage = m_pages.FirstOrDefault(Function(p) p.MdiChild Is child)
            If page IsNot Nothing AndAlso m_tabs.SelectedTab IsNot page.Tab Then
                m_selecting = True
                m_tabs.SelectedTab = page.Tab
                m_selecting = False
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Private Sub OnTabSelected(sender As Object, e As EventArgs)
            If m_selecting Then Return
            Dim page As XtraMdiTabPage = SelectedPage
            If page IsNot Nothing AndAlso m_parent IsNot Nothing AndAlso m_parent.ActiveMdiChild IsNot page.MdiChild Then page.MdiChild.Activate()
            RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
