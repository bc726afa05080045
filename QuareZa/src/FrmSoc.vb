' Shows rows of the SOC table, newest first, in a grid, fetching them through a ClientPipe request
' to "dbdash". The constructor adds the MESSAGGIO column and its handlers, then loads the first
' 1000 rows synchronously. The refresh button loads every row on a BackgroundWorker and binds the
' result when the worker completes. HTML tags in MESSAGGIO are stripped for both cell text and row
' preview. The grid layout is restored from Layout\GrigliaSoc.xml on Load and written back when
' the form closes, and the grid can be exported to Excel, HTML, PDF or text.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit
Imports VistaDB.Provider

Public Class FrmSoc

    ''' <summary>
    ''' Used as the starting folder for every export dialog.
    ''' </summary>
    Dim path As String = Application.StartupPath
    Dim NomeFile As String = String.Empty
    Dim dt As DataTable = Nothing

    Public Sub New()
        ' Questa chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Inizializzare le colonne personalizzate e configurare la griglia
        ConfigureGrid()

        ' Runs after ConfigureGrid, so the MESSAGGIO column and its display handlers already exist
        ' when the first data is bound.
        CaricaPipe()
    End Sub

    Private Sub CaricaPipe()
        Try
            ' Caps the first load at the 1000 most recent rows, while the refresh query in
            ' BW_DoWork has no limit.
            Dim CmdSQL As String = "select TOP 1000 * from SOC order by DATA_INSERIMENTO DESC"
            Dim client As New ClientPipe
            ' The query takes no parameters, so an empty parameter array is sent.
            client.SendRequest("dbdash", CmdSQL, New VistaDBParameter() {})
            If client.dt IsNot Nothing Then
                GC.DataSource = client.dt
            Else
                ' With no table returned, the grid keeps whatever data source it already had.
                MessageBox.Show(Blog.Localizer.Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
            If client.dt IsNot Nothing Then client.dt.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " CaricaPipe " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Localizes captions, hints and column headers first, then applies the saved grid layout.
    ''' </summary>
    Private Sub FrmSoc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'localizzo
        BarEsci.Caption = Blog.Localizer.Traduzioni.Traduci("common.esci", m_LinguaAttiva)
        BarEsporta.Caption = Blog.Localizer.Traduzioni.Traduci("common.esporta", m_LinguaAttiva)
        BarTesto.Caption = Blog.Localizer.Traduzioni.Traduci("ideventi.bartesto.text", m_LinguaAttiva)
        BarEsci.Hint = Blog.Localizer.Traduzioni.Traduci("common.esci.hint", m_LinguaAttiva)
        BarEsporta.Hint = Blog.Localizer.Traduzioni.Traduci("common.esporta.hint", m_LinguaAttiva)
        BarRefresh.Hint = Blog.Localizer.Traduzioni.Traduci("logfiles.barrefresh.hint", m_LinguaAttiva)
        BarApriFiltro.Caption = Blog.Localizer.Traduzioni.Traduci("menu.aprifiltro", m_LinguaAttiva)
        BarSalvaFiltro.Caption = Blog.Localizer.Traduzioni.Traduci("menu.salvafiltro", m_LinguaAttiva)
        BarCaricamento.Caption = Blog.Localizer.Traduzioni.Traduci("work.caricamento", m_LinguaAttiva)
        BarMessaggio.Caption = Blog.Localizer.Traduzioni.Traduci("soc.messaggio", m_LinguaAttiva)
        colLIVELLO.Caption = Blog.Localizer.Traduzioni.Traduci("soc.livello", m_LinguaAttiva)
        colDATA_INSERIMENTO.Caption = Blog.Localizer.Traduzioni.Traduci("menu.coldataora", m_LinguaAttiva)
        colAREA.Caption = Blog.Localizer.Traduzioni.Traduci("logtrack.origine.id", m_LinguaAttiva)
        colOGGETTO.Caption = Blog.Localizer.Traduzioni.Traduci("logsql.oggetto", m_LinguaAttiva)
        colINVIATO.Caption = Blog.Localizer.Traduzioni.Traduci("soc.inviato", m_LinguaAttiva)
        colDATA_INVIO.Caption = Blog.Localizer.Traduzioni.Traduci("soc.datainvio", m_LinguaAttiva)
        colISALLARME.Caption = Blog.Localizer.Traduzioni.Traduci("macchine.allarme", m_LinguaAttiva)

        BarMan.LargeIcons = True

        ' The folder is created here because FrmSoc_FormClosing saves the layout into it without
        ' checking.
        If Not IO.Directory.Exists(Application.StartupPath & "\Layout") Then
            IO.Directory.CreateDirectory(Application.StartupPath & "\Layout")
        End If

        ' A saved layout wins over automatic sizing; BestFitColumns is used only when no layout
        ' has been saved yet.
        If IO.File.Exists(Application.StartupPath & "\Layout\GrigliaSoc.xml") Then
            GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\GrigliaSoc.xml")
        Else
            GV.BestFitColumns()
        End If
    End Sub

    Private Sub ConfigureGrid()

        ' MESSAGGIO is built in code rather than in the designer. It is read-only and wraps its
        ' text, so long messages grow the row instead of being cut off.
        Dim crMessaggio As New GridColumn()

        crMessaggio.Caption = Blog.Localizer.Traduzioni.Traduci("visualizzatorearchivi.colmessaggio", m_LinguaAttiva)
        crMessaggio.FieldName = "MESSAGGIO"
        crMessaggio.Visible = True
        crMessaggio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        crMessaggio.OptionsColumn.ReadOnly = True
        crMessaggio.OptionsColumn.AllowEdit = False

        ' Aggiungi la colonna alla griglia
        GV.Columns.Add(crMessaggio)

        ' Crea l'editor di testo e collegalo alla colonna
        Dim memoEditRepo As New RepositoryItemMemoEdit()
        memoEditRepo.WordWrap = True
        crMessaggio.ColumnEdit = memoEditRepo
        ' Registering the memo editor with the grid control's repository keeps it owned by that
        ' control, alongside the column that uses it.
        GC.RepositoryItems.Add(memoEditRepo)

        ' Associa l'evento CustomColumnDisplayText
        AddHandler GV.CustomColumnDisplayText, AddressOf GV_CustomColumnDisplayText
        ' Also strips tags from the preview text, so the preview shows plain text like the cells.
        AddHandler GV.CalcPreviewText, AddressOf GV_CalcPreviewText
    End Sub


    Private Function ConvertHtmlToPlainText(ByVal html As String) As String
        ' The lazy "<.*?>" removes each tag on its own, so "<b>Hi</b> there" becomes "Hi there"
        ' rather than losing everything between the first "<" and the last ">".
        Return System.Text.RegularExpressions.Regex.Replace(html, "<.*?>", String.Empty)
    End Function

    Private Sub GV_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs)
        ' Changes only what is displayed for MESSAGGIO; the bound value, and so any sorting or
        ' filtering on it, still uses the raw HTML.
        If e.Column.FieldName = "MESSAGGIO" AndAlso e.Value IsNot Nothing Then
            e.DisplayText = ConvertHtmlToPlainText(e.Value.ToString())
        End If
    End Sub

    Private Sub GV_CalcPreviewText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CalcPreviewTextEventArgs)
        ' Convert.ToString turns a Nothing cell into an empty string, so the regex never receives
        ' Nothing.
        Dim html As String = Convert.ToString(CType(sender, GridView).GetRowCellValue(e.RowHandle, "MESSAGGIO"))
        e.PreviewText = System.Text.RegularExpressions.Regex.Replace(html, "<.*?>", String.Empty)
    End Sub

    Private Sub BarEsci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick
        Me.Close()
    End Sub

    Private Sub BarExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick

        ' All four export handlers share the xSFD dialog and set its filter each time, so a
        ' previous export's filter never carries over.
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"

        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            ' Opens the exported file with the application the system associates with its
            ' extension.
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarHtml_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick

        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"

        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If

    End Sub

    Private Sub BarPdf_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*.pdf"

        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarTesto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarTesto.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*.txt"

        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub FrmSoc_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Counterpart of the restore in FrmSoc_Load. It saves column order, widths and similar
        ' settings for the next time the form opens.
        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\GrigliaSoc.xml")
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. Whatever is placed in e.Result reaches BW_RunWorkerCompleted on the
    ''' UI thread for binding.
    ''' </summary>
    Private Sub BW_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW.DoWork
        Try
            Dim CmdSQL As String = "select * from SOC order by DATA_INSERIMENTO DESC"
            Dim client As New ClientPipe
            client.SendRequest("dbdash", CmdSQL, New VistaDBParameter() {})
            If client.dt IsNot Nothing Then
                e.Result = client.dt
            Else
                ' e.Result stays Nothing here, so the completed handler leaves the grid as it is.
                MessageBox.Show(Blog.Localizer.Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
            If client.dt IsNot Nothing Then client.dt.Dispose()
        Catch ex As Exception
            ' Exceptions are caught here, so they reach BW_RunWorkerCompleted as a Nothing result
            ' rather than through e.Error.
            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " BW_DoWork " & ex.Message)
        End Try
    End Sub

    Private Sub BarRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' The loading indicator is shown before the worker starts. A click while the worker is
        ' busy starts nothing new, and the running job hides the indicator when it finishes.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        If Not BW.IsBusy Then
            BW.RunWorkerAsync()
        End If
    End Sub

    Private Sub BW_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MessageBox.Show(Blog.Localizer.Traduzioni.Traduci("work.erroredati", m_LinguaAttiva), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not e.Cancelled AndAlso e.Result IsNot Nothing Then
            ' Binds only a completed, non-cancelled run that produced a table.
            GC.DataSource = CType(e.Result, DataTable)
        End If
        ' Hides the indicator in every outcome: error, cancellation, empty result or success.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub

    Private Sub BarApriFiltro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarApriFiltro.ItemClick
        ' Passes the form's caption to ElencoFiltri. On OK, the chosen filter string replaces the
        ' grid's active filter.
        Dim f As New ElencoFiltri(Text)
        If f.ShowDialog() = DialogResult.OK Then
            GV.ActiveFilterString = f.Filtro
        End If
    End Sub

    Private Sub BarLegenda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLegenda.ItemClick
        Dim frm = New FrmLegendaSoc
        frm.ShowDialog()
        ' ShowDialog does not dispose a form when it closes, so the legend form is disposed
        ' explicitly here.
        frm.Dispose()
    End Sub

End Class
