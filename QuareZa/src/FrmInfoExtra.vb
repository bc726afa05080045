' Shows the rows of the PROGRAMMI table, leaving out the 'Programmi' and 'Aggiornamenti' groups,
' for the machine name given to the constructor, and lets the user export them. The constructor
' translates captions and hints, then calls Carica. Carica builds a SQL string, sends it through a
' ClientPipe to "dbLogger" and binds the returned table as GC's data source. Refresh reruns Carica
' with the stored name. Each export button writes GV to a file the user picks, then opens that
' file.
Imports System.Windows.Forms
Imports System.Management
Imports VistaDB
Imports VistaDB.Provider
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraGrid
Imports System.IO
Imports DevExpress.XtraEditors
Imports Blog.Localizer
Public Class FrmInfoExtra
    ''' <summary>
    ''' Startup folder, reused as the first folder of every save dialog.
    ''' </summary>
    Private path As String = Application.StartupPath
    Private m_Macchina As String = String.Empty
    Public Sub New(ByVal macchina As String)
        m_Macchina = macchina
        InitializeComponent()
        Try
            ' Values below 2, such as 0 or 1, disable the export menu, while caption setup goes
            ' on.
            If uInventarioHardware < 2 Then BarEsporta.Enabled = False
            BarEsci.Caption = Traduzioni.Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Traduzioni.Traduci("common.esporta", m_LinguaAttiva)
            colGRUPPO.Caption = Traduzioni.Traduci("infoextra.colGRUPPO", m_LinguaAttiva)
            colPROGRAMMA.Caption = Traduzioni.Traduci("infoextra.colPROGRAMMA", m_LinguaAttiva)
            colVERSIONE.Caption = Traduzioni.Traduci("infoextra.colVERSIONE", m_LinguaAttiva)
            colINSERIMENTO.Caption = Traduzioni.Traduci("infoextra.colINSERIMENTO", m_LinguaAttiva)
            colAGGIORNAMENTO.Caption = Traduzioni.Traduci("infoextra.colAGGIORNAMENTO", m_LinguaAttiva)
            BarMessaggio.Caption = Traduzioni.Traduci("infoextra.BarMessaggio", m_LinguaAttiva)
            BarTesto.Caption = Traduzioni.Traduci("ideventi.bartesto.text", m_LinguaAttiva)
            BarEsci.Hint = Traduzioni.Traduci("infoextra.baresci.hint", m_LinguaAttiva)
            BarEsporta.Hint = Traduzioni.Traduci("infoextra.baresporta.hint", m_LinguaAttiva)
            BarRefresh.Hint = Traduzioni.Traduci("infoextra.barrefresh.hint", m_LinguaAttiva)
            BarMan.LargeIcons = True
            Text = Traduzioni.Traduci("gestione.barinfoextra", m_LinguaAttiva)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " New " & ex.Message)
        End Try
        ' Runs even if the caption setup failed; m_Macchina is set before it, so only the requested
        ' PC is loaded.
        Carica(m_Macchina)
    End Sub

    ''' <summary>
    ''' When m_StringaSelezione is "*", no list filter is added. Any other value is pasted as-is
    ''' inside IN (...), so it must already be a comma-separated list of quoted names. An empty
    ''' Macchina adds no name condition. Otherwise both conditions are joined with AND.
    ''' </summary>
    Private Sub Carica(ByVal Macchina As String)
        Try
            Dim SQL As String = "select * from PROGRAMMI where (GRUPPI <> 'Programmi' and GRUPPI <> 'Aggiornamenti')"
            If m_StringaSelezione <> "*" Then
                SQL = SQL & " and NOME IN (" & m_StringaSelezione & ")"
            End If
            If Macchina <> "" Then
                ' Doubling quotes keeps a name such as PC'1 inside the literal, which becomes
                ' 'PC''1'.
                SQL = SQL & " and NOME = '" & Macchina.Replace("'", "''") & "'"
            End If
            Dim Pipe As New ClientPipe
            ' The request carries an empty parameter array, so the SQL string holds all values.
            ' The result is read afterwards from Pipe.dt.
            Pipe.SendRequest("dbLogger", SQL, New VistaDBParameter() {})
            ' A Nothing table means the request failed: the message box is shown and the grid
            ' keeps its previous data.
            If Pipe.dt IsNot Nothing Then
                GC.DataSource = Pipe.dt
            Else
                MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
        Catch ex As Exception
            ' Unlike the constructor, errors here are only logged and no message box is shown.
            ScriviLogEx(Me.Name & " Carica " & ex.Message)
        End Try
    End Sub

    Private Sub FrmInfoExtra_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Forces a full collection and waits for finalizers each time the form closes.
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    Private Sub FrmInfoExtra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BarExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick
        ' All four export handlers follow this pattern: if the dialog is cancelled, nothing is
        ' written. On OK, the file is written, then opened with the program Windows links to its
        ' extension.
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*" & ".xlsx"
        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarHtml_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*" & ".html"
        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarPdf_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*" & ".pdf"
        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarTesto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarTesto.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*" & ".txt"
        If xSFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick
        Close()
    End Sub

    Private Sub BarRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' Reloads only the machine passed to the constructor, with the current value of
        ' m_StringaSelezione.
        Carica(m_Macchina)
    End Sub

    Private Sub GC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GC.Click


    End Sub
End Class
