' Acts as the program's MDI shell. Each ribbon item passes a fixed string key to ApriForm, which
' builds the matching child form and either shows it as a new Xmdi tab or brings forward the open
' tab whose caption equals the form's title. Because tabs are found by caption text, the title
' chosen in ApriForm is also each child's identity. On load, the ribbon captions are translated
' through Traduzioni with m_LinguaAttiva, and the u* permission flags then disable items. When the
' selected tab changes, its image becomes the child's icon scaled to 16x16.
Imports System.Windows.Forms
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.LookAndFeel
Imports System.Drawing
Imports Blog.Localizer

Public Class FrmGestione

#Region "Menu"
    ''' <summary>
    ''' Application.Exit closes every open form, including the MDI children hosted in the tabs.
    ''' </summary>
    Private Sub BarChiudi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarChiudi.ItemClick
        Application.Exit()
    End Sub

    Private Sub BarLogFalliti_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLogFalliti.ItemClick
        ApriForm("ElencoFail")
    End Sub
#End Region

#Region "Moduli"
    ''' <summary>
    ''' Builds the form for a key and returns whichever instance ends up on screen. The key must
    ''' match one of the Case labels below. A new instance is constructed even when its tab already
    ''' exists. In that case the new instance is neither shown nor returned.
    ''' </summary>
    Public Function ApriForm(ByVal Nome_Form As String) As Form
        Dim Titolo As String = Nothing
        Me.Cursor = Cursors.WaitCursor

        'Creo il form
        Dim frm As Form = Nothing
        Select Case Nome_Form
            Case "LogFiles"
                frm = New FrmLogFiles
                ' Some titles are translated and others are fixed literals. A translated title,
                ' and so the tab lookup, depends on m_LinguaAttiva at the moment of the call.
                Titolo = Traduzioni.Traduci("logfiles.frmlogfiles.text", m_LinguaAttiva)
            Case "InfoExtra"
                frm = New FrmInfoExtra("")
                Titolo = Traduzioni.Traduci("infoextra.frminfoextra.text", m_LinguaAttiva)
            Case "InventarioSoftware"
                frm = New FrmInventarioSoftware("")
                Titolo = Traduzioni.Traduci("inventariosoftware.frminventariosoftware.text", m_LinguaAttiva)
            Case "LogSql"
                frm = New FrmLogSql
                Titolo = "Log Audit Sql"
            Case "ProcessTrack"
                frm = New FrmTracking
                ' Uses the same translation key as the BarLogProcessi caption, so the tab title
                ' reads the same as the ribbon item.
                Titolo = Traduzioni.Traduci("gestione.bartrack", m_LinguaAttiva)
            Case "ElencoUSB"
                frm = New FrmLogUsb
                Titolo = "USB Access"
            Case "ElencoFail"
                frm = New FrmElencoFails
                Titolo = "Log Fails"
            Case "ElencoAccessi"
                frm = New FrmElencoLog
                Titolo = "Access log"
            Case "ElencoMacchine"
                frm = New FrmElencoMacchine
                Titolo = "Elenco Macchine"
            Case "ElencoSysLog"
                frm = New FrmElencoSysLog
                Titolo = "Syslsog"
            Case "ElencoPrint"
                frm = New FrmLogPrint
                Titolo = "Print Log"
            Case "Soc"
                frm = New FrmSoc
                Titolo = "Security Operations Center"

        End Select

        'Verifico se è già aperto
        Dim Idx As Integer
        ' For example, the first ApriForm("ElencoFail") finds no page titled "Log Fails" and gets
        ' -1, so it shows a new form. A second call finds that page, say at index 0, and selects
        ' it instead.
        Idx = GetTabPageIdx(Titolo)
        If Idx = -1 Then
            ' Setting MdiParent before Show lets the tabbed manager create the page. The later
            ' lookup compares that page's text with Titolo, so the form's Text must be set to the
            ' same title.
            frm.MdiParent = Me
            frm.Text = Titolo
            frm.Show()
        Else
            Xmdi.SelectedPage = Xmdi.Pages(Idx)
            ' Hands back the live child of the existing page, so callers always receive the form
            ' the user actually sees.
            frm = Xmdi.SelectedPage.MdiChild
        End If

        Me.Cursor = Cursors.Default

        Return frm
    End Function

    ''' <summary>
    ''' Scans the pages in order and returns the index of the first page whose caption exactly
    ''' equals the given title. It returns -1 when there are no pages or no match. If two pages
    ''' share a caption, the lower index wins.
    ''' </summary>
    Private Function GetTabPageIdx(ByVal Nome_Form As String) As Integer
        Dim Idx As Integer = -1

        If Xmdi.Pages.Count > 0 Then

            For index As Integer = 0 To Xmdi.Pages.Count - 1

                If Xmdi.Pages(index).Text = Nome_Form Then
                    Idx = index
                    Exit For
                End If
            Next
        End If

        Return Idx
    End Function

    ''' <summary>
    ''' When the selected page becomes Nothing, for example after the last tab closes, nothing
    ''' happens. A child without an icon keeps whatever tab image it already had.
    ''' </summary>
    Private Sub Xmdi_SelectedPageChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Xmdi.SelectedPageChanged
        Dim curPage As XtraMdiTabPage = Xmdi.SelectedPage
        If curPage IsNot Nothing Then
            If curPage.MdiChild.Icon IsNot Nothing Then
                ' ResizeImage disposes the image it receives, so it is handed a new bitmap owned by
                ' this method and not the form's icon.
                Dim imgB As Image = curPage.MdiChild.Icon.ToBitmap()
                curPage.Image = ResizeImage(imgB, 16, 16)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stretches Img onto a new width×height bitmap without keeping its aspect ratio. For example,
    ''' a 32x24 icon bitmap drawn at 16x16 is squeezed horizontally. The caller owns the returned
    ''' bitmap, and Img must not be used after this call.
    ''' </summary>
    Private Function ResizeImage(ByVal Img As Image, ByVal width As Integer, ByVal height As Integer) As Image
        ' Create an empty Bitmap image
        Dim bmp As New Bitmap(width, height)

        ' Create the Graphics object and set properties
        Dim g As Graphics = Graphics.FromImage(bmp)

        ' Draw your image onto the graphics object with specific height and width
        g.DrawImage(Img, 0, 0, width, height)

        ' Deallocate the graphic object
        g.Dispose()
        Img.Dispose()

        ' Return the image. 
        Return bmp
    End Function
#End Region

    Private Sub RibbonControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonControl.Click

    End Sub

    ''' <summary>
    ''' Captions are set before CaricaPermessi runs. The version label is taken from
    ''' Application.ProductVersion, the assembly's product version.
    ''' </summary>
    Private Sub FrmGestione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Carico le voci del menu
        BarAccessiUsb.Caption = Traduzioni.Traduci("gestione.barusb", m_LinguaAttiva)
        BarLogFalliti.Caption = Traduzioni.Traduci("gestione.barfalliti", m_LinguaAttiva)
        BarSysLog.Caption = Traduzioni.Traduci("gestione.barsyslog", m_LinguaAttiva)
        BarAccessiFile.Caption = Traduzioni.Traduci("gestione.BarLogAccessiFiles", m_LinguaAttiva)
        BarAccessLog.Caption = Traduzioni.Traduci("gestione.BarLogger", m_LinguaAttiva)
        BarLogProcessi.Caption = Traduzioni.Traduci("gestione.bartrack", m_LinguaAttiva)
        sVersione.Caption = "Versione: " & Application.ProductVersion
        'carico le autorizzazioni
        CaricaPermessi()
    End Sub

    ''' <summary>
    ''' Each flag equal to zero disables its ribbon item. Any other value leaves the item as the
    ''' designer set it, so this method only ever disables and never re-enables. BarSoc and
    ''' BarChiudi are not gated here.
    ''' </summary>
    Private Sub CaricaPermessi()
        'Controllo aggiornamenti
        If uVerificaAggiornamenti = 0 Then
            BarAggiornamenti.Enabled = False
        End If

        'Impostazioni
        If uImpostazioni = 0 Then
            BarConfig.Enabled = False
        End If

        'Elenco Macchine
        If uElencoMacchine = 0 Then
            BarMacchine.Enabled = False
        End If

        'Inventario Software
        If uInventarioSoftware = 0 Then
            BarInventarioSW.Enabled = False
        End If

        'Inventario Hardware
        If uInventarioHardware = 0 Then
            BarInventarioHW.Enabled = False
        End If

        'Log Access
        If uLogEventi = 0 Then
            BarAccessLog.Enabled = False
        End If

        'Log Files
        If uLogFiles = 0 Then
            BarAccessiFile.Enabled = False
        End If

        'Log USB
        If uLogUsb = 0 Then
            BarAccessiUsb.Enabled = False
        End If

        'Log Audit SQL
        If uLogSql = 0 Then
            BarAuditSql.Enabled = False
        End If

        'Log Processi
        If uLogProcessi = 0 Then
            BarLogProcessi.Enabled = False
        End If

        'Log Stampe
        If uLogStampe = 0 Then
            BarPrintLog.Enabled = False
        End If

        'Log Accessi Falliti
        If uLogFails = 0 Then
            BarLogFalliti.Enabled = False
        End If

        'Log SysLog
        If uLogSysLog = 0 Then
            BarSysLog.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Closing the shell ends the whole application rather than just this window.
    ''' </summary>
    Private Sub FrmGestione_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    Private Sub BarAccessLog_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAccessLog.ItemClick
        ApriForm("ElencoAccessi")
    End Sub

    Private Sub BarAuditSql_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAuditSql.ItemClick
        ApriForm("LogSql")
    End Sub

    Private Sub BarAccessiUsb_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAccessiUsb.ItemClick
        ApriForm("ElencoUSB")
    End Sub

    Private Sub BarAccessiFile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAccessiFile.ItemClick
        ApriForm("LogFiles")
    End Sub

    Private Sub BarLogProcessi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarLogProcessi.ItemClick
        ApriForm("ProcessTrack")
    End Sub

    Private Sub BarInventarioSW_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarInventarioSW.ItemClick
        ApriForm("InventarioSoftware")
    End Sub

    Private Sub BarInventarioHW_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarInventarioHW.ItemClick
        ApriForm("InfoExtra")
    End Sub

    ''' <summary>
    ''' Configuration opens modally instead of as a tab. A form shown with ShowDialog is not
    ''' disposed when it closes, so it is disposed explicitly once the dialog returns.
    ''' </summary>
    Private Sub BarConfig_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarConfig.ItemClick
        Dim Impostazioni As New FrmConfig
        Impostazioni.ShowDialog()
        Impostazioni.Dispose()
    End Sub

    Private Sub BarMacchine_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarMacchine.ItemClick
        ApriForm("ElencoMacchine")
    End Sub

    ''' <summary>
    ''' Any exception that escapes the interactive update call is reduced to its message text in a
    ''' message box, and the shell stays open.
    ''' </summary>
    Private Sub BarAggiornamenti_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAggiornamenti.ItemClick
        Try
            UpLife.UpdateInteractive(Me, Kjs.AppLife.Update.Controller.ErrorDisplayLevel.ShowExceptionMessage)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BarSysLog_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarSysLog.ItemClick
        ApriForm("ElencoSysLog")
    End Sub

    Private Sub BarPrintLog_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPrintLog.ItemClick
        ApriForm("ElencoPrint")
    End Sub

    Private Sub BarSoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarSoc.ItemClick
        ApriForm("Soc")
    End Sub

End Class
