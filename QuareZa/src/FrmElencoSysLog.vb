Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Data.Sql
Imports System.ComponentModel
Imports DevExpress
Imports System.IO
Imports Blog.Localizer
Imports VistaDB.Provider

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmElencoSysLog
    Inherits DevExpress.XtraEditors.XtraForm

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Dim data As DataTable

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so other managed objects must
        ' not be touched; components stays Nothing when the designer added no component that needs
        ' the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on every path, including when components is Nothing, or the
        ' window handle and the controls are not released.
        MyBase.Dispose(disposing)
    End Sub


    ''' <summary>
    ''' The program's startup folder, used as the starting folder of every export dialog below.
    ''' </summary>
    Dim path As String = Application.StartupPath
    Dim NomeFile As String = String.Empty
    Dim DT As New DataTable

    ''' <summary>
    ''' The constructor translates the captions, restores the saved grid layout, binds a first batch
    ''' of rows synchronously and then starts the background load that replaces them with the full
    ''' table.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Try
            ' Export stays enabled only when uLogSysLog is 2 or more. FrmGestione disables the
            ' SysLog menu item only at 0, so with a value of 1 the form opens but cannot export.
            If uLogSysLog < 2 Then
                BarEsporta.Enabled = False
            End If
            BarEsci.Caption = Traduzioni.Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Traduzioni.Traduci("common.esporta", m_LinguaAttiva)
            BarCompattaDB.Caption = Traduzioni.Traduci("logfiles.barcompattadb", m_LinguaAttiva)
            BarNuovoDB.Caption = Traduzioni.Traduci("logfiles.barnuovodb", m_LinguaAttiva)
            BarVisualizzaDB.Caption = Traduzioni.Traduci("logfiles.barvisualizzadb", m_LinguaAttiva)
            BarMessaggio.Caption = Traduzioni.Traduci("syslog.barmessaggio", m_LinguaAttiva)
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

            ' The Layout folder is created here so that both the restore below and the save in
            ' FrmElencoSysLog_FormClosing have a folder to use.
            If Not Directory.Exists(Application.StartupPath & "\Layout") Then
                Directory.CreateDirectory(Application.StartupPath & "\Layout")
            End If

            ' On the first opening no saved layout exists yet, and the grid keeps the layout from
            ' the designer.
            If File.Exists(Application.StartupPath & "\Layout\VistaSysLog.xml") Then
                GV.RestoreLayoutFromXml(Application.StartupPath & "\Layout\VistaSysLog.xml")
            End If

            ' CaricaDati fills the grid at once with the 10000 newest rows. The background worker
            ' then fetches the same selection without the TOP limit and swaps in the full table.
            CaricaDati()

            If (Not BW.IsBusy) Then
                BW.RunWorkerAsync()
            End If
        Catch ex As Exception
            ' An exception at any step above is shown and logged, but the form is still built. If
            ' it is raised before the worker starts, only a refresh will load the full table.
            Windows.Forms.MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name() & " New " & ex.Message)
        End Try
    End Sub

    Private Sub CaricaDati()
        Dim comando As String = ""
        ' "*" selects every machine. Any other value is pasted inside IN (...) as it is, so it
        ' must already be a comma-separated list of SQL values: 'A','B' gives WHERE PC IN
        ' ('A','B').
        If (m_StringaSelezione = "*") Then
            comando = "select TOP 10000 * from LOGGER order by DATAORA DESC"
        Else
            comando = "select TOP 10000 * from LOGGER WHERE PC IN (" & m_StringaSelezione & ") order by DATAORA DESC"
        End If

        Dim pipe As New ClientPipe()

        ' The parameter array is empty because the whole filter is in the command text. The answer
        ' is read from pipe.dt after the call, and Nothing there means the request failed.
        pipe.SendRequest("dbSysLog", comando, New VistaDBParameter() {})
        If (pipe.dt IsNot Nothing) Then
            ' Return skips the error message. On failure the grid keeps its previous DataSource,
            ' which is none when this runs from the constructor.
            GC.DataSource = pipe.dt
            Return
        End If
        Windows.Forms.MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
    End Sub

    Private Sub FrmElencoSysLog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub BarExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick

        ' The four export handlers share xSFD, so each one resets InitialDirectory and Filter
        ' before showing it.
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"

        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            ' The saved file is opened with the application registered for its extension.
            ' Cancelling the dialog skips both the export and the opening.
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarHtml_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick

        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"

        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarPdf_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPdf.ItemClick

        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*.pdf"

        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarTesto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarTesto.ItemClick

        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*.txt"

        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick
        Me.Close()
    End Sub


    Private Sub BarRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' The loading indicator is shown even if the worker is already busy. In that case the run
        ' in progress hides it when it completes.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        If (Not BW.IsBusy) Then
            BW.RunWorkerAsync()
        End If
    End Sub

    Private Sub BarApriFiltro_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarApriFiltro.ItemClick

        ' ElencoFiltri receives the form title. Its Filtro is applied only on OK, so Cancel leaves
        ' the current filter in place.
        Dim elencoFiltri As New ElencoFiltri(Me.Text)
        If elencoFiltri.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ActiveFilterString = elencoFiltri.Filtro
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread with the same selection rule as CaricaDati but without TOP, so it
    ''' returns every matching row.
    ''' </summary>
    Private Sub BW_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BW.DoWork
        Try
            Dim comando As String
            If (m_StringaSelezione = "*") Then
                comando = "SELECT * FROM LOGGER ORDER BY DATAORA DESC"
            Else
                comando = "SELECT * FROM LOGGER WHERE PC IN (" & m_StringaSelezione & ") ORDER BY DATAORA DESC"
            End If

            Dim pipe As New ClientPipe()

            pipe.SendRequest("dbsyslog", comando, New VistaDBParameter() {})
            ' On success e.Result carries the table to BW_RunWorkerCompleted. On failure Result
            ' stays Nothing, and exceptions are caught here, so e.Error stays Nothing and the
            ' completed handler keeps the rows already shown.
            If (pipe.dt IsNot Nothing) Then
                e.Result = pipe.dt
            Else
                Windows.Forms.MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name() & " BW_DoWork " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread once BW_DoWork ends, so the grid can be rebound here.
    ''' </summary>
    Private Sub BW_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            Windows.Forms.MessageBox.Show(Traduzioni.Traduci("work.erroredati", m_LinguaAttiva), "Errore",
                                          MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf e.Cancelled Then
        Else
            Try
                Dim rowFocused As Integer
                ' The focused handle is read before rebinding and restored by position, not by
                ' record. Because rows come newest first, newly arrived rows shift records down,
                ' and the same handle can then point at a different record.
                rowFocused = GV.FocusedRowHandle
                If e.Result IsNot Nothing Then GC.DataSource = CType(e.Result, DataTable)

                ' For example, with handle 5 focused and only 3 rows in the new table, the check
                ' fails and the grid keeps its default focus.
                If (rowFocused >= 0) AndAlso (rowFocused < Me.GV.RowCount) Then
                    GV.FocusedRowHandle = rowFocused
                End If
            Catch ex As Exception
                ScriviLogEx("BW_RunWorkerCompleted:  " & ex.Message)
            End Try
        End If

        ' Hidden on every outcome, including an error or a cancellation.
        BarCaricamento.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub

    Private Sub FrmElencoSysLog_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saves the current column layout, which the constructor restores the next time the form
        ' is opened.
        GV.SaveLayoutToXml(Application.StartupPath & "\Layout\VistaSysLog.xml")
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub
End Class
