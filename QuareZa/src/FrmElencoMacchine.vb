' Shows a grid of machine records loaded from the "dbConfig" channel of a ClientPipe request, with
' bar captions, hints and column headers localized through Traduci in the active language. The
' constructor first sets captions and permissions and then calls Carica, which also runs again on
' Refresh. Non-administrators get a read-only grid and lose the editing and scheduling bar items.
' The grid layout is restored from an XML file on Load and written back on closing. Export buttons
' write the current view to a file and open it, and info buttons open dialogs for the first
' selected machine.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports Blog.Localizer
Imports DevExpress.XtraGrid
Imports System.IO

Public Class FrmElencoMacchine

    ''' <summary>
    ''' Captured once at construction, so it holds the process working directory at that moment and
    ''' is the starting folder of every export dialog.
    ''' </summary>
    Private path As String = Directory.GetCurrentDirectory
    Dim DT As New DataTable

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            ' Export is switched off when uElencoMacchine is below 2, and the administrator check
            ' further down does not touch it.
            If uElencoMacchine < 2 Then
                BarEsporta.Enabled = False
            End If
            BarInfoSoftware.Caption = Traduci("elencomacchine.baris", m_LinguaAttiva)
            BarInfoSoftware.Hint = Traduci("elencomacchine.baris.hint", m_LinguaAttiva)

            BarEsci.Caption = Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Traduci("common.esporta", m_LinguaAttiva)
            BarCancella.Caption = Traduci("elencomacchine.barCancella", m_LinguaAttiva)
            BarSalva.Caption = Traduci("elencomacchine.barSalva", m_LinguaAttiva)
            BarTesto.Caption = Traduci("elencomacchine.barTesto", m_LinguaAttiva)
            BarImpostaTutte.Caption = Traduci("elencomacchine.barImpostaTutte", m_LinguaAttiva)
            BarDiscovering.Caption = Traduci("elencomacchine.bardiscovering", m_LinguaAttiva)
            BarInfoMacchina.Caption = Traduci("gestione.BarInfoExtra", m_LinguaAttiva)
            BarInfoSoftware.Caption = Traduci("gestione.BarSoftware", m_LinguaAttiva)
            BarObsolete.Caption = Traduci("elencomacchine.obsolete", m_LinguaAttiva)
            BarMessaggio.Caption = Traduci("elencomacchine.barMessaggio", m_LinguaAttiva)
            BarCustom.Caption = Traduci("macchine.custom", m_LinguaAttiva)

            colnome.Caption = Traduci("elencomacchine.colnome", m_LinguaAttiva)
            coldescrizione.Caption = Traduci("elencomacchine.coldescrizione", m_LinguaAttiva)
            colultima_scansione.Caption = Traduci("elencomacchine.colultima_scansione", m_LinguaAttiva)
            colprossima_scansione.Caption = Traduci("elencomacchine.colprossima_scansione", m_LinguaAttiva)
            colstart_sched.Caption = Traduci("elencomacchine.colstart_sched", m_LinguaAttiva)
            colSTOP_SCHED.Caption = Traduci("elencomacchine.colstopsched", m_LinguaAttiva)
            colcancella.Caption = Traduci("elencomacchine.colcancella", m_LinguaAttiva)
            colscan_application.Caption = Traduci("elencomacchine.colscan_application", m_LinguaAttiva)
            colpriorita.Caption = Traduci("elencomacchine.colpriorita", m_LinguaAttiva)
            colAlert.Caption = Traduci("macchine.notifica.alert", m_LinguaAttiva)
            colALLARME.Caption = Traduci("macchine.allarme", m_LinguaAttiva)

            BarPrenota.Caption = Traduci("elencomacchine.barprenota", m_LinguaAttiva)
            BarPrenota.Hint = Traduci("elencomacchine.barscansione.hint", m_LinguaAttiva)
            BarEsci.Hint = Traduci("elencomacchine.baresci.hint", m_LinguaAttiva)
            BarCancella.Hint = Traduci("elencomacchine.barcancella.hint", m_LinguaAttiva)
            BarEsporta.Hint = Traduci("elencomacchine.baresporta.hint", m_LinguaAttiva)
            BarRefresh.Hint = Traduci("elencomacchine.barrefresh.hint", m_LinguaAttiva)
            BarImpostaTutte.Hint = Traduci("elencomacchine.barimpostatutte.hint", m_LinguaAttiva)
            BarDiscovering.Hint = Traduci("elencomacchine.bardiscovering.hint", m_LinguaAttiva)
            BarInfoMacchina.Hint = Traduci("elencomacchine.barinfomacchina.hint", m_LinguaAttiva)
            BarInfoSoftware.Hint = Traduci("gestione.barsoftware.hint", m_LinguaAttiva)
            BarSalva.Hint = Traduci("elencomacchine.barsalva.hint", m_LinguaAttiva)
            BarCustom.Hint = Traduci("macchine.custom.hint", m_LinguaAttiva)
            Me.Text = Traduci("config.export.macchine", m_LinguaAttiva)
            BarMan.LargeIcons = True

            ' Non-administrators lose the modifying bar items and every listed column becomes
            ' read-only, so the grid can still be browsed, sorted and exported but not edited.
            If Not Utente.Amministratore Then


                BarCancella.Enabled = False
                BarSalva.Enabled = False
                BarImpostaTutte.Enabled = False
                BarDiscovering.Enabled = False
                BarPrenota.Enabled = False
                colSel.OptionsColumn.ReadOnly = True
                colNLOG.OptionsColumn.ReadOnly = True
                colnome.OptionsColumn.ReadOnly = True
                coldescrizione.OptionsColumn.ReadOnly = True
                colultima_scansione.OptionsColumn.ReadOnly = True
                colprossima_scansione.OptionsColumn.ReadOnly = True
                colpriorita.OptionsColumn.ReadOnly = True
                colstart_sched.OptionsColumn.ReadOnly = True
                colSTOP_SCHED.OptionsColumn.ReadOnly = True
                colcancella.OptionsColumn.ReadOnly = True
                colscan_application.OptionsColumn.ReadOnly = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " New " & ex.Message)
        End Try



        ' Runs after the try block, so the data still loads if localization or permission setup
        ' throws; the error has already been shown and logged by then.
        Carica()

    End Sub

    ''' <summary>
    ''' Returns the DataRow behind the first selected grid handle, or Nothing when nothing is
    ''' selected or the handle has no data row behind it. Callers must test for Nothing before
    ''' indexing the result.
    ''' </summary>
    Private Function RigaSelezionata() As DataRow
        RigaSelezionata = Nothing
        If GV.GetSelectedRows.Length > 0 Then
            Dim i As Integer = GV.GetSelectedRows(0)
            If GV.GetDataRow(i) IsNot Nothing Then
                RigaSelezionata = GV.GetDataRow(i)
            End If
        End If
    End Function

    ''' <summary>
    ''' Builds the query from m_StringaSelezione: "*" selects every machine, and any other value is
    ''' pasted verbatim between the IN parentheses, so it must already be a valid list for that
    ''' clause.
    ''' </summary>
    Private Sub Carica()
        Try
            Dim Selezione As String = ""

            If m_StringaSelezione = "*" Then
                Selezione = "SELECT * FROM MACCHINE"
            Else
                Selezione = "SELECT * FROM MACCHINE WHERE NOME IN (" & m_StringaSelezione & ")"
            End If
            Dim dbPipe As New ClientPipe
            dbPipe.SendRequest("dbConfig", Selezione)
            ' A Nothing table means the pipe request produced no result; the grid then keeps its
            ' previous data source and only the localized pipe error is shown.
            If dbPipe.dt IsNot Nothing Then
                GC.DataSource = dbPipe.dt

            Else
                MessageBox.Show(Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " Carica - " & ex.Message)

        End Try

    End Sub

    Private Sub FrmElencoMacchine_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saves the layout every time the form closes; the Layout folder it writes into is created
        ' in the Load handler, so this depends on Load having run first.
        DT.Dispose()
        ' Save the layout to a File.
        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\VistaMacchine.xml")
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub
    Private Sub FrmElencoMacchine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarMan.LargeIcons = True
        ' The folder is created before any save so the XML write at closing has somewhere to go,
        ' even on the first run when no layout file exists yet.
        If Not Directory.Exists(Application.StartupPath & "\Layout") Then
            Directory.CreateDirectory(Application.StartupPath & "\Layout")
        End If
        ' Restore the layout.
        If File.Exists(Application.StartupPath & "\Layout\VistaMacchine.xml") Then
            GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\VistaMacchine.xml")
        End If
    End Sub

    ''' <summary>
    ''' Converts a DateTime produced by the time editor into its display text before it reaches the
    ''' bound cell, so the row stores a string rather than a DateTime. With a DisplayFormat of
    ''' HH:mm, for example, 14:30:00 is stored as "14:30".
    ''' </summary>
    Private Sub RepositoryItemTimeEdit1_ParseEditValue(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs) Handles RepositoryItemTimeEdit1.ParseEditValue
        Dim item As RepositoryItemTimeEdit = TryCast(sender, RepositoryItemTimeEdit)
        ' The sender can be the repository item or the in-place TimeEdit control; in the second
        ' case its Properties supply the same DisplayFormat.
        If item Is Nothing Then
            item = TryCast(sender, DevExpress.XtraEditors.TimeEdit).Properties
        End If
        If e.Value IsNot Nothing AndAlso e.Value.GetType() Is GetType(DateTime) Then

            e.Value = item.DisplayFormat.GetDisplayText(e.Value)

            ' Marking the event handled keeps the editor's default parsing from replacing the
            ' converted string.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same conversion as RepositoryItemTimeEdit1_ParseEditValue, for the column edited through the
    ''' second time editor.
    ''' </summary>
    Private Sub RepositoryItemTimeEdit2_ParseEditValue(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs) Handles RepositoryItemTimeEdit2.ParseEditValue
        Dim item As RepositoryItemTimeEdit = TryCast(sender, RepositoryItemTimeEdit)
        If item Is Nothing Then
            item = TryCast(sender, DevExpress.XtraEditors.TimeEdit).Properties
        End If
        If e.Value IsNot Nothing AndAlso e.Value.GetType() Is GetType(DateTime) Then

            e.Value = item.DisplayFormat.GetDisplayText(e.Value)

            e.Handled = True
        End If
    End Sub

    Private Sub BarEsci_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarEsci.ItemClick
        Close()
    End Sub

    ''' <summary>
    ''' Exports through the grid view rather than the raw table, so the file follows the view's
    ''' current layout. Process.Start then opens the file with the program associated with .xlsx.
    ''' </summary>
    Private Sub BarExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarExcel.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"
        If xSFD.ShowDialog = DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Excel export, writing HTML and opening it with the default handler for
    ''' .html.
    ''' </summary>
    Private Sub BarHtml_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarHtml.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"
        If xSFD.ShowDialog = DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Excel export, producing a PDF file.
    ''' </summary>
    Private Sub BarPdf_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*.pdf"
        If xSFD.ShowDialog = DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Excel export, producing plain text.
    ''' </summary>
    Private Sub BarTesto_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarTesto.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*.txt"
        If xSFD.ShowDialog = DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub GC_Click(sender As Object, e As EventArgs) Handles GC.Click

    End Sub

    ''' <summary>
    ''' Re-runs the query with the current m_StringaSelezione, so it brings in changes made
    ''' elsewhere and replaces the grid's data source.
    ''' </summary>
    Private Sub BarRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarRefresh.ItemClick
        Carica()
    End Sub

    ''' <summary>
    ''' Uses the NOME of the first selected row, trimmed of trailing spaces, as the machine key for
    ''' the detail dialog; with no selection the click does nothing.
    ''' </summary>
    Private Sub BarInfoMacchina_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarInfoMacchina.ItemClick

        If RigaSelezionata() IsNot Nothing Then
            Dim fInfo As New FrmInfoExtra(RigaSelezionata()("NOME").ToString.TrimEnd)
            ' The dialog is modal and is disposed explicitly, because forms shown with ShowDialog
            ' are hidden on close rather than disposed.
            fInfo.ShowDialog()
            fInfo.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Same selection handling as BarInfoMacchina_ItemClick, opening the software inventory dialog
    ''' for that machine name.
    ''' </summary>
    Private Sub BarInfoSoftware_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarInfoSoftware.ItemClick

        If RigaSelezionata() IsNot Nothing Then
            Dim fInfo As New FrmInventarioSoftware(RigaSelezionata()("NOME").ToString.TrimEnd)
            fInfo.ShowDialog()
            fInfo.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Opens the legend dialog modally and disposes it, and it needs no selected row.
    ''' </summary>
    Private Sub BarLegenda_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarLegenda.ItemClick
        Dim f As New LegendaMacchine
        f.ShowDialog()
        f.Dispose()
    End Sub
End Class
