Imports VistaDB.Provider
Imports System.Data
Imports System.IO
Imports System.Threading
Imports Blog

Public Class FrmLogUsb
    ''' <summary>
    ''' Startup folder of the application, used as the initial directory of every export save dialog
    ''' below.
    ''' </summary>
    Dim path As String = Application.StartupPath
    Dim NomeFile As String = String.Empty
    Private Dt As DataTable = Nothing

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Try
            ' The export bar item stays enabled only when uLogUsb is 2 or more; a value of 0 or 1
            ' disables it for the life of the form.
            If uLogUsb < 2 Then
                BarEsporta.Enabled = False
            End If

            ' Every caption and hint is looked up by key in the active language, so the labels
            ' follow m_LinguaAttiva at construction time only.
            BarEsci.Caption = Localizer.Traduzioni.Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Localizer.Traduzioni.Traduci("common.esporta", m_LinguaAttiva)
            BarCompattaDB.Caption = Localizer.Traduzioni.Traduci("logfiles.barcompattadb", m_LinguaAttiva)
            BarNuovoDB.Caption = Localizer.Traduzioni.Traduci("logfiles.barnuovodb", m_LinguaAttiva)
            BarVisualizzaDB.Caption = Localizer.Traduzioni.Traduci("logfiles.barvisualizzadb", m_LinguaAttiva)
            BarMessaggio.Caption = Localizer.Traduzioni.Traduci("logusb.messaggio", m_LinguaAttiva)
            colorigine.Caption = Localizer.Traduzioni.Traduci("visualizzatorearchivi.colorigine", m_LinguaAttiva)
            coldataora.Caption = Localizer.Traduzioni.Traduci("logfiles.coldataora", m_LinguaAttiva)
            colcategoria.Caption = Localizer.Traduzioni.Traduci("logfiles.colcategoria", m_LinguaAttiva)
            coltipo.Caption = Localizer.Traduzioni.Traduci("logfiles.coltipo", m_LinguaAttiva)
            colutente.Caption = Localizer.Traduzioni.Traduci("logfiles.colutente", m_LinguaAttiva)
            colmessaggio.Caption = Localizer.Traduzioni.Traduci("logfiles.colmessaggio", m_LinguaAttiva)
            colnome_admin.Caption = Localizer.Traduzioni.Traduci("logfiles.colnome_admin", m_LinguaAttiva)
            colidaccesso.Caption = Localizer.Traduzioni.Traduci("logfiles.colidaccesso", m_LinguaAttiva)
            BarTesto.Caption = Localizer.Traduzioni.Traduci("ideventi.bartesto.text", m_LinguaAttiva)
            BarInfo.Caption = Localizer.Traduzioni.Traduci("logusb.g1", m_LinguaAttiva)
            BarApriFiltro.Caption = Localizer.Traduzioni.Traduci("menu.aprifiltro", m_LinguaAttiva)
            BarEsci.Hint = Localizer.Traduzioni.Traduci("common.esci.hint", m_LinguaAttiva)
            BarEsporta.Hint = Localizer.Traduzioni.Traduci("common.esporta.hint", m_LinguaAttiva)
            BarRefresh.Hint = Localizer.Traduzioni.Traduci("logfiles.barrefresh.hint", m_LinguaAttiva)
            BarCompattaDB.Hint = Localizer.Traduzioni.Traduci("logfiles.barcompattadb.hint", m_LinguaAttiva)
            BarNuovoDB.Hint = Localizer.Traduzioni.Traduci("logfiles.barnuovodb.hint", m_LinguaAttiva)
            BarVisualizzaDB.Hint = Localizer.Traduzioni.Traduci("logfiles.barvisualizzadb.hint", m_LinguaAttiva)


            BarMan.LargeIcons = True
            ' The Layout folder is created up front so that the save in FormClosing has a target
            ' even on the first run.
            If Directory.Exists(Application.StartupPath & "\Layout") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\Layout")
            End If

            ' A saved grid layout is applied only if an earlier close wrote one; otherwise the
            ' designer layout stays in effect.
            If File.Exists(Application.StartupPath & "\Layout\VistaGrigliaUsb.xml") Then
                GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\VistaGrigliaUsb.xml")
            End If

            ' The synchronous first load is capped at the 10000 newest rows so the form opens with
            ' data; the background run started below then replaces it with the full, uncapped
            ' table.
            CaricaDati()

            ' RunWorkerAsync throws InvalidOperationException if the worker is already running,
            ' hence the IsBusy check here and in the refresh handler.
            If BW.IsBusy <> True Then
                ' Start the asynchronous operation.
                BW.RunWorkerAsync()
            End If
        Catch ex As Exception
            ' Any failure during setup is shown and logged with the form name, and the constructor
            ' still returns, so the form can open partly initialised.
            MessageBox.Show(ex.Message)
            ScriviLogEx(Name & " New " & ex.Message)
        End Try
    End Sub

    Private Sub CaricaDati()
        Dim qry As String = ""
        ' "*" means no PC filter; any other value is inserted verbatim between the parentheses of
        ' IN, so it has to be a ready-made value list such as 'PC1','PC2'.
        If m_StringaSelezione = "*" Then
            qry = "select TOP 10000 * from LOGGER_USB order by DATAORA DESC"
        Else
            qry = "select TOP 10000 * from LOGGER_USB WHERE PC IN (" & m_StringaSelezione & ") order by DATAORA DESC"
        End If
        Dim p As New ClientPipe
        ' The request goes out with an empty parameter array and the result is read back from dt;
        ' when dt is Nothing only a message is shown and the grid keeps its previous data source.
        p.SendRequest("dbFile", qry, New VistaDBParameter() {})
        If p.dt IsNot Nothing Then
            GC.DataSource = p.dt
        Else
            MessageBox.Show(Localizer.Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
        End If
    End Sub

    Private Sub FrmLogUsb_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The layout is written on every close, which is what the constructor restores the next
        ' time the form opens.
        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\VistaGrigliaUsb.xml")
        ' A full collection followed by WaitForPendingFinalizers blocks the closing thread until
        ' pending finalizers have run.
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    Private Sub FrmLogUsb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BarExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick
        ' All four export handlers follow the same steps: open the dialog in the startup folder,
        ' restrict it to one format, export only on OK, then open the new file with its associated
        ' program through Process.Start. Cancelling leaves nothing written.
        xSFD.InitialDirectory = path

        xSFD.Filter = "File Excel|*.xlsx"

        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarHtml_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick
        xSFD.InitialDirectory = path

        xSFD.Filter = "File Html|*.html"

        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarPdf_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path

        xSFD.Filter = "File PDF|*.pdf"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarTesto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarTesto.ItemClick
        xSFD.InitialDirectory = path

        xSFD.Filter = "File Text|*.txt"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarEsci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick
        Close()
    End Sub

    Private Sub BarRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' The loading indicator is shown here and hidden only at the end of RunWorkerCompleted; if
        ' a run is already in progress, no new one starts and the indicator stays until that run
        ' completes.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        If BW.IsBusy <> True Then
            ' Start the asynchronous operation.
            BW.RunWorkerAsync()
        End If
    End Sub

    Private Sub BarLegenda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLegenda.ItemClick
        ' The dialog is modal and disposed right after it closes, so each click builds a fresh
        ' instance.
        Dim frm As New FrmLegendaUsb
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub BarApriFiltro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarApriFiltro.ItemClick

        ' The dialog receives the form caption; on OK its Filtro string replaces the grid's active
        ' filter, while any other result keeps the current filter.
        Dim eDlg As New ElencoFiltri(Me.Text)
        If eDlg.ShowDialog() = DialogResult.OK Then
            GV.ActiveFilterString = eDlg.Filtro
        End If
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread with the same query as CaricaDati minus TOP 10000, so it can
    ''' return every row. The table travels to the UI thread through e.Result; when the pipe returns
    ''' nothing, Result stays Nothing and the completion handler keeps the current data.
    ''' </summary>
    Private Sub BW_DoWork(ByVal sender As Object,
        ByVal e As System.ComponentModel.DoWorkEventArgs) _
        Handles BW.DoWork
        Try
            ' Do some time-consuming work on this thread.
            Dim qry As String
            If m_StringaSelezione = "*" Then
                qry = "SELECT * FROM LOGGER_USB ORDER BY DATAORA DESC"
            Else
                qry = "SELECT * FROM LOGGER_USB WHERE PC IN (" & m_StringaSelezione & ") ORDER BY DATAORA DESC"
            End If
            Dim p As New ClientPipe
            p.SendRequest("dbFile", qry, New VistaDBParameter() {})
            If p.dt IsNot Nothing Then
                e.Result = p.dt
            Else
                MessageBox.Show(Localizer.Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ScriviLogEx(Name & " BW_DoWork " & ex.Message)
        End Try
    End Sub

    Private Sub BW_RunWorkerCompleted _
        (ByVal sender As System.Object,
         ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
         Handles BW.RunWorkerCompleted
        ' The translated error message replaces the exception text, so the cause is not shown to
        ' the user.
        If e.Error IsNot Nothing Then
            MessageBox.Show(Localizer.Traduzioni.Traduci("work.erroredati", m_LinguaAttiva), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf e.Cancelled = True Then
        Else
            ' The operation finished.
            Try
                'save view
                Dim rowIndex As Integer = GV.FocusedRowHandle
                ' The focused row handle is captured before rebinding and restored only if it
                ' still lies between 0 and RowCount - 1; for example, with row 5 focused and a new
                ' table of 3 rows, the focus is left where the rebind put it. Negative handles are
                ' never restored.
                If e.Result IsNot Nothing Then GC.DataSource = CType(e.Result, DataTable)
                If rowIndex >= 0 AndAlso rowIndex < GV.RowCount Then
                    GV.FocusedRowHandle = rowIndex
                End If
            Catch ex As Exception
                ScriviLogEx("BW_RunWorkerCompleted:  " & ex.Message)
            End Try
        End If
        ' Reached on error, cancellation and success alike, so the indicator shown by the refresh
        ' handler is always cleared once a run ends.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub
End Class
