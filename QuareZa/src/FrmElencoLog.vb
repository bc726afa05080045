' Shows the LOGGER event table in a DevExpress grid, fetched through a named pipe request to
' "dblogger". The constructor first fills the grid synchronously with the newest 1000 rows from
' CaricaPipe. It then starts the BW background worker, which re-runs the same query without the
' row limit and swaps the full table in on completion. The refresh button reuses the same worker.
' The grid layout is restored from Layout\VistaAccessi.xml at construction and written back on
' closing, and toolbar buttons export the grid to Excel, HTML, PDF or text and then open the file.
Imports System.IO
Imports Blog.Localizer

Public Class FrmElencoLog
    ''' <summary>
    ''' Startup folder, used as the initial directory of every export dialog.
    ''' </summary>
    Dim path As String = Application.StartupPath
    Dim NomeFile As String = String.Empty
    Dim dt As DataTable = Nothing

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()
        Try
            ' Export is disabled when uLogEventi is below 2; for example, a value of 1 leaves the
            ' log viewable but not exportable.
            If uLogEventi < 2 Then BarEsporta.Enabled = False
            BarEsci.Caption = Traduzioni.Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Traduzioni.Traduci("common.esporta", m_LinguaAttiva)
            BarCompattaDB.Caption = Traduzioni.Traduci("logfiles.barcompattadb", m_LinguaAttiva)
            BarNuovoDB.Caption = Traduzioni.Traduci("logfiles.barnuovodb", m_LinguaAttiva)
            BarVisualizzaDB.Caption = Traduzioni.Traduci("logfiles.barvisualizzadb", m_LinguaAttiva)
            BarMessaggio.Caption = Traduzioni.Traduci("log.barramessaggio", m_LinguaAttiva)
            colnome.Caption = Traduzioni.Traduci("menu.colarea", m_LinguaAttiva)
            coldataora.Caption = Traduzioni.Traduci("menu.coldataora", m_LinguaAttiva)
            colcategoria.Caption = Traduzioni.Traduci("menu.colcategoria", m_LinguaAttiva)
            coltipo.Caption = Traduzioni.Traduci("menu.coltipo", m_LinguaAttiva)
            colorigine.Caption = Traduzioni.Traduci("menu.colorigine", m_LinguaAttiva)
            colutente.Caption = Traduzioni.Traduci("menu.colutente", m_LinguaAttiva)
            colmessaggio.Caption = Traduzioni.Traduci("menu.colmessaggio", m_LinguaAttiva)
            colnomeadmin.Caption = Traduzioni.Traduci("menu.colnomeadmin", m_LinguaAttiva)
            colidaccesso.Caption = Traduzioni.Traduci("menu.colidaccesso", m_LinguaAttiva)
            colisallarme.Caption = Traduzioni.Traduci("menu.colisallarme", m_LinguaAttiva)

            BarTesto.Caption = Traduzioni.Traduci("ideventi.bartesto.text", m_LinguaAttiva)
            BarApriFiltro.Caption = Traduzioni.Traduci("menu.aprifiltro", m_LinguaAttiva)
            BarEsci.Hint = Traduzioni.Traduci("common.esci.hint", m_LinguaAttiva)
            BarEsporta.Hint = Traduzioni.Traduci("common.esporta.hint", m_LinguaAttiva)
            BarRefresh.Hint = Traduzioni.Traduci("logfiles.barrefresh.hint", m_LinguaAttiva)
            BarCompattaDB.Hint = Traduzioni.Traduci("logfiles.barcompattadb.hint", m_LinguaAttiva)
            BarNuovoDB.Hint = Traduzioni.Traduci("logfiles.barnuovodb.hint", m_LinguaAttiva)
            BarVisualizzaDB.Hint = Traduzioni.Traduci("logfiles.barvisualizzadb.hint", m_LinguaAttiva)

            BarMan.LargeIcons = True

            ' The folder is created here even when no saved layout exists yet, so the save in
            ' FormClosing has a place to write.
            If (Directory.Exists(Application.StartupPath + "\Layout")) = False Then
                Directory.CreateDirectory(Application.StartupPath + "\Layout")
            End If
            If (File.Exists(Application.StartupPath + "\Layout\VistaAccessi.xml")) = True Then
                GV.RestoreLayoutFromXml(Application.StartupPath + "\Layout\VistaAccessi.xml")
            End If

            ' The quick limited load runs first so the grid has data at once, and the worker later
            ' replaces it with the full table. An exception in the captions or the layout restore
            ' skips both loads, since they sit in the same Try.
            CaricaPipe()
            If BW.IsBusy <> True Then
                ' Start the asynchronous operation.
                BW.RunWorkerAsync()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ScriviLogEx(Name + " New " + ex.Message)
        End Try
    End Sub

    Private Sub CaricaPipe()
        Try
            Dim strsql As String
            ' "*" selects all machines. Any other value is pasted verbatim between the
            ' parentheses, so it must already be a comma-separated SQL list, for example
            ' 'PC1','PC2'.
            If m_StringaSelezione = "*" Then
                strsql = "SELECT TOP 1000 * FROM LOGGER ORDER BY DATAORA DESC"
            Else
                strsql = "SELECT TOP 1000 * FROM LOGGER WHERE PC IN (" & m_StringaSelezione & ") ORDER BY DATAORA DESC"
            End If

            Dim p As New ClientPipe
            p.SendRequest("dblogger", strsql)

            ' A Nothing table means the pipe request gave no result, and the grid keeps whatever
            ' DataSource it already had.
            If p.dt IsNot Nothing Then
                GC.DataSource = p.dt
            Else
                MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ScriviLogEx(Name + " CaricaPipe " + ex.Message)
        End Try
    End Sub

    Private Sub BarEsci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick
        Me.Close()
    End Sub

    Private Sub FrmElencoLog_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub FrmElencoLog_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This writes to the same file the constructor restores from, so column order, widths and
        ' grouping carry over to the next opening.
        GV.SaveLayoutToXml(Application.StartupPath + "\Layout\VistaAccessi.xml")
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    Private Sub BarExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"
        If xSFD.ShowDialog() = DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            ' Process.Start on the file name opens it with the application associated with its
            ' extension. The other export handlers follow the same pattern.
            Process.Start(xSFD.FileName)

        End If
    End Sub

    Private Sub BarHtml_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"
        If xSFD.ShowDialog() = DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            Process.Start(xSFD.FileName)

        End If
    End Sub

    Private Sub BarPdf_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*.pdf"
        If xSFD.ShowDialog() = DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            Process.Start(xSFD.FileName)

        End If
    End Sub

    Private Sub BarTesto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarTesto.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*.txt"
        If xSFD.ShowDialog() = DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            Process.Start(xSFD.FileName)

        End If
    End Sub

    Private Sub BarRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' The loading indicator is shown even when the worker is already busy, and the running
        ' job's completion handler hides it.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        If BW.IsBusy <> True Then
            ' Start the asynchronous operation.
            BW.RunWorkerAsync()
        End If
    End Sub

    Private Sub BarLegenda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLegenda.ItemClick
        Dim l As New FrmLegendaLogEventi
        l.ShowDialog()
        l.Dispose()
    End Sub

    Private Sub BarApriFiltro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarApriFiltro.ItemClick
        ' The form caption is passed to the filter dialog. On OK its string replaces the grid's
        ' active filter; on cancel the current filter is left untouched.
        Dim f As New ElencoFiltri(Text)
        If f.ShowDialog() = DialogResult.OK Then
            GV.ActiveFilterString = f.Filtro
        End If
    End Sub

#Region "BW"

    ''' <summary>
    ''' Runs on a thread-pool thread and does not touch the grid; it only hands the table back
    ''' through e.Result. Unlike CaricaPipe, the query has no TOP limit, so this loads the whole
    ''' log.
    ''' </summary>
    Private Sub BW_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW.DoWork
        Try
            Dim strsql As String
            If m_StringaSelezione = "*" Then
                strsql = "SELECT * FROM LOGGER ORDER BY DATAORA DESC"
            Else
                strsql = "SELECT * FROM LOGGER WHERE PC IN (" & m_StringaSelezione & ") ORDER BY DATAORA DESC"
            End If

            Dim p As New ClientPipe
            p.SendRequest("dblogger", strsql)

            If p.dt IsNot Nothing Then
                ' When the pipe returns no table, e.Result stays Nothing. The completion handler
                ' then keeps the rows already shown.
                e.Result = p.dt
            Else
                MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If

        Catch ex As Exception
            ' Exceptions are caught here, so they do not reach RunWorkerCompleted as e.Error. The
            ' completion handler sees a Nothing result instead and keeps the current rows.
            MessageBox.Show(ex.Message)
            ScriviLogEx(Name + " BW_DoWork " + ex.Message)
        End Try
    End Sub

    Private Sub BW_RunWorkerCompleted(ByVal sender As Object,
                                ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted
        If e.Error IsNot Nothing Then

            ' Reached only when an exception escapes DoWork's own Catch block.
            MessageBox.Show(Traduzioni.Traduci("work.erroredati", m_LinguaAttiva), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf e.Cancelled = True Then
        Else
            ' Dati caricati 
            Try
                ' The focused handle is read before rebinding because replacing the DataSource can
                ' move the focus.
                Dim idRiga As Integer = GV.FocusedRowHandle
                If e.Result IsNot Nothing Then GC.DataSource = CType(e.Result, DataTable)

                'ripristino riga attiva
                If idRiga >= 0 AndAlso idRiga < GV.RowCount Then
                    'seconda pezza 
                    GV.FocusedRowHandle = -1
                    ' Setting -1 first makes the assignment of idRiga a real change, even when the
                    ' grid already holds that handle. The focus is restored only when the old
                    ' handle still falls inside the new row count. For example, idRiga 5 with 3
                    ' rows after the reload leaves the focus wherever the grid placed it.
                    GV.FocusedRowHandle = idRiga
                End If

            Catch ex As Exception
                ScriviLogEx("BW_RunWorkerCompleted:  " & ex.Message)
            End Try
        End If
        ' Sits outside the If, so the indicator is hidden after success, error or cancellation
        ' alike.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub
#End Region

End Class
