<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGestione
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestione))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarChiudi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAggiornamenti = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAccessLog = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAccessiFile = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAccessiUsb = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAuditSql = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLogProcessi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLogFalliti = New DevExpress.XtraBars.BarButtonItem()
        Me.BarInventarioSW = New DevExpress.XtraBars.BarButtonItem()
        Me.BarInventarioHW = New DevExpress.XtraBars.BarButtonItem()
        Me.Made = New DevExpress.XtraBars.BarStaticItem()
        Me.sVersione = New DevExpress.XtraBars.BarStaticItem()
        Me.BarConfig = New DevExpress.XtraBars.BarButtonItem()
        Me.BarMacchine = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSysLog = New DevExpress.XtraBars.BarButtonItem()
        Me.BarPrintLog = New DevExpress.XtraBars.BarButtonItem()
        Me.R1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.P1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.P2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.P3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.Xmdi = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.Looker = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.UpLife = New Kjs.AppLife.Update.Controller.UpdateController(Me.components)
        Me.BarSoc = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Xmdi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarChiudi, Me.BarAggiornamenti, Me.BarAccessLog, Me.BarAccessiFile, Me.BarAccessiUsb, Me.BarAuditSql, Me.BarLogProcessi, Me.BarLogFalliti, Me.BarInventarioSW, Me.BarInventarioHW, Me.Made, Me.sVersione, Me.BarConfig, Me.BarMacchine, Me.BarSysLog, Me.BarPrintLog, Me.BarSoc})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 18
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.R1})
        Me.RibbonControl.Size = New System.Drawing.Size(1338, 203)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BarChiudi
        '
        Me.BarChiudi.Caption = "Chiudi"
        Me.BarChiudi.Id = 1
        Me.BarChiudi.ImageOptions.SvgImage = My.Resources.Resources.clearheaderandfooter
        Me.BarChiudi.Name = "BarChiudi"
        '
        'BarAggiornamenti
        '
        Me.BarAggiornamenti.Caption = "Verifica Aggiornamenti"
        Me.BarAggiornamenti.Id = 2
        Me.BarAggiornamenti.ImageOptions.SvgImage = My.Resources.Resources.actions_arrow2down
        Me.BarAggiornamenti.Name = "BarAggiornamenti"
        '
        'BarAccessLog
        '
        Me.BarAccessLog.Caption = "Log Accessi"
        Me.BarAccessLog.Id = 3
        Me.BarAccessLog.ImageOptions.SvgImage = My.Resources.Resources.freezetoprow
        Me.BarAccessLog.Name = "BarAccessLog"
        '
        'BarAccessiFile
        '
        Me.BarAccessiFile.Caption = "Log Accessi Files"
        Me.BarAccessiFile.Id = 4
        Me.BarAccessiFile.ImageOptions.SvgImage = My.Resources.Resources.trackingchanges_locktracking
        Me.BarAccessiFile.Name = "BarAccessiFile"
        '
        'BarAccessiUsb
        '
        Me.BarAccessiUsb.Caption = "Log Accessi USB"
        Me.BarAccessiUsb.Id = 5
        Me.BarAccessiUsb.ImageOptions.SvgImage = My.Resources.Resources.shopping_cashvoucher
        Me.BarAccessiUsb.Name = "BarAccessiUsb"
        '
        'BarAuditSql
        '
        Me.BarAuditSql.Caption = "Log Audit SQL"
        Me.BarAuditSql.Id = 6
        Me.BarAuditSql.ImageOptions.SvgImage = My.Resources.Resources.datasource
        Me.BarAuditSql.Name = "BarAuditSql"
        '
        'BarLogProcessi
        '
        Me.BarLogProcessi.Caption = "Log Processi"
        Me.BarLogProcessi.Id = 7
        Me.BarLogProcessi.ImageOptions.SvgImage = My.Resources.Resources.productspecificationssummary
        Me.BarLogProcessi.Name = "BarLogProcessi"
        '
        'BarLogFalliti
        '
        Me.BarLogFalliti.Caption = "Log Accessi Falliti"
        Me.BarLogFalliti.Id = 8
        Me.BarLogFalliti.ImageOptions.SvgImage = My.Resources.Resources.deletetablecells
        Me.BarLogFalliti.Name = "BarLogFalliti"
        '
        'BarInventarioSW
        '
        Me.BarInventarioSW.Caption = "Inventario Software"
        Me.BarInventarioSW.Id = 9
        Me.BarInventarioSW.ImageOptions.SvgImage = My.Resources.Resources.updatetableofcontents2
        Me.BarInventarioSW.Name = "BarInventarioSW"
        '
        'BarInventarioHW
        '
        Me.BarInventarioHW.Caption = "Inventario Hardware"
        Me.BarInventarioHW.Id = 10
        Me.BarInventarioHW.ImageOptions.SvgImage = My.Resources.Resources.tilelabels
        Me.BarInventarioHW.Name = "BarInventarioHW"
        '
        'Made
        '
        Me.Made.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.Made.Caption = "Made in Italy"
        Me.Made.Id = 11
        Me.Made.ImageOptions.Image = CType(resources.GetObject("Made.ImageOptions.Image"), System.Drawing.Image)
        Me.Made.Name = "Made"
        Me.Made.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'sVersione
        '
        Me.sVersione.Caption = "Versione"
        Me.sVersione.Id = 12
        Me.sVersione.ImageOptions.SvgImage = My.Resources.Resources.chartverticalaxis_logscale
        Me.sVersione.Name = "sVersione"
        Me.sVersione.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarConfig
        '
        Me.BarConfig.Caption = "Configurazione"
        Me.BarConfig.Id = 13
        Me.BarConfig.ImageOptions.SvgImage = My.Resources.Resources.parameters
        Me.BarConfig.Name = "BarConfig"
        '
        'BarMacchine
        '
        Me.BarMacchine.Caption = "Elenco Macchine"
        Me.BarMacchine.Id = 14
        Me.BarMacchine.ImageOptions.SvgImage = My.Resources.Resources.listview
        Me.BarMacchine.Name = "BarMacchine"
        '
        'BarSysLog
        '
        Me.BarSysLog.Caption = "Log SysLog"
        Me.BarSysLog.Id = 15
        Me.BarSysLog.ImageOptions.SvgImage = My.Resources.Resources.charthorizontalaxis_logscale
        Me.BarSysLog.Name = "BarSysLog"
        '
        'BarPrintLog
        '
        Me.BarPrintLog.Caption = "Log Stampe"
        Me.BarPrintLog.Id = 16
        Me.BarPrintLog.ImageOptions.SvgImage = My.Resources.Resources.printtitles
        Me.BarPrintLog.Name = "BarPrintLog"
        '
        'R1
        '
        Me.R1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.P1, Me.P2, Me.P3})
        Me.R1.Name = "R1"
        Me.R1.Text = "Principale"
        '
        'P1
        '
        Me.P1.ItemLinks.Add(Me.BarChiudi)
        Me.P1.ItemLinks.Add(Me.BarAggiornamenti)
        Me.P1.ItemLinks.Add(Me.BarConfig)
        Me.P1.ItemLinks.Add(Me.BarMacchine)
        Me.P1.ItemLinks.Add(Me.BarSoc)
        Me.P1.Name = "P1"
        Me.P1.Text = "Programma"
        '
        'P2
        '
        Me.P2.ItemLinks.Add(Me.BarAccessLog)
        Me.P2.ItemLinks.Add(Me.BarAccessiFile)
        Me.P2.ItemLinks.Add(Me.BarAccessiUsb)
        Me.P2.ItemLinks.Add(Me.BarAuditSql)
        Me.P2.ItemLinks.Add(Me.BarLogProcessi)
        Me.P2.ItemLinks.Add(Me.BarLogFalliti)
        Me.P2.ItemLinks.Add(Me.BarSysLog)
        Me.P2.ItemLinks.Add(Me.BarPrintLog)
        Me.P2.Name = "P2"
        Me.P2.Text = "Log"
        '
        'P3
        '
        Me.P3.ItemLinks.Add(Me.BarInventarioSW)
        Me.P3.ItemLinks.Add(Me.BarInventarioHW)
        Me.P3.Name = "P3"
        Me.P3.Text = "Inventari"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.Made)
        Me.RibbonStatusBar.ItemLinks.Add(Me.sVersione)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 748)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1338, 37)
        '
        'Xmdi
        '
        Me.Xmdi.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xmdi.Appearance.Options.UseFont = True
        Me.Xmdi.AppearancePage.HeaderActive.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Xmdi.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.Xmdi.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeader
        Me.Xmdi.FloatOnDoubleClick = DevExpress.Utils.DefaultBoolean.[False]
        Me.Xmdi.MdiParent = Me
        '
        'Looker
        '
        Me.Looker.LookAndFeel.SkinName = "WXI"
        '
        'UpLife
        '
        Me.UpLife.ApplicationId = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.UpLife.BypassProxyOnLocal = True
        Me.UpLife.PublicKeyToken = resources.GetString("UpLife.PublicKeyToken")
        Me.UpLife.UpdateLocation = "http://www.update-server.example/update/viewer"
        Me.UpLife.UseHostAssemblyVersion = True
        '
        'BarSoc
        '
        Me.BarSoc.Caption = "SOC"
        Me.BarSoc.Id = 17
        Me.BarSoc.ImageOptions.SvgImage = CType(resources.GetObject("BarSoc.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSoc.Name = "BarSoc"
        '
        'FrmGestione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1338, 785)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources._810
        Me.IsMdiContainer = True
        Me.Name = "FrmGestione"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Gestione"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Xmdi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents R1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents P1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarChiudi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents P2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarAggiornamenti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAccessLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAccessiFile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAccessiUsb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAuditSql As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarLogProcessi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarLogFalliti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarInventarioSW As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents P3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarInventarioHW As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Xmdi As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents Looker As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents Made As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents sVersione As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarConfig As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarMacchine As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UpLife As Kjs.AppLife.Update.Controller.UpdateController
    Friend WithEvents BarSysLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPrintLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSoc As DevExpress.XtraBars.BarButtonItem
End Class
