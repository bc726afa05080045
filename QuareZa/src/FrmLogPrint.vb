' Displays the print log records of the LOGGER_PRINT table, which it fetches as a DataTable
' through a ClientPipe "dbFile" request, in a grid with translated captions. The constructor
' restores the saved grid layout and loads up to 10000 of the newest rows on the UI thread. It
' then starts the BackgroundWorker, which fetches the whole table; the completion handler swaps it
' in and keeps the focused row position. The shared m_StringaSelezione picks every PC ("*") or an
' IN list for both queries. The export buttons write the grid to a file, or preview a report
' template when the grid is empty.
Imports System.ComponentModel
Imports System.IO
Imports Blog.Localizer
Imports QuareZa.ClientPipe
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports VistaDB.Provider
Public Class FrmLogPrint

#Region "Variabili"
    ''' <summary>
    ''' Used as the starting folder of every save dialog.
    ''' </summary>
    Dim path As String = Application.StartupPath
    'Nome Archivio
    Dim NomeFile As String = String.Empty
    Private data As DataTable = Nothing
    Private DT As DataTable = Nothing

#End Region

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        Try
            ' Only disables the export item: with uLogStampe at 0 or 1 it is turned off, and at 2
            ' or more it keeps whatever state the designer gave it.
            If uLogStampe < 2 Then
                BarEsporta.Enabled = False
            End If

            ' Every caption and hint is looked up by key in the active language m_LinguaAttiva.
            BarEsci.Caption = Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Traduci("common.esporta", m_LinguaAttiva)
            BarCompattaDB.Caption = Traduci("logfiles.barcompattadb", m_LinguaAttiva)
            BarNuovoDB.Caption = Traduci("logfiles.barnuovodb", m_LinguaAttiva)
            BarVisualizzaDB.Caption = Traduci("logfiles.barvisualizzadb", m_LinguaAttiva)
            colorigine.Caption = Traduci("visualizzatorearchivi.colorigine", m_LinguaAttiva)
            coldataora.Caption = Traduci("logfiles.coldataora", m_LinguaAttiva)
            colcategoria.Caption = Traduci("menu.colcategoria", m_LinguaAttiva)
            coltipo.Caption = Traduci("logfiles.coltipo", m_LinguaAttiva)
            colutente.Caption = Traduci("logfiles.colutente", m_LinguaAttiva)
            colmessaggio.Caption = Traduci("logfiles.colmessaggio", m_LinguaAttiva)
            colnome_admin.Caption = Traduci("logfiles.colnome_admin", m_LinguaAttiva)
            colidaccesso.Caption = Traduci("logprint.idaccesso", m_LinguaAttiva)
            colPercorso.Caption = Traduci("logprint.destinazione", m_LinguaAttiva)
            BarTesto.Caption = Traduci("ideventi.bartesto.text", m_LinguaAttiva)
            BarInfo.Caption = Traduci("logusb.g1", m_LinguaAttiva)

            BarEsci.Hint = Traduci("common.esci.hint", m_LinguaAttiva)
            BarEsporta.Hint = Traduci("common.esporta.hint", m_LinguaAttiva)
            BarRefresh.Hint = Traduci("logfiles.barrefresh.hint", m_LinguaAttiva)
            BarCompattaDB.Hint = Traduci("logfiles.barcompattadb.hint", m_LinguaAttiva)
            BarNuovoDB.Hint = Traduci("logfiles.barnuovodb.hint", m_LinguaAttiva)
            BarVisualizzaDB.Hint = Traduci("logfiles.barvisualizzadb.hint", m_LinguaAttiva)
            BarApriFiltro.Caption = Traduci("menu.aprifiltro", m_LinguaAttiva)

            BarMan.LargeIcons = True

            ' Creating the folder here lets the layout save in FormClosing write its XML even on
            ' first run.
            If Not Directory.Exists(Application.StartupPath & "\Layout") Then
                Directory.CreateDirectory(Application.StartupPath & "\Layout")
            End If

            ' With no saved file yet, the grid keeps its designer layout; the same path is written
            ' back when the form closes.
            If File.Exists(Application.StartupPath & "\Layout\VistaGrigliaPrint.xml") Then
                GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\VistaGrigliaPrint.xml")
            End If

            BarMessaggio.Caption = Traduci("logprint.messaggio", m_LinguaAttiva)

            ' The capped synchronous load shows data at once, and the worker started next replaces
            ' it with the full, uncapped set.
            CaricaDati()

            ' RunWorkerAsync throws if the worker is already running, so the call is guarded by
            ' IsBusy.
            If BW.IsBusy <> True Then
                ' Start the asynchronous operation
                BW.RunWorkerAsync()
            End If

        Catch ex As Exception
            ' A failure anywhere above is shown and logged, but the form is still constructed with
            ' whatever steps had completed.
            MessageBox.Show(ex.Message)
            Globals.ScriviLogEx(Name + " New " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread and blocks it until the pipe answers.
    ''' </summary>
    Private Sub CaricaDati()
        Dim qry As String = ""
        ' "*" means no PC filter; any other value is spliced as is between the parentheses, so
        ' 'PC1','PC2' yields WHERE PC IN ('PC1','PC2').
        If m_StringaSelezione = "*" Then
            qry = "select TOP 10000 * from LOGGER_PRINT order by DATAORA DESC"
        Else
            qry = "select TOP 10000 * from LOGGER_PRINT WHERE PC IN (" + m_StringaSelezione + ") order by DATAORA DESC"
        End If

        Dim C As New ClientPipe()
        C.SendRequest("dbFile", qry)
        ' A Nothing table means the pipe gave no answer; the grid keeps its current source and the
        ' user gets a translated error.
        If C.dt IsNot Nothing Then
            GC.DataSource = C.dt
        Else
            MessageBox.Show(Traduci("viewer.pipe.error", m_LinguaAttiva))
        End If
    End Sub

    Private Sub FrmLogPrint_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Private Sub FrmLogPrint_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Overwrites the layout file on every close, so column changes made this session appear on
        ' the next open.
        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\VistaGrigliaPrint.xml")

        ' Forces a full collection and waits for pending finalizers before the close completes.
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()

    End Sub

    Private Sub BarExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick
        ' With no visible rows the report template is previewed instead of exporting; if the
        ' template file is missing, the click does nothing.
        If GV.RowCount = 0 Then
            Dim report2 As New XtraReport()
            If File.Exists(Application.StartupPath & "/Layout/ReportLog.repx") Then
                Dim myReport2 As XtraReport = XtraReport.FromFile(Application.StartupPath & "/Layout/ReportLog.repx", True)

                ' The template is expected to define parFiltro and parGriglia; they are hidden
                ' from the user and receive the grid's active filter and the window title.
                myReport2.Parameters("parFiltro").Visible = False
                myReport2.Parameters("parFiltro").Value = GV.ActiveFilterString
                myReport2.Parameters("parGriglia").Visible = False
                myReport2.Parameters("parGriglia").Value = Text
                myReport2.CreateDocument()
                DevExpress.XtraReports.UI.XtraReportPreviewExtensions.ShowPreview(myReport2)
                Return
            End If

        Else
            ' With rows present, the grid is exported with its current filter and layout, and the
            ' saved file is opened with its associated application.
            xSFD.InitialDirectory = path
            xSFD.Filter = "File Excel|*.xlsx"

            If xSFD.ShowDialog() = DialogResult.OK Then
                GV.ExportToXlsx(xSFD.FileName)
                Process.Start(xSFD.FileName)
            End If
        End If

    End Sub

    Private Sub BarHtml_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick

        ' Same flow as the Excel handler; only the file filter and the HTML export differ.
        If GV.RowCount = 0 Then
            Dim report2 As New XtraReport()
            If File.Exists(Application.StartupPath & "/Layout/ReportLog.repx") Then
                Dim myReport2 As XtraReport = XtraReport.FromFile(Application.StartupPath & "/Layout/ReportLog.repx", True)

                myReport2.Parameters("parFiltro").Visible = False
                myReport2.Parameters("parFiltro").Value = GV.ActiveFilterString
                myReport2.Parameters("parGriglia").Visible = False
                myReport2.Parameters("parGriglia").Value = Text
                myReport2.CreateDocument()
                DevExpress.XtraReports.UI.XtraReportPreviewExtensions.ShowPreview(myReport2)
                Return
            End If

        Else
            xSFD.InitialDirectory = path
            xSFD.Filter = "File Html|*.html"

            If xSFD.ShowDialog() = DialogResult.OK Then
                GV.ExportToHtml(xSFD.FileName)
                Process.Start(xSFD.FileName)
            End If
        End If
    End Sub

    Private Sub BarPdf_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPdf.ItemClick

        ' Same flow as the Excel handler; only the file filter and the PDF export differ.
        If GV.RowCount = 0 Then
            Dim report2 As New XtraReport()
            If File.Exists(Application.StartupPath & "/Layout/ReportLog.repx") Then
                Dim myReport2 As XtraReport = XtraReport.FromFile(Application.StartupPath & "/Layout/ReportLog.repx", True)

                myReport2.Parameters("parFiltro").Visible = False
                myReport2.Parameters("parFiltro").Value = GV.ActiveFilterString
                myReport2.Parameters("parGriglia").Visible = False
                myReport2.Parameters("parGriglia").Value = Text
                myReport2.CreateDocument()
                DevExpress.XtraReports.UI.XtraReportPreviewExtensions.ShowPreview(myReport2)
                Return
            End If

        Else
            xSFD.InitialDirectory = path
            xSFD.Filter = "File PDF|*.pdf"
            If xSFD.ShowDialog() = DialogResult.OK Then
                GV.ExportToPdf(xSFD.FileName)
                Process.Start(xSFD.FileName)
            End If
        End If


    End Sub

    Private Sub BarTesto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarTesto.ItemClick

        ' Same flow as the Excel handler; only the file filter and the plain text export differ.
        If GV.RowCount = 0 Then
            Dim report2 As New XtraReport()
            If File.Exists(Application.StartupPath & "/Layout/ReportLog.repx") Then
                Dim myReport2 As XtraReport = XtraReport.FromFile(Application.StartupPath & "/Layout/ReportLog.repx", True)

                myReport2.Parameters("parFiltro").Visible = False
                myReport2.Parameters("parFiltro").Value = GV.ActiveFilterString
                myReport2.Parameters("parGriglia").Visible = False
                myReport2.Parameters("parGriglia").Value = Text
                myReport2.CreateDocument()
                DevExpress.XtraReports.UI.XtraReportPreviewExtensions.ShowPreview(myReport2)
                Return
            End If

        Else
            xSFD.InitialDirectory = path
            xSFD.Filter = "File Text|*.txt"

            If xSFD.ShowDialog() = DialogResult.OK Then
                GV.ExportToText(xSFD.FileName)
                Process.Start(xSFD.FileName)
            End If
        End If

    End Sub

    Private Sub BarEsci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick
        Close()
    End Sub

    ''' <summary>
    ''' Shows the loading indicator, which BW_RunWorkerCompleted hides. If a load is already
    ''' running, no new one starts and the indicator stays visible until that load ends.
    ''' </summary>
    Private Sub BarRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        'La mette visibile
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        If BW.IsBusy <> True Then
            ' Start the asynchronous operation
            BW.RunWorkerAsync()
        End If
    End Sub

    Private Sub BarApriFiltro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarApriFiltro.ItemClick
        ' The filter list is opened for this window's title, and the chosen filter replaces the
        ' grid's active one only on OK.
        Dim frm As ElencoFiltri = New ElencoFiltri(Text)
        If frm.ShowDialog() = DialogResult.OK Then
            GV.ActiveFilterString = frm.Filtro
        End If
    End Sub

    ''' <summary>
    ''' This runs on the worker thread. When the pipe returns no table, e.Result stays Nothing and
    ''' the completed handler keeps the rows already shown. Exceptions are caught here, so
    ''' they reach the user as a message box rather than through e.Error.
    ''' </summary>
    Private Sub BW_DoWork(ByVal sender As System.Object, ByVal e As DoWorkEventArgs) Handles BW.DoWork
        '============EseguiOperazione sul thread secondario========================
        Try

            ' Unlike CaricaDati there is no TOP limit, so this returns every matching row, newest
            ' first.
            Dim qry As String = ""
            If m_StringaSelezione = "*" Then
                qry = "SELECT * FROM LOGGER_PRINT ORDER BY DATAORA DESC"
            Else
                qry = "SELECT * FROM LOGGER_PRINT WHERE PC IN (" + m_StringaSelezione + ") ORDER BY DATAORA DESC"
            End If

            Dim C As ClientPipe = New ClientPipe()
            C.SendRequest("dbFile", qry)
            If C.dt IsNot Nothing Then
                e.Result = C.dt
            Else
                MessageBox.Show(Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Globals.ScriviLogEx(Name + " BW_DoWork " + ex.Message)
        End Try

    End Sub

    Private Sub BW_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted

        ' e.Error is set only by an exception escaping DoWork; e.Result stays Nothing when the
        ' pipe returned no table.
        If e.Error IsNot Nothing Then
            MessageBox.Show(Traduci("work.erroredati", m_LinguaAttiva), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not e.Cancelled Then
            'Recupera la riga in focus
            Try
                ' The focused row handle is read before the new source is bound, so the same
                ' position can be focused again afterwards.
                Dim rigacorrente = GV.FocusedRowHandle

                'Prima carica
                If e.Result IsNot Nothing Then GC.DataSource = CType(e.Result, DataTable)

                'Poi riseleziona
                If rigacorrente >= 0 AndAlso rigacorrente < GV.RowCount Then
                    ' Restored only when the handle is still inside the new row count; for
                    ' example, handle 25 with a new table of 20 rows is left at the grid's default
                    ' focus.
                    GV.FocusedRowHandle = rigacorrente
                End If

            Catch ex As Exception
                ' Failures while rebinding are only logged, and the indicator below is still
                ' hidden.
                ScriviLogEx("BW_RunWorkerCompleted:  " & ex.Message)
            End Try
        End If

        'La rimette invisibile
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub

End Class
