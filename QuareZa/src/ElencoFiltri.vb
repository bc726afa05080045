' Shows the saved filter texts for one origin in a grid and lets the user pick one or export the
' list. The constructor localizes the captions, stores the origin, then calls Carica, which the
' refresh button also uses to query the FILTER table through a ClientPipe request. Choosing a row
' with a non-empty FILTRO copies it into the public Filtro field and sets DialogResult to OK, so a
' caller that opened the form with ShowDialog can read Filtro afterwards. Each export writes the
' grid through the shared save dialog and then opens the new file.
Imports Blog.Localizer

Public Class ElencoFiltri
    Dim path As String = Application.StartupPath
    Dim DT As New DataTable
    ''' <summary>
    ''' Holds the ORIGINE value used as the query parameter, so it must be set before Carica runs.
    ''' </summary>
    Dim m_Origine As String = String.Empty
    Public Filtro As String = String.Empty
    Public Sub New(origine As String)
        ' La chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()
        BarEsci.Caption = Traduzioni.Traduci("common.esci", m_LinguaAttiva)
        baresporta.Caption = Traduzioni.Traduci("common.esporta", m_LinguaAttiva)
        BarEsci.Hint = Traduzioni.Traduci("amministratori.baresci.hint", m_LinguaAttiva)
        baresporta.Hint = Traduzioni.Traduci("amministratori.baresporta.hint", m_LinguaAttiva)
        BarSeleziona.Caption = Traduzioni.Traduci("ideventi.seleziona", m_LinguaAttiva)
        colFILTRO.Caption = Traduzioni.Traduci("menu.filtro", m_LinguaAttiva)
        sMessaggio.Caption = Traduzioni.Traduci("menu.messaggiofiltri", m_LinguaAttiva)
        BarMan.LargeIcons = True
        Me.Text = Traduzioni.Traduci("menu.elencofiltri", m_LinguaAttiva)
        ' Assigned before Carica because the query reads m_Origine as its parameter.
        m_Origine = origine
        Carica()
    End Sub
    Private Sub Carica()
        Try
            ' Rows come back with the highest ID first.
            Dim sSQL As String = "select ID, FILTRO from FILTER where ORIGINE = @origine order by ID desc"
            Dim pipe As New ClientPipe
            pipe.SendRequest("dbConfig", sSQL, New VistaDB.Provider.VistaDBParameter() {New VistaDB.Provider.VistaDBParameter("@origine", m_Origine)})
            ' A Nothing table means the request returned no data; the grid then keeps whatever it
            ' showed before and only a message appears.
            If pipe.dt IsNot Nothing Then
                GC.DataSource = pipe.dt
            Else
                MessageBox.Show(Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ScriviLogEx(Me.Name & " Carica " & ex.Message)
            Return
        End Try
    End Sub
    Private Sub BarExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick
        ' Every export starts in the application startup folder and changes only the filter of the
        ' shared dialog.
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            ' Opens the exported file with whatever program the system associates with its
            ' extension.
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarHtml_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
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
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarEsci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick
        Close()
    End Sub

    Private Sub BarRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        Carica()
    End Sub

    Private Sub ElencoFiltri_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub ElencoFiltri_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        DT.Dispose()
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    Private Sub BarSeleziona_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarSeleziona.ItemClick
        ' Convert.ToString turns Nothing or DBNull into an empty string, so with no focused row or
        ' an empty filter the dialog stays open and Filtro is unchanged.
        Dim sTesto As String = Convert.ToString(GV.GetFocusedRowCellValue("FILTRO"))
        If sTesto <> "" Then
            Filtro = sTesto
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
    ''' <summary>
    ''' Returns the data row for the first selected grid row, or Nothing when nothing is selected or
    ''' GetDataRow gives no row for that handle.
    ''' </summary>
    Private Function RigaSelezionata() As DataRow
        Dim dr As DataRow = Nothing
        If GV.GetSelectedRows.Length > 0 Then
            Dim indiceRiga As Integer = GV.GetSelectedRows(0)
            If GV.GetDataRow(indiceRiga) IsNot Nothing Then
                dr = GV.GetDataRow(indiceRiga)
            End If
        End If
        Return dr
    End Function
End Class
