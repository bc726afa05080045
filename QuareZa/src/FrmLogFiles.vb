' Shows rows of the LOGGER table, fetched from a server through a ClientPipe request, in a
' DevExpress grid that can be filtered and exported to Excel, HTML, PDF or text. The constructor
' translates captions, restores the saved grid layout, and loads up to 10000 of the newest rows
' synchronously. It then starts the BackgroundWorker BW, which fetches every matching row, and
' RunWorkerCompleted swaps that table into the grid. Both queries filter on m_StringaSelezione,
' where "*" means no filter. The grid layout is written back to the same XML file when the form
' closes.
Imports System.ComponentModel
Imports VistaDB.Provider
Imports QuareZa.ClientPipe
Imports System.IO
Imports Blog.Localizer.Traduzioni
Imports Blog.Localizer
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraPrinting

Public Class FrmLogFiles
    ''' <summary>
    ''' Startup folder, used as the starting directory of every export save dialog.
    ''' </summary>
    Dim path As String = Application.StartupPath

    Dim NomeFile As String = String.Empty

    Dim Dt As DataTable = Nothing


    Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Try
            ' Add any initialization after the InitializeComponent() call.
            If uLogFiles < 2 Then
                ' Export stays enabled only when uLogFiles is 2 or more; a value of 0 or 1 leaves
                ' the export menu greyed out.
                BarEsporta.Enabled = False

            End If

            ' Each caption and hint is looked up by key in the language held in m_LinguaAttiva.
            BarEsci.Caption = Blog.Localizer.Traduzioni.Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Blog.Localizer.Traduzioni.Traduci("common.esporta", m_LinguaAttiva)

            BarCompattaDB.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.barcompattadb", m_LinguaAttiva)
            BarNuovoDB.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.barnuovodb", m_LinguaAttiva)
            BarVisualizzaDB.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.barvisualizzadb", m_LinguaAttiva)
            BarMessaggio.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.barmessaggio", m_LinguaAttiva)
            BarApriFiltro.Caption = Blog.Localizer.Traduzioni.Traduci("menu.aprifiltro", m_LinguaAttiva)

            colorigine.Caption = Blog.Localizer.Traduzioni.Traduci("visualizzatorearchivi.colorigine", m_LinguaAttiva)
            coldataora.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.coldataora", m_LinguaAttiva)
            colcategoria.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.colcategoria", m_LinguaAttiva)
            coltipo.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.coltipo", m_LinguaAttiva)
            colutente.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.colutente", m_LinguaAttiva)
            colmessaggio.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.colmessaggio", m_LinguaAttiva)

            colnome_admin.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.colnome_admin", m_LinguaAttiva)
            colidaccesso.Caption = Blog.Localizer.Traduzioni.Traduci("logfiles.colidaccesso", m_LinguaAttiva)

            BarTesto.Caption = Blog.Localizer.Traduzioni.Traduci("ideventi.bartesto.text", m_LinguaAttiva)

            BarEsci.Hint = Blog.Localizer.Traduzioni.Traduci("common.esci.hint", m_LinguaAttiva)
            BarEsporta.Hint = Blog.Localizer.Traduzioni.Traduci("common.esporta.hint", m_LinguaAttiva)

            BarRefresh.Hint = Blog.Localizer.Traduzioni.Traduci("logfiles.barrefresh.hint", m_LinguaAttiva)

            BarCompattaDB.Hint = Blog.Localizer.Traduzioni.Traduci("logfiles.barcompattadb.hint", m_LinguaAttiva)
            BarNuovoDB.Hint = Blog.Localizer.Traduzioni.Traduci("logfiles.barnuovodb.hint", m_LinguaAttiva)
            BarVisualizzaDB.Hint = Blog.Localizer.Traduzioni.Traduci("logfiles.barvisualizzadb.hint", m_LinguaAttiva)

            BarMan.LargeIcons = True

            ' The Layout folder is created here so that the SaveLayoutToXml call in FormClosing
            ' always has a directory to write into.
            If Not Directory.Exists(Application.StartupPath & "\Layout") Then

                Directory.CreateDirectory(Application.StartupPath & "\Layout")

            End If

            ' On the first run there is no saved layout, so the grid keeps its designer layout
            ' until the form is closed once.
            If File.Exists(Application.StartupPath & "\Layout\VistaGrigliaFiles.xml") = True Then
                GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\VistaGrigliaFiles.xml")
            End If

            ' The capped synchronous load runs first so the grid has data before the full,
            ' uncapped fetch started below finishes.
            CaricaDati()

            ' RunWorkerAsync throws if the worker is already running, hence the IsBusy check here
            ' and in BarRefresh.
            If BW.IsBusy <> True Then

                ' Start the asynchronous operation.
                BW.RunWorkerAsync()

            End If

        Catch ex As Exception

            ' A failure anywhere above is shown and logged, but construction still completes, so
            ' the form may open with partial captions or no data.
            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " New " & ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' m_StringaSelezione is pasted verbatim inside IN (...), so it must already be a
    ''' comma-separated list of SQL literals such as 'A','B'. The request goes out as "dbFile" with
    ''' an empty parameter array. When the pipe returns no table, an error is shown and the grid
    ''' keeps its current source.
    ''' </summary>
    Private Sub CaricaDati()
        Dim SQL_string As String = ""
        If m_StringaSelezione = "*" Then
            SQL_string = "select TOP 10000 * from LOGGER order by DATAORA DESC"

        Else
            SQL_string = "select TOP 10000 * from LOGGER WHERE PC IN (" & m_StringaSelezione & ") order by DATAORA DESC"

        End If

        Dim myPipe As New ClientPipe

        '*** Invio della richiesta al server ***
        myPipe.SendRequest("dbFile", SQL_string, New VistaDBParameter() {})

        If myPipe.dt IsNot Nothing = True Then

            GC.DataSource = myPipe.dt

        Else
            MessageBox.Show(Traduci("viewer.pipe.error", m_LinguaAttiva))

        End If

    End Sub

    ''' <summary>
    ''' Saving to the file the constructor restores from carries the user's column arrangement over
    ''' to the next time the form opens.
    ''' </summary>
    Private Sub FrmLogFiles_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\VistaGrigliaFiles.xml")

        'Rilascio della memoria allocata
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()

    End Sub

    Private Sub FrmLogFiles_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub BarExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick

        ' All four export handlers share this pattern: the dialog opens in the startup folder, the
        ' grid view is written to the chosen file, and Process.Start opens it with the program
        ' associated with its extension. Cancelling the dialog exports nothing.
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"

        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then

            GV.ExportToXlsx(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If

    End Sub

    Private Sub BarHtml_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick

        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"

        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then

            GV.ExportToHtml(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)

        End If
    End Sub

    Private Sub BarPdf_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*.pdf"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then

            GV.ExportToPdf(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If

    End Sub
    Private Sub BarTesto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarTesto.ItemClick

        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*.txt"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then

            GV.ExportToText(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If

    End Sub

    Private Sub BarEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick

        Me.Close()

    End Sub

    Private Sub BarRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick

        ' The loading item is shown before the worker starts and hidden at the end of
        ' BW_RunWorkerCompleted. If a job is already running, this click only shows the item, and
        ' the running job hides it.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        If BW.IsBusy <> True Then

            ' Start the asynchronous operation.
            BW.RunWorkerAsync()

        End If

    End Sub

    Private Sub GC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.Click


    End Sub

    Private Sub BarAllarmi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAllarmi.ItemClick

    End Sub

    Private Sub BarLegenda_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLegenda.ItemClick
        ' Dispose is called explicitly because a form shown with ShowDialog is not disposed when
        ' it closes.
        Dim oFrm As New FrmLegendaFiles
        oFrm.ShowDialog()
        oFrm.Dispose()
    End Sub

    Private Sub BarApriFiltro_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarApriFiltro.ItemClick
        ' The form title is passed to ElencoFiltri. On OK, the returned filter string replaces
        ' whatever filter the grid had.
        Dim oFrm As New ElencoFiltri(Me.Text)
        If oFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ActiveFilterString = oFrm.Filtro
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and uses the same query as CaricaDati without TOP 10000, so it
    ''' returns every matching row. Exceptions inside the Try are shown and logged here. They reach
    ''' RunWorkerCompleted as a normal completion with e.Result left Nothing, not through e.Error.
    ''' </summary>
    Private Sub BW_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BW.DoWork
        Try
            Dim SQL_string As String = ""
            If m_StringaSelezione = "*" Then
                SQL_string = "SELECT * FROM LOGGER ORDER BY DATAORA DESC"

            Else
                SQL_string = "SELECT * FROM LOGGER WHERE PC IN (" & m_StringaSelezione & ") ORDER BY DATAORA DESC"

            End If

            Dim myPipe As New ClientPipe

            '*** Invio della richiesta al server ***
            myPipe.SendRequest("dbFile", SQL_string, New VistaDBParameter() {})

            If myPipe.dt IsNot Nothing = True Then

                ' Handing the table back through e.Result lets RunWorkerCompleted bind it on the
                ' UI thread.
                e.Result = myPipe.dt


            Else

                MessageBox.Show(Traduci("viewer.pipe.error", m_LinguaAttiva))

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " BW_DoWork " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. Error and cancellation leave the grid untouched, and the
    ''' success path rebinds the grid.
    ''' </summary>
    Private Sub BW_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted
        ' First, handle the case where an exception was thrown.
        If (e.Error IsNot Nothing) Then
            MessageBox.Show(Traduci("work.erroredati", m_LinguaAttiva), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf e.Cancelled = True Then

        Else

            Try
                'Se il grid ha già scelto una riga devo mantenerla attiva
                Dim oIndex = GV.FocusedRowHandle
                ' When the pipe returned no table, e.Result is Nothing and the rows shown stay.
                If e.Result IsNot Nothing Then GC.DataSource = CType(e.Result, DataTable)
                ' The saved handle is restored only if it still points inside the new row set. For
                ' example, handle 42 with 30 rows after the refresh leaves focus where the grid
                ' puts it by default.
                If oIndex >= 0 AndAlso oIndex < GV.RowCount Then

                    GV.FocusedRowHandle = oIndex

                End If

            Catch ex As Exception

                ScriviLogEx("BW_RunWorkerCompleted:  " & ex.Message)

            End Try

        End If
        ' Placed outside the If so the loading item is hidden after an error, a cancellation or a
        ' success alike.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub
End Class
