Imports System.ComponentModel
Imports System.IO
Imports System.Xml
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport
Imports DevExpress.XtraExport.Xls
Imports DevExpress.XtraGrid
Imports DevExpress.Data.Filtering
Imports VistaDB.Provider
Imports Blog.Localizer

''' <summary>
''' Form that shows the LOGGER audit table in a grid, loading data through ClientPipe requests and
''' exporting the grid to Excel, HTML, PDF or text.
''' </summary>
Public Class FrmLogSql


    ''' <summary>
    ''' Startup folder of the application, used as the starting folder of every export save dialog.
    ''' </summary>
    Dim path As String = Application.StartupPath()
    Dim NomeFile As String = String.Empty

    Dim data As DataTable = Nothing

    Dim DT As New DataTable

    Public Sub New()

        InitializeComponent()

        Try
            ' With a uLogSql level below 2 the export menu stays disabled, so none of the four
            ' export handlers can be reached.
            If uLogSql < 2 Then
                BarEsporta.Enabled = False
            End If

            BarEsci.Caption = Traduzioni.Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Traduzioni.Traduci("common.esporta", m_LinguaAttiva)
            BarCompattaDB.Caption = Traduzioni.Traduci("logfiles.barcompattadb", m_LinguaAttiva)
            BarNuovoDB.Caption = Traduzioni.Traduci("logfiles.barnuovodb", m_LinguaAttiva)
            BarVisualizzaDB.Caption = Traduzioni.Traduci("logfiles.barvisualizzadb", m_LinguaAttiva)
            BarMessaggio.Caption = Traduzioni.Traduci("logsql.barmessaggio", m_LinguaAttiva)
            BarApriFiltro.Caption = Traduzioni.Traduci("menu.aprifiltro", m_LinguaAttiva)

            colDB.Caption = Traduzioni.Traduci("logsql.db", m_LinguaAttiva)
            coldata.Caption = Traduzioni.Traduci("logsql.data", m_LinguaAttiva)
            colazione.Caption = Traduzioni.Traduci("logsql.azione", m_LinguaAttiva)
            colISTANZA.Caption = Traduzioni.Traduci("logsql.istanza", m_LinguaAttiva)
            colutente.Caption = Traduzioni.Traduci("logsql.utente", m_LinguaAttiva)
            colISTRUZIONE.Caption = Traduzioni.Traduci("logsql.istruzione", m_LinguaAttiva)
            colnome_admin.Caption = Traduzioni.Traduci("logsql.nome_admin", m_LinguaAttiva)
            colSCH.Caption = Traduzioni.Traduci("logsql.sch", m_LinguaAttiva)
            colOGGETTO.Caption = Traduzioni.Traduci("logsql.oggetto", m_LinguaAttiva)
            colCLASSE.Caption = Traduzioni.Traduci("logsql.classe", m_LinguaAttiva)
            colIDEVENTO.Caption = Traduzioni.Traduci("logsql.idevento", m_LinguaAttiva)
            '
            BarEsci.Hint = Traduzioni.Traduci("common.esci.hint", m_LinguaAttiva)
            BarEsporta.Hint = Traduzioni.Traduci("common.esporta.hint", m_LinguaAttiva)
            BarRefresh.Hint = Traduzioni.Traduci("logfiles.barrefresh.hint", m_LinguaAttiva)
            BarCompattaDB.Hint = Traduzioni.Traduci("logfiles.barcompattadb.hint", m_LinguaAttiva)
            BarNuovoDB.Hint = Traduzioni.Traduci("logfiles.barnuovodb.hint", m_LinguaAttiva)
            BarVisualizzaDB.Hint = Traduzioni.Traduci("logfiles.barvisualizzadb.hint", m_LinguaAttiva)
            '
            BarMan.LargeIcons = True
            ' The Layout folder is created here so that the layout save in FormClosing can write
            ' its file even on a first run.
            If Not Directory.Exists(Application.StartupPath & "\Layout") Then
                Directory.CreateDirectory(Application.StartupPath & "\Layout")
            End If

            ' The saved grid layout is restored before any data is bound, so columns, sorting and
            ' filters from the last session apply to the first rows shown.
            If (File.Exists(Application.StartupPath & "\Layout\VistaGrigliaSql.xml")) Then
                Me.GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\VistaGrigliaSql.xml")
            End If

            ' Loading happens in two passes. First a synchronous load of at most 10000 rows fills
            ' the grid right away, then the background worker fetches the whole table and replaces
            ' the data source when it completes.
            CaricaDati()

            If Not Me.BW.IsBusy Then
                Me.BW.RunWorkerAsync()
            End If

            Me.Text = "Audit SQL Server"

        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " New " & ex.Message)
        End Try
    End Sub

    Private Sub CaricaDati()

        Dim SQL As String = ""

        ' A selection of "*" means all PCs. Any other value is pasted verbatim inside IN (...), so
        ' it must already be a valid SQL list such as quoted names separated by commas.
        If m_StringaSelezione = "*" Then
            SQL = "select TOP 10000 * from LOGGER order by DATA DESC"
        Else
            SQL = "select TOP 10000 * from LOGGER WHERE PC IN (" & m_StringaSelezione & ") order by DATA DESC"
        End If

        Dim pipeClient As New ClientPipe()
        ' The query goes out as a "dbSql" request with no parameters. A Nothing dt after the call
        ' is the only failure signal checked here.
        pipeClient.SendRequest("dbSql", SQL, New VistaDBParameter() {})

        If pipeClient.dt IsNot Nothing Then
            GC.DataSource = pipeClient.dt
        Else
            MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
        End If
    End Sub

    Private Sub FrmLogSql_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saves to the same file the constructor restores, so the grid layout carries over to the
        ' next opening.
        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\VistaGrigliaSql.xml")
        ' The System prefix is needed because GC inside this form refers to the grid control.
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    Private Sub FrmLogSql_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub BarExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"
        ' Each export handler follows the same pattern: export the current view with its active
        ' filter and sorting, then open the written file with the program associated with its
        ' extension.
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
        Me.Close()
    End Sub

    Private Sub BarRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' The loading indicator is hidden again only in BW_RunWorkerCompleted. If a load is
        ' already running, no new one starts and that run's completion hides it.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        If Not Me.BW.IsBusy Then
            Me.BW.RunWorkerAsync()
        End If
    End Sub
    Private Sub BarApriFiltro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarApriFiltro.ItemClick
        ' The form title is passed to ElencoFiltri. The returned filter string replaces any filter
        ' already active on the view.
        Dim f As New ElencoFiltri(Me.Text)
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.GV.ActiveFilterString = f.Filtro
        End If
    End Sub

    Private Sub BW_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW.DoWork
        Try

            Dim SQL As String

            ' Same selection rule as CaricaDati but without TOP, so this pass returns every
            ' matching row.
            If m_StringaSelezione = "*" Then
                SQL = "SELECT * FROM LOGGER ORDER BY DATA DESC"
            Else
                SQL = "SELECT * FROM LOGGER WHERE PC IN (" & m_StringaSelezione & ") ORDER BY DATA DESC"
            End If

            Dim pipeClient As New ClientPipe()
            pipeClient.SendRequest("dbSql", SQL, New VistaDBParameter() {})


            If pipeClient.dt IsNot Nothing Then
                ' When dt is Nothing, e.Result stays Nothing and the completion handler leaves the
                ' grid's current data in place.
                e.Result = pipeClient.dt
            Else
                MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
        Catch ex As Exception
            ScriviLogEx(Me.Name & " BW_DoWork " & ex.Message)
            ' Rethrowing after logging makes the worker report the exception through e.Error,
            ' which RunWorkerCompleted turns into the error message box.
            Throw
        End Try

    End Sub

    Private Sub BW_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted
        If (e.Error IsNot Nothing) Then
            MessageBox.Show(Traduzioni.Traduci("work.erroredati", m_LinguaAttiva), "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not e.Cancelled
            Try
                ' The focused row handle is captured before rebinding, because a new data source
                ' resets the focus.
                Dim FocusedHandle As Integer = Me.GV.FocusedRowHandle
                If e.Result IsNot Nothing Then GC.DataSource = CType(e.Result, DataTable)
                ' The old focus is put back only if it still fits the new row count. For example,
                ' a focus of 5 with only 3 rows after reload is dropped and the grid's default
                ' focus stays.
                If FocusedHandle >= 0 AndAlso FocusedHandle < Me.GV.RowCount Then
                    GV.FocusedRowHandle = FocusedHandle
                End If
            Catch ex As Exception
                ScriviLogEx("BW_RunWorkerCompleted:  " & ex.Message)
            End Try
        End If
        ' Runs on every outcome (error, cancel or success), so the loading indicator never stays
        ' visible after a run ends.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub

End Class
