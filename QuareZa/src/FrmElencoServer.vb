' Lists computer names found through WMI in a read-only, filterable DevExpress grid and lets the
' user pick one, either by double-clicking a row or with the selection bar button. Load builds a
' one-column DataTable from GetNetworkComputersWMI and binds it to GC. Both selection paths read
' the focused row's "Computer Name" cell, store it in selectedComputer and close the dialog with
' OK.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO.Path
Imports System.Management
Public Class FrmElencoServer
    ''' <summary>
    ''' Set only when a non-empty name is chosen, so callers should read it only after the dialog
    ''' returns OK.
    ''' </summary>
    Public selectedComputer As String
    Public Sub New()
        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()
        Me.Text = Blog.Localizer.Traduzioni.Traduci("viewer.elencoserver", m_LinguaAttiva)
        BarSeleziona.Caption = Blog.Localizer.Traduzioni.Traduci("ideventi.seleziona", m_LinguaAttiva)
    End Sub

    Private Sub FrmElencoServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Elenco dei computer rilevati tramite WMI
            Dim computerList As List(Of String) = GetNetworkComputersWMI()

            ' Creazione di una DataTable
            Dim dt As New DataTable()
            ' This column name must match the "Computer Name" key that both selection handlers
            ' read from the focused row.
            dt.Columns.Add("Computer Name", GetType(String))

            ' Popolare la DataTable con i computer rilevati
            For Each computerName As String In computerList
                dt.Rows.Add(computerName)
            Next

            ' Collegare la DataTable al GridControl
            GC.DataSource = dt

            ' Configurazioni aggiuntive del GridView
            Dim gridView As GridView = DirectCast(GC.MainView, GridView)
            gridView.OptionsBehavior.Editable = False  ' Non modificabile
            gridView.OptionsView.ShowGroupPanel = False  ' Nasconde il pannello gruppi
            gridView.OptionsView.ShowAutoFilterRow = True  ' Mostra la riga per il filtro automatico

            ' The handler is attached to the grid's main view here, after binding, instead of
            ' through a Handles clause.
            AddHandler gridView.DoubleClick, AddressOf GV_DoubleClick
        Catch ex As Exception
            ' Gestione dell'eccezione
            MessageBox.Show(Blog.Localizer.Traduzioni.Traduci("viewer.elencoserver.errore", m_LinguaAttiva) & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub GV_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        ' Convert.ToString turns Nothing into an empty string, so having no focused row just fails
        ' the check below.
        Dim nomeComputer As String = Convert.ToString(GV.GetFocusedRowCellValue("Computer Name"))
        If Not nomeComputer = "" Then
            selectedComputer = nomeComputer
            ' Setting DialogResult closes a form shown modally and hands OK back to the caller.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Function GetNetworkComputersWMI() As List(Of String)
        Dim networkComputers As New List(Of String)()

        Try
            ' Utilizza WMI per ottenere il nome del computer locale
            Dim searcher As New ManagementObjectSearcher("SELECT Name FROM Win32_ComputerSystem")

            ' One name is added for each Win32_ComputerSystem instance the query returns, and
            ' entries with a null Name are skipped.
            For Each obj As ManagementObject In searcher.Get()
                If obj("Name") IsNot Nothing Then
                    networkComputers.Add(obj("Name").ToString())
                End If
            Next
        Catch ex As Exception
            ' The error is reported here and not rethrown, so Load still binds whatever names were
            ' collected, which may be none.
            MessageBox.Show(Blog.Localizer.Traduzioni.Traduci("viewer.network.error", m_LinguaAttiva) & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return networkComputers
    End Function
    Private Sub BarSeleziona_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarSeleziona.ItemClick
        ' This repeats the double-click logic, so the button and a double-click choose exactly the
        ' same way.
        Dim nomeComputer As String = Convert.ToString(GV.GetFocusedRowCellValue("Computer Name"))
        If Not nomeComputer = "" Then
            selectedComputer = nomeComputer
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
End Class
