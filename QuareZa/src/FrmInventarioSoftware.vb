''' <summary>
''' Shows the rows of PROGRAMMI in the groups 'Programmi' and 'Aggiornamenti' in a grid, and lets
''' the user export that grid to a file. The constructor stores the machine name, localizes captions
''' and hints, and then calls Carica. Carica builds the SQL, sends it through a ClientPipe request
''' and binds the returned table to GC. Refresh calls Carica again with the stored m_Macchina. The
''' four export handlers share the save dialog xSFD and export what the grid view GV currently
''' shows.
''' </summary>
Public Class FrmInventarioSoftware
    ''' <summary>
    ''' Startup folder of the application, used as the starting directory of every export dialog.
    ''' </summary>
    Dim path As String = System.Windows.Forms.Application.StartupPath
    Dim m_Macchina As String
    ''' <summary>
    ''' Costruttore della form
    ''' </summary>
    ''' <param name="macchina">Nome macchina da visualizzare</param>
    Sub New(macchina As String)
        ' Set before the captions and bars are configured, so Carica loads only the requested PC
        ' even when that setup throws.
        m_Macchina = macchina
        InitializeComponent()

        Try
            ' Export stays enabled only when uInventarioSoftware is 2 or more.
            If (uInventarioSoftware < 2) Then
                BarEsporta.Enabled = False
            End If

            BarEsci.Caption = Blog.Localizer.Traduzioni.Traduci("common.esci", m_LinguaAttiva)
            BarEsporta.Caption = Blog.Localizer.Traduzioni.Traduci("common.esporta", m_LinguaAttiva)

            colPROGRAMMA.Caption = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.colprogramma.text", m_LinguaAttiva)
            colGRUPPO.Caption = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.colgruppo.text", m_LinguaAttiva)
            colVERSIONE.Caption = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.colversione.text", m_LinguaAttiva)
            colINSERIMENTO.Caption = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.colinserimento.text", m_LinguaAttiva)
            colAGGIORNAMENTO.Caption = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.colaggiornamento.text", m_LinguaAttiva)

            BarMessaggio.Caption = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.colmessaggio", m_LinguaAttiva)
            BarTesto.Caption = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.bartesto", m_LinguaAttiva)

            BarEsci.Hint = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.baresci.hint", m_LinguaAttiva)
            BarEsporta.Hint = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.baresporta.hint", m_LinguaAttiva)
            BarRefresh.Hint = Blog.Localizer.Traduzioni.Traduci("inventariosoftware.barrefresh.hint", m_LinguaAttiva)

            Me.Text = Blog.Localizer.Traduzioni.Traduci("gestione.barsoftware", m_LinguaAttiva)
            BarMan.LargeIcons = True


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Globals.ScriviLogEx(Me.Name + " New " + ex.Message)
        End Try
        ' Placed outside the Try, so data still loads if a caption lookup throws; Carica catches
        ' and logs its own errors.
        Carica(m_Macchina)
    End Sub
    ''' <summary>
    ''' Carica dati nella griglia
    ''' </summary>
    ''' <param name="Macchina">Parametro Macchina da visualizzare</param>
    Private Sub Carica(ByVal Macchina As String)

        Try
            ' Base filter; later conditions are appended with AND, so they only narrow these two
            ' groups.
            Dim sql As String = "select * from PROGRAMMI where " + _
            "(GRUPPI = 'Programmi' or GRUPPI = 'Aggiornamenti')"
            Dim parametri As New List(Of VistaDB.Provider.VistaDBParameter)

            ' "*" means no selection limit. Any other value is pasted into the text as it stands,
            ' so it must already be a valid SQL list, for example 'PC1','PC2'.
            If (Globals.m_StringaSelezione <> "*") Then
                sql += " and NOME IN (" + Globals.m_StringaSelezione + ")"
            End If

            ' An empty name shows every machine allowed by the selection. With selection
            ' 'PC1','PC2' and Macchina "PC3", both conditions apply and no rows come back.
            If (Macchina <> "") Then
                sql += " and NOME = @NOME"
                parametri.Add(New VistaDB.Provider.VistaDBParameter("@NOME", Macchina))
            End If

            ' Highest ID first, so the newest records appear at the top.
            sql += " order by ID desc"


            Dim pipe As New ClientPipe
            ' The query and parameters go to the "dbLogger" endpoint, and the result is read back
            ' from pipe.dt after the call.
            pipe.SendRequest("dbLogger", sql, parametri.ToArray())
            ' When no table comes back, only a message is shown and the grid keeps its previous
            ' data source.
            If (pipe.dt IsNot Nothing) Then
                GC.DataSource = pipe.dt
            Else
                MessageBox.Show(Blog.Localizer.Traduzioni.Traduci("viewer.pipe.error", m_LinguaAttiva))
            End If
            ' Runs even when loading failed, so it acts on whatever data the grid already holds.
            GV.ExpandAllGroups()

        Catch ex As Exception

            ' Errors here are only logged, with no message to the user.
            Globals.ScriviLogEx(Me.Name + " Carica " + ex.Message)
        End Try

    End Sub

    Private Sub BarExcel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarExcel.ItemClick
        ' Each export handler resets the shared dialog's directory and filter before showing it.
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Excel|*.xlsx"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToXlsx(xSFD.FileName)
            ' Opens the exported file with the program Windows associates with its extension.
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarHtml_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarHtml.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Html|*.html"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToHtml(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarPdf_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPdf.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File PDF|*.pdf"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToPdf(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarTesto_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarTesto.ItemClick
        xSFD.InitialDirectory = path
        xSFD.Filter = "File Text|*.txt"
        If xSFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            GV.ExportToText(xSFD.FileName)
            System.Diagnostics.Process.Start(xSFD.FileName)
        End If
    End Sub

    Private Sub BarEsci_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEsci.ItemClick
        Me.Close()
    End Sub

    Private Sub BarRefresh_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRefresh.ItemClick
        ' Reloads with the same machine the form was created for.
        Carica(m_Macchina)
    End Sub

    Private Sub FrmInventarioSoftware_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub FrmInventarioSoftware_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Forces a full collection and waits for finalizers each time the form closes.
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub
End Class
