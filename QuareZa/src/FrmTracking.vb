Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports VistaDB.Provider
Imports Blog.Localizer
Public Class FrmTracking

    ' * COMPONENTI E VARIABILI" 
    Private path As String = Application.StartupPath

    Private DT As DataTable = New DataTable

    ''' <summary>
    ''' Same sequence as the SysLog form: translated captions, restored layout, a synchronous first
    ''' batch of rows, then the full background load.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Try
            ' Export needs uLogProcessi of 2 or more. CaricaPermessi disables the menu item only
            ' at 0, so a value of 1 opens the form without export.
            If uLogProcessi < 2 Then
                BarEsporta.Enabled = False
            End If
            BarEsci.Caption = Traduzioni.Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Traduzioni.Traduci("common.esporta", m_LinguaAttiva)
            BarCompattaDB.Caption = Traduzioni.Traduci("logfiles.barcompattadb", m_LinguaAttiva)
            BarNuovoDB.Caption = Traduzioni.Traduci("logfiles.barnuovodb", m_LinguaAttiva)
            BarVisualizzaDB.Caption = Traduzioni.Traduci("logfiles.barvisualizzadb", m_LinguaAttiva)
            BarMessaggio.Caption = Traduzioni.Traduci("logtrack.messaggio", m_LinguaAttiva)
            BarInfo.Caption = Traduzioni.Traduci("logtrack.g1", m_LinguaAttiva)
            BarApriFiltro.Caption = Traduzioni.Traduci("menu.aprifiltro", m_LinguaAttiva)
            BarEsci.Hint = Traduzioni.Traduci("common.esci.hint", m_LinguaAttiva)
            BarEsporta.Hint = Traduzioni.Traduci("common.esporta.hint", m_LinguaAttiva)
            BarRefresh.Hint = Traduzioni.Traduci("logfiles.barrefresh.hint", m_LinguaAttiva)
            BarCompattaDB.Hint = Traduzioni.Traduci("logfiles.barcompattadb.hint", m_LinguaAttiva)
            BarNuovoDB.Hint = Traduzioni.Traduci("logfiles.barnuovodb.hint", m_LinguaAttiva)
            BarVisualizzaDB.Hint = Traduzioni.Traduci("logfiles.barvisualizzadb.hint", m_LinguaAttiva)
            colEVENT_ID.Caption = Traduzioni.Traduci("logtrack.idevento", m_LinguaAttiva)
            colPC.Caption = Traduzioni.Traduci("logtrack.pc", m_LinguaAttiva)
            colDATAORA.Caption = Traduzioni.Traduci("logtrack.dataora", m_LinguaAttiva)
            colDATA_INSERIMENTO.Caption = Traduzioni.Traduci("logtrack.datainsert", m_LinguaAttiva)
            colMESSAGGIO.Caption = Traduzioni.Traduci("logtrack.descrizione", m_LinguaAttiva)
            colNOME_ADMIN.Caption = Traduzioni.Traduci("logtrack.nomeadmin", m_LinguaAttiva)
            colORIGINE_UTENTE.Caption = Traduzioni.Traduci("logtrack.origine.utente", m_LinguaAttiva)
            colORIGINE_DOMINIO.Caption = Traduzioni.Traduci("logtrack.origine.dominio", m_LinguaAttiva)
            colORIGINE_ID.Caption = Traduzioni.Traduci("logtrack.origine.id", m_LinguaAttiva)
            colTARGET_UTENTE.Caption = Traduzioni.Traduci("logtrack.target.utente", m_LinguaAttiva)
            colTARGET_DOMINIO.Caption = Traduzioni.Traduci("logtrack.target.dominio", m_LinguaAttiva)
            colPROCESSO_ID.Caption = Traduzioni.Traduci("logtrack.processo.id", m_LinguaAttiva)
            colPROCESSO_NOME.Caption = Traduzioni.Traduci("logtrack.processo.nome", m_LinguaAttiva)
            colPROCESSO_TOKEN.Caption = Traduzioni.Traduci("logtrack.processo.token", m_LinguaAttiva)
            colCREAZIONE_ID.Caption = Traduzioni.Traduci("logtrack.creazione.id", m_LinguaAttiva)
            colCREAZIONE_NOME.Caption = Traduzioni.Traduci("logtrack.creazione.nome", m_LinguaAttiva)
            colCREAZIONE_ESEGUIBILE.Caption = Traduzioni.Traduci("logtrack.creazione.eseguibile", m_LinguaAttiva)
            ' The title uses the same key that ApriForm uses for "ProcessTrack", so the form's own
            ' text matches the tab title. BarApriFiltro also passes this text to ElencoFiltri.
            Me.Text = Traduzioni.Traduci("gestione.bartrack", m_LinguaAttiva)
            If Not System.IO.Directory.Exists(Application.StartupPath & "\Layout") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\Layout")
            End If
            ' On the first opening no saved layout exists yet, and the designer layout is kept.
            If System.IO.File.Exists(Application.StartupPath & "\Layout\VistaGrigliaTrack.xml") Then
                GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\VistaGrigliaTrack.xml")
            End If
            ' Sorting saved in the layout is dropped after the restore, so rows appear in the
            ' query's DATAORA DESC order.
            GV.ClearSorting()
            ' The 10000 newest rows are bound at once, then the worker replaces them with the full
            ' table.
            CaricaDati()
            If Not BW.IsBusy Then
                BW.RunWorkerAsync()
            End If
            ' Set last, so it is skipped if any earlier step throws.
            BarMan.LargeIcons = True
        Catch ex As Exception
            ' The error is shown and logged, and the form is still built. A failure before the
            ' worker starts leaves only the synchronous rows, or none at all.
            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " New " & ex.Message)
        End Try
    End Sub

#Region " Routines "

    Private Sub CaricaDati()
        Dim sqlread As String = ""
        ' "*" selects every machine. Otherwise the selection is pasted as is into IN (...), so it
        ' must already be a comma-separated list of SQL values.
        If (m_StringaSelezione = "*") Then
            sqlread = "select TOP 10000 * from LOGGER order by DATAORA DESC"
        Else
            sqlread = "select TOP 10000 * from LOGGER WHERE PC IN (" + m_StringaSelezione + ") order by DATAORA DESC"
        End If
        Dim p As New ClientPipe
        ' Same LOGGER query text as the SysLog form, sent with "dbTracking" as the first argument.
        ' The answer is read from p.dt after the call returns.
        p.SendRequest("dbTracking", sqlread, New VistaDBParameter() {})
        If p.dt IsNot Nothing Then
            GC.DataSource = p.dt
        Else
            ' On failure the grid stays without a data source until a background load succeeds.
            MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
        End If

    End Sub

#End Region


    ' * ********************************* EVENTI *********************************** 
    Private Sub FrmTracking_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub BarEsci_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarEsci.ItemClick
        Me.Close()
    End Sub

    Private Sub FrmTracking_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saves the column layout that the constructor restores on the next opening.
        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\VistaGrigliaTrack.xml")
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    Private Sub BarExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarExcel.ItemClick
        ' xSFD is shared by the four export handlers, so each one resets InitialDirectory and
        ' Filter before opening it.
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"
        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            ' The exported file is opened with the application registered for its extension.
            ' Cancel skips both the export and the opening.
            Process.Start(xSFD.FileName)
        End If
    End Sub
    Private Sub BarHtml_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarHtml.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"
        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub


    Private Sub BarPdf_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*.pdf"
        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub
    Private Sub BarTesto_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarTesto.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*.txt"
        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' Shown even when the worker is busy. The run in progress hides it when it completes.
        BarCaricamento.Visibility = BarItemVisibility.Always

        If Not BW.IsBusy Then
            BW.RunWorkerAsync()
        End If

    End Sub

    Private Sub BarApriFiltro_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarApriFiltro.ItemClick
        ' The filter is applied only when ElencoFiltri closes with OK. Otherwise the current
        ' filter stays.
        Dim f As New ElencoFiltri(Me.Text)
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.GV.ActiveFilterString = f.Filtro
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread and loads every matching row, with no TOP limit.
    ''' </summary>
    Private Sub BW_DoWork(sender As Object, e As DoWorkEventArgs) Handles BW.DoWork
        Try
            Dim Sqlread As String

            If (m_StringaSelezione = "*") Then
                Sqlread = "SELECT * FROM LOGGER ORDER BY DATAORA DESC"
            Else
                Sqlread = "SELECT * FROM LOGGER WHERE PC IN (" + m_StringaSelezione + ") ORDER BY DATAORA DESC"
            End If
            Dim p As New ClientPipe
            p.SendRequest("dbTracking", Sqlread, New VistaDBParameter() {})
            If p.dt IsNot Nothing Then
                e.Result = p.dt
            Else
                ' Unlike the SysLog form, a missing table is raised as an exception, so the
                ' failure reaches the completed handler.
                Throw New Exception(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
        Catch ex As Exception
            ScriviLogEx(Me.Name & " BW_DoWork " & ex.Message)
            ' After logging, the rethrow makes BackgroundWorker pass the exception as e.Error, and
            ' BW_RunWorkerCompleted then shows the "work.erroredati" message.
            Throw
        End Try


    End Sub

    Private Sub BW_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            ' È stato generato un errore durante il caricamento dei dati
            MessageBox.Show(Traduzioni.Traduci("work.erroredati", m_LinguaAttiva), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf e.Cancelled Then
            ' Il task asincrono è stato annullato
        Else
            ' No Nothing check on e.Result is needed on this path, because BW_DoWork throws
            ' whenever it has no table.
            Try
                '' Salva la riga selezionata prima di modificare la DataSource
                Dim ri As Integer = GV.FocusedRowHandle

                ' Associa i nuovi dati al controllo GridControl
                GC.DataSource = CType(e.Result, DataTable)

                ' Ripristina il focus sulla riga salvata, se ancora valida
                If ri >= 0 AndAlso ri < GV.RowCount Then
                    ' Forza il ripristino della selezione
                    GV.FocusedRowHandle = -1
                    ' Focus is first set to -1, so assigning ri is always a real change even if
                    ' the grid already kept that handle. Restoring goes by position, so with newer
                    ' rows on top the handle may point at a different record.
                    GV.FocusedRowHandle = ri
                End If

            Catch ex As Exception
                ' Errors while rebinding are only logged, and the user sees no message.
                ScriviLogEx("BW_RunWorkerCompleted:  " & ex.Message)

            End Try
        End If

        ' Hidden on every outcome, error and cancellation included.
        BarCaricamento.Visibility = BarItemVisibility.Never

    End Sub

End Class
