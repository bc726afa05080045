' Shows rows of the LOGGER table, newest DATAORA first, fetched through a ClientPipe request, with
' export, filtering and refresh. The constructor translates the captions, restores the saved grid
' layout and calls CaricaDati, which loads at most 1000 rows synchronously. Refresh starts the BW
' worker, whose DoWork runs the same query without the row limit; RunWorkerCompleted binds the
' result and keeps the focused row where it can. Both queries read Globals.m_StringaSelezione to
' limit rows by PC. The layout XML restored at startup is written back on every close.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports VistaDB.Provider
Imports System.IO
Imports System.ComponentModel
Imports Blog.Localizer

Public Class FrmElencoFails
    ''' <summary>
    ''' Starting folder for the save dialog in all four export handlers.
    ''' </summary>
    Dim path As String = Application.StartupPath
    Dim NomeFile As String = String.Empty
    Dim dt As DataTable = Nothing

    Sub New()
        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Values of Globals.uLogFails below 2 disable the export menu: 1 disables it, while 2 or
        ' higher leaves it enabled.
        If Globals.uLogFails < 2 Then
            BarEsporta.Enabled = False
        End If
        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Try
            BarEsci.Caption = Traduzioni.Traduci("common.esci", Globals.m_LinguaAttiva)
            BarEsporta.Caption = Traduzioni.Traduci("common.esporta", Globals.m_LinguaAttiva)
            BarCompattaDB.Caption = Traduzioni.Traduci("logfiles.barcompattadb", Globals.m_LinguaAttiva)
            BarNuovoDB.Caption = Traduzioni.Traduci("logfiles.barnuovodb", Globals.m_LinguaAttiva)
            BarVisualizzaDB.Caption = Traduzioni.Traduci("logfiles.barvisualizzadb", Globals.m_LinguaAttiva)
            BarMessaggio.Caption = Traduzioni.Traduci("logfail.barmessaggio", Globals.m_LinguaAttiva)
            coldataora.Caption = Traduzioni.Traduci("menu.coldataora", Globals.m_LinguaAttiva)
            colcategoria.Caption = Traduzioni.Traduci("menu.colcategoria", Globals.m_LinguaAttiva)
            coltipo.Caption = Traduzioni.Traduci("menu.coltipo", Globals.m_LinguaAttiva)
            colorigine.Caption = Traduzioni.Traduci("menu.colorigine", Globals.m_LinguaAttiva)
            colutente.Caption = Traduzioni.Traduci("menu.colutente", Globals.m_LinguaAttiva)
            colmessaggio.Caption = Traduzioni.Traduci("menu.colmessaggio", Globals.m_LinguaAttiva)
            colnomeadmin.Caption = Traduzioni.Traduci("menu.colnomeadmin", Globals.m_LinguaAttiva)
            colidaccesso.Caption = Traduzioni.Traduci("menu.colidaccesso", Globals.m_LinguaAttiva)
            colisallarme.Caption = Traduzioni.Traduci("menu.colisallarme", Globals.m_LinguaAttiva)
            BarTesto.Caption = Traduzioni.Traduci("ideventi.bartesto.text", Globals.m_LinguaAttiva)
            BarApriFiltro.Caption = Traduzioni.Traduci("menu.aprifiltro", Globals.m_LinguaAttiva)
            'hint
            BarEsci.Hint = Traduzioni.Traduci("common.esci.hint", Globals.m_LinguaAttiva)
            BarEsporta.Hint = Traduzioni.Traduci("common.esporta.hint", Globals.m_LinguaAttiva)
            BarRefresh.Hint = Traduzioni.Traduci("logfiles.barrefresh.hint", Globals.m_LinguaAttiva)
            BarCompattaDB.Hint = Traduzioni.Traduci("logfiles.barcompattadb.hint", Globals.m_LinguaAttiva)
            BarNuovoDB.Hint = Traduzioni.Traduci("logfiles.barnuovodb.hint", Globals.m_LinguaAttiva)
            BarVisualizzaDB.Hint = Traduzioni.Traduci("logfiles.barvisualizzadb.hint", Globals.m_LinguaAttiva)
            BarMan.LargeIcons = True
            ' The Layout folder is created here so that the save in FormClosing always has a
            ' folder to write into.
            If Not Directory.Exists(Application.StartupPath & "\Layout") Then
                Directory.CreateDirectory(Application.StartupPath & "\Layout")
            End If
            ' On first run no layout file exists yet, so the grid keeps its designer layout.
            If File.Exists(Application.StartupPath & "\Layout\VistaFail.xml") Then
                GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\VistaFail.xml")
            End If
            ' The first load runs on the UI thread inside the constructor, so the form does not
            ' appear until the pipe request returns.
            CaricaDati()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Globals.ScriviLogEx(Name & " New " & ex.Message)
        End Try
    End Sub

    Private Sub CaricaDati()
        Try

            Dim call_query As String
            ' "*" means no PC filter. Any other value is pasted verbatim inside IN (...), so it
            ' must already be a comma-separated list of SQL literals. For example, 'A','B' gives
            ' WHERE PC IN ('A','B').
            If Globals.m_StringaSelezione = "*" Then
                call_query = "SELECT TOP 1000 * FROM LOGGER ORDER BY DATAORA DESC"
            Else
                call_query = "SELECT TOP 1000 * FROM LOGGER WHERE PC IN (" + Globals.m_StringaSelezione + ") ORDER BY DATAORA DESC"
            End If
            ' Results are read from c.dt after SendRequest returns, with an empty parameter array.
            ' Nothing means the request failed, and the grid keeps whatever it showed before.
            Dim c As New ClientPipe
            c.SendRequest("dbFail", call_query, New VistaDBParameter() {})

            If Not c.dt Is Nothing Then
                GC.DataSource = c.dt
            Else

                MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", Globals.m_LinguaAttiva))
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message)
            Globals.ScriviLogEx(Name & " CaricaPipe " & ex.Message)
        End Try
    End Sub

    Private Sub BarEsci_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarEsci.ItemClick
        Me.Close()
    End Sub


    Private Sub FrmElencoFails_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub FrmElencoFails_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The layout is saved on every close, including any column changes the user made, and is
        ' restored by the constructor next time.
        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\VistaFail.xml")
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()

    End Sub
    Private Sub BarExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarExcel.ItemClick
        ' The four export handlers share one pattern. Cancelling the dialog does nothing; on OK
        ' the grid is written to the chosen file, which Process.Start then opens with its
        ' associated program.
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"
        If xSFD.ShowDialog() = DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarHtml_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarHtml.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"
        If xSFD.ShowDialog() = DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarPdf_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*.pdf"
        If xSFD.ShowDialog() = DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarTesto_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarTesto.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*.txt"
        If xSFD.ShowDialog() = DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' The loading indicator is shown before the busy check. If a load is already running, that
        ' run's completion handler hides it.
        BarCaricamento.Visibility = BarItemVisibility.Always
        If Not BW.IsBusy Then
            BW.RunWorkerAsync()
        End If
    End Sub
    Private Sub BarApriFiltro_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarApriFiltro.ItemClick

        ' The dialog receives this form's caption. Only OK replaces the active filter string;
        ' cancelling leaves the current filter in place.
        Dim frm As New ElencoFiltri(Me.Text)
        If frm.ShowDialog() = DialogResult.OK Then
            Me.GV.ActiveFilterString = frm.Filtro
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It differs from CaricaDati by having no TOP 1000 limit and by
    ''' sending the request name in lower case. Exceptions are caught here, so e.Error reaches the
    ''' completion handler only for errors outside this Try.
    ''' </summary>
    Private Sub BW_DoWork(sender As Object, e As DoWorkEventArgs) Handles BW.DoWork
        Try

            Dim call_query As String
            If Globals.m_StringaSelezione = "*" Then
                call_query = "SELECT * FROM LOGGER ORDER BY DATAORA DESC"
            Else
                call_query = "SELECT * FROM LOGGER WHERE PC IN (" + Globals.m_StringaSelezione + ") ORDER BY DATAORA DESC"
            End If
            Dim c As New ClientPipe
            c.SendRequest("dbfail", call_query, New VistaDBParameter() {})

            If Not c.dt Is Nothing Then
                ' When no table comes back, e.Result stays Nothing, and the completion handler
                ' then keeps the rows already shown.
                e.Result = c.dt
            Else

                ' The message box is raised from the worker thread, and the completion handler
                ' still runs afterwards with no result.
                MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", Globals.m_LinguaAttiva))
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message)
            Globals.ScriviLogEx(Name & " BW_DoWork " & ex.Message)
        End Try
    End Sub

    Private Sub BW_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MessageBox.Show(Traduzioni.Traduci("work.erroredati", Globals.m_LinguaAttiva), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not e.Cancelled Then
            Try
                ' The focused row handle is captured before rebinding. It is restored only while
                ' it is still inside the new row count: with focus on row 5 and a new table of 3
                ' rows, the focus is not restored.
                Dim numriga As Integer = GV.FocusedRowHandle
                If e.Result IsNot Nothing Then GC.DataSource = CType(e.Result, DataTable)
                If numriga >= 0 AndAlso numriga < GV.RowCount Then
                    GV.FocusedRowHandle = numriga
                End If
            Catch ex As Exception
                Globals.ScriviLogEx("BW_RunWorkerCompleted:  " & ex.Message)
            End Try
        End If
        ' Reached on every path, including errors and cancellation, so the indicator shown at
        ' refresh is always hidden again.
        BarCaricamento.Visibility = BarItemVisibility.Never

    End Sub

    Private Sub BarCaricamento_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarCaricamento.ItemClick

    End Sub
End Class
