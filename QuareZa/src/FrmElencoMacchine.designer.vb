<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmElencoMacchine
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmElencoMacchine))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue6 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule10 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue7 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule11 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue8 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule12 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue9 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule13 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue10 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule14 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet1 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet1 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon1 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon2 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon3 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon4 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon5 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim GridFormatRule15 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet2 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet2 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon6 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon7 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon8 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon9 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon10 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMINUTI_SCANSIONI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSPAZIO_DISPONIBILE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xLog = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLog = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xFail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPFAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescrizione = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprossima_scansione = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colstart_sched = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colSTOP_SCHED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colNoFest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CkCancella = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colSel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SelColonna = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colultima_scansione = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colACCESSO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcancella = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colscan_application = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CkApplication = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colpriorita = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CkPriority = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colNLOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GoRT = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUTENTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNFAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlert = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colALLARME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ckAllarme = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colGRUPPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colULTIMO_ACCESSO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAC_ADDRESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSISTEMA_WINDOWS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCPU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIALE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarMan = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarEsci = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEsporta = New DevExpress.XtraBars.BarSubItem()
        Me.BarExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHtml = New DevExpress.XtraBars.BarButtonItem()
        Me.BarPdf = New DevExpress.XtraBars.BarButtonItem()
        Me.BarTesto = New DevExpress.XtraBars.BarButtonItem()
        Me.BarRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.BarInfoMacchina = New DevExpress.XtraBars.BarButtonItem()
        Me.BarInfoSoftware = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarMessaggio = New DevExpress.XtraBars.BarStaticItem()
        Me.BarLegenda = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarCancella = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSalva = New DevExpress.XtraBars.BarButtonItem()
        Me.BarImpersonate = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDeSel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDiscovering = New DevExpress.XtraBars.BarButtonItem()
        Me.BarImpostaTutte = New DevExpress.XtraBars.BarButtonItem()
        Me.BarPrenota = New DevExpress.XtraBars.BarButtonItem()
        Me.BarObsolete = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCustom = New DevExpress.XtraBars.BarButtonItem()
        Me.BarApri = New DevExpress.XtraBars.BarButtonItem()
        Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CkCancella, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelColonna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CkApplication, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CkPriority, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoRT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllarme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colnome
        '
        Me.colnome.Caption = "Macchina"
        Me.colnome.FieldName = "NOME"
        Me.colnome.ImageOptions.SvgImage = CType(resources.GetObject("colnome.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colnome.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.ReadOnly = True
        Me.colnome.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 6
        '
        'colMINUTI_SCANSIONI
        '
        Me.colMINUTI_SCANSIONI.Caption = "Tempo Scansione"
        Me.colMINUTI_SCANSIONI.DisplayFormat.FormatString = "n0"
        Me.colMINUTI_SCANSIONI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMINUTI_SCANSIONI.FieldName = "MINUTI_SCANSIONI"
        Me.colMINUTI_SCANSIONI.ImageOptions.SvgImage = CType(resources.GetObject("colMINUTI_SCANSIONI.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colMINUTI_SCANSIONI.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colMINUTI_SCANSIONI.Name = "colMINUTI_SCANSIONI"
        Me.colMINUTI_SCANSIONI.OptionsColumn.AllowEdit = False
        Me.colMINUTI_SCANSIONI.OptionsColumn.ReadOnly = True
        Me.colMINUTI_SCANSIONI.Visible = True
        Me.colMINUTI_SCANSIONI.VisibleIndex = 13
        Me.colMINUTI_SCANSIONI.Width = 109
        '
        'colSPAZIO_DISPONIBILE
        '
        Me.colSPAZIO_DISPONIBILE.Caption = "Spazio Disponibile"
        Me.colSPAZIO_DISPONIBILE.FieldName = "SPAZIO_LIBERO"
        Me.colSPAZIO_DISPONIBILE.Name = "colSPAZIO_DISPONIBILE"
        Me.colSPAZIO_DISPONIBILE.OptionsColumn.AllowEdit = False
        Me.colSPAZIO_DISPONIBILE.OptionsColumn.ReadOnly = True
        Me.colSPAZIO_DISPONIBILE.Visible = True
        Me.colSPAZIO_DISPONIBILE.VisibleIndex = 5
        '
        'xLog
        '
        Me.xLog.Caption = "xLog"
        Me.xLog.FieldName = "PLOG"
        Me.xLog.Name = "xLog"
        Me.xLog.OptionsColumn.AllowEdit = False
        Me.xLog.OptionsColumn.AllowShowHide = False
        Me.xLog.OptionsColumn.ReadOnly = True
        '
        'colPLog
        '
        Me.colPLog.Caption = "Diff Log"
        Me.colPLog.Name = "colPLog"
        Me.colPLog.OptionsColumn.AllowEdit = False
        Me.colPLog.OptionsColumn.ReadOnly = True
        Me.colPLog.Visible = True
        Me.colPLog.VisibleIndex = 2
        '
        'xFail
        '
        Me.xFail.Caption = "xFail"
        Me.xFail.FieldName = "PFAIL"
        Me.xFail.Name = "xFail"
        Me.xFail.OptionsColumn.AllowEdit = False
        Me.xFail.OptionsColumn.AllowShowHide = False
        Me.xFail.OptionsColumn.ReadOnly = True
        '
        'colPFAIL
        '
        Me.colPFAIL.Caption = "Diff Fail"
        Me.colPFAIL.Name = "colPFAIL"
        Me.colPFAIL.OptionsColumn.AllowEdit = False
        Me.colPFAIL.OptionsColumn.ReadOnly = True
        Me.colPFAIL.Visible = True
        Me.colPFAIL.VisibleIndex = 4
        '
        'GC
        '
        Me.GC.Cursor = System.Windows.Forms.Cursors.Default
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.Location = New System.Drawing.Point(0, 39)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CkCancella, Me.SelColonna, Me.RepositoryItemTimeEdit1, Me.RepositoryItemTimeEdit2, Me.CkApplication, Me.CkPriority, Me.GoRT, Me.ckAllarme})
        Me.GC.Size = New System.Drawing.Size(1361, 620)
        Me.GC.TabIndex = 1
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV, Me.GridView2})
        '
        'GV
        '
        Me.GV.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GV.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.GV.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.GV.Appearance.DetailTip.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.DetailTip.Options.UseFont = True
        Me.GV.Appearance.Empty.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.Empty.Options.UseFont = True
        Me.GV.Appearance.EvenRow.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.EvenRow.Options.UseFont = True
        Me.GV.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GV.Appearance.FilterPanel.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.FilterPanel.Options.UseFont = True
        Me.GV.Appearance.FixedLine.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.FixedLine.Options.UseFont = True
        Me.GV.Appearance.FocusedCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.FocusedCell.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.BackColor = System.Drawing.Color.Transparent
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GV.Appearance.FocusedRow.Options.UseFont = True
        Me.GV.Appearance.FooterPanel.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.FooterPanel.Options.UseFont = True
        Me.GV.Appearance.GroupButton.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.GroupButton.Options.UseFont = True
        Me.GV.Appearance.GroupFooter.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.GroupFooter.Options.UseFont = True
        Me.GV.Appearance.GroupPanel.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.GroupPanel.Options.UseFont = True
        Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.GroupRow.Options.UseFont = True
        Me.GV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GV.Appearance.HorzLine.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.HorzLine.Options.UseFont = True
        Me.GV.Appearance.HotTrackedRow.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.HotTrackedRow.Options.UseFont = True
        Me.GV.Appearance.OddRow.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.OddRow.Options.UseFont = True
        Me.GV.Appearance.Preview.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.Preview.Options.UseFont = True
        Me.GV.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.Row.Options.UseFont = True
        Me.GV.Appearance.RowSeparator.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.RowSeparator.Options.UseFont = True
        Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.SelectedRow.Options.UseFont = True
        Me.GV.Appearance.TopNewRow.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.TopNewRow.Options.UseFont = True
        Me.GV.Appearance.VertLine.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.VertLine.Options.UseFont = True
        Me.GV.Appearance.ViewCaption.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GV.Appearance.ViewCaption.Options.UseFont = True
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.coldescrizione, Me.colprossima_scansione, Me.colstart_sched, Me.colSTOP_SCHED, Me.colNoFest, Me.colSel, Me.colultima_scansione, Me.colACCESSO, Me.colcancella, Me.cID, Me.colscan_application, Me.colpriorita, Me.colNLOG, Me.colRT, Me.colIP, Me.colUTENTE, Me.colTIPO, Me.colNFAIL, Me.colAlert, Me.colALLARME, Me.colGRUPPO, Me.colULTIMO_ACCESSO, Me.colMINUTI_SCANSIONI, Me.colSPAZIO_DISPONIBILE, Me.colMAC_ADDRESS, Me.colSISTEMA_WINDOWS, Me.colCPU, Me.colSERIALE, Me.colPLog, Me.colPFAIL, Me.xLog, Me.xFail})
        GridFormatRule1.Column = Me.colnome
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.Lime
        FormatConditionRuleExpression1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseFont = True
        FormatConditionRuleExpression1.Expression = "[TIPO_SCHED] = 2"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule2.Column = Me.colnome
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleExpression2.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Appearance.Options.UseFont = True
        FormatConditionRuleExpression2.Expression = "[TIPO_SCHED] = 1"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        GridFormatRule3.Column = Me.colnome
        GridFormatRule3.Name = "Format2"
        FormatConditionRuleExpression3.Appearance.BackColor = System.Drawing.Color.Red
        FormatConditionRuleExpression3.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        FormatConditionRuleExpression3.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression3.Appearance.Options.UseFont = True
        FormatConditionRuleExpression3.Expression = "[TIPO_SCHED] = 0"
        GridFormatRule3.Rule = FormatConditionRuleExpression3
        GridFormatRule4.Column = Me.colMINUTI_SCANSIONI
        GridFormatRule4.Name = "Minuti 0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Blue
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.GreaterOrEqual
        FormatConditionRuleValue1.Value1 = 0
        GridFormatRule4.Rule = FormatConditionRuleValue1
        GridFormatRule5.Column = Me.colMINUTI_SCANSIONI
        GridFormatRule5.Name = "Minuti > 10"
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.GreaterOrEqual
        FormatConditionRuleValue2.Value1 = 10
        GridFormatRule5.Rule = FormatConditionRuleValue2
        GridFormatRule6.Column = Me.colMINUTI_SCANSIONI
        GridFormatRule6.Name = "Minuti > 20"
        FormatConditionRuleValue3.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.Gold
        FormatConditionRuleValue3.Appearance.Options.UseFont = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.GreaterOrEqual
        FormatConditionRuleValue3.Value1 = 20
        GridFormatRule6.Rule = FormatConditionRuleValue3
        GridFormatRule7.Column = Me.colMINUTI_SCANSIONI
        GridFormatRule7.Name = "Minuti > 30"
        FormatConditionRuleValue4.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.Orange
        FormatConditionRuleValue4.Appearance.Options.UseFont = True
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.GreaterOrEqual
        FormatConditionRuleValue4.Value1 = 30
        GridFormatRule7.Rule = FormatConditionRuleValue4
        GridFormatRule8.Column = Me.colMINUTI_SCANSIONI
        GridFormatRule8.Name = "Minuti > 40"
        FormatConditionRuleValue5.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue5.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue5.Appearance.Options.UseFont = True
        FormatConditionRuleValue5.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.GreaterOrEqual
        FormatConditionRuleValue5.Value1 = 40
        GridFormatRule8.Rule = FormatConditionRuleValue5
        GridFormatRule9.Column = Me.colMINUTI_SCANSIONI
        GridFormatRule9.Name = "Minuti > 60"
        FormatConditionRuleValue6.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue6.Appearance.ForeColor = System.Drawing.Color.Fuchsia
        FormatConditionRuleValue6.Appearance.Options.UseFont = True
        FormatConditionRuleValue6.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue6.Condition = DevExpress.XtraEditors.FormatCondition.GreaterOrEqual
        FormatConditionRuleValue6.Value1 = 60
        GridFormatRule9.Rule = FormatConditionRuleValue6
        GridFormatRule10.Column = Me.colSPAZIO_DISPONIBILE
        GridFormatRule10.Name = "Spazio > 100"
        FormatConditionRuleValue7.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue7.Appearance.Options.UseFont = True
        FormatConditionRuleValue7.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue7.Condition = DevExpress.XtraEditors.FormatCondition.Greater
        FormatConditionRuleValue7.Value1 = 100
        GridFormatRule10.Rule = FormatConditionRuleValue7
        GridFormatRule11.Column = Me.colSPAZIO_DISPONIBILE
        GridFormatRule11.Name = "Spazio < 100"
        FormatConditionRuleValue8.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue8.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleValue8.Appearance.Options.UseFont = True
        FormatConditionRuleValue8.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue8.Condition = DevExpress.XtraEditors.FormatCondition.LessOrEqual
        FormatConditionRuleValue8.Value1 = 100
        GridFormatRule11.Rule = FormatConditionRuleValue8
        GridFormatRule12.Column = Me.colSPAZIO_DISPONIBILE
        GridFormatRule12.Name = "Spazio < 50"
        FormatConditionRuleValue9.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue9.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        FormatConditionRuleValue9.Appearance.Options.UseFont = True
        FormatConditionRuleValue9.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue9.Condition = DevExpress.XtraEditors.FormatCondition.LessOrEqual
        FormatConditionRuleValue9.Value1 = 50
        GridFormatRule12.Rule = FormatConditionRuleValue9
        GridFormatRule13.Column = Me.colSPAZIO_DISPONIBILE
        GridFormatRule13.Name = "Spazio < 10"
        FormatConditionRuleValue10.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue10.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue10.Appearance.Options.UseFont = True
        FormatConditionRuleValue10.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue10.Condition = DevExpress.XtraEditors.FormatCondition.LessOrEqual
        FormatConditionRuleValue10.Value1 = 10
        GridFormatRule13.Rule = FormatConditionRuleValue10
        GridFormatRule14.Column = Me.xLog
        GridFormatRule14.ColumnApplyTo = Me.colPLog
        GridFormatRule14.Name = "P Log"
        FormatConditionIconSet1.CategoryName = "Positive/Negative"
        FormatConditionIconSetIcon1.PredefinedName = "Arrows5_5.png"
        FormatConditionIconSetIcon1.Value = New Decimal(New Integer() {-1, -1, -1, -2147483648})
        FormatConditionIconSetIcon2.PredefinedName = "Triangles3_3.png"
        FormatConditionIconSetIcon2.Value = New Decimal(New Integer() {100, 0, 0, -2147483648})
        FormatConditionIconSetIcon3.PredefinedName = "Triangles3_2.png"
        FormatConditionIconSetIcon3.Value = New Decimal(New Integer() {10, 0, 0, -2147483648})
        FormatConditionIconSetIcon3.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.Greater
        FormatConditionIconSetIcon4.PredefinedName = "Triangles3_1.png"
        FormatConditionIconSetIcon4.Value = New Decimal(New Integer() {10, 0, 0, 0})
        FormatConditionIconSetIcon5.PredefinedName = "Arrows3_1.png"
        FormatConditionIconSetIcon5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon1)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon2)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon3)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon4)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon5)
        FormatConditionIconSet1.Name = "PositiveNegativeTriangles"
        FormatConditionIconSet1.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Automatic
        FormatConditionRuleIconSet1.IconSet = FormatConditionIconSet1
        GridFormatRule14.Rule = FormatConditionRuleIconSet1
        GridFormatRule15.Column = Me.xFail
        GridFormatRule15.ColumnApplyTo = Me.colPFAIL
        GridFormatRule15.Name = "P Fail"
        FormatConditionIconSet2.CategoryName = "Positive/Negative"
        FormatConditionIconSetIcon6.PredefinedName = "TrafficLights23_1.png"
        FormatConditionIconSetIcon6.Value = New Decimal(New Integer() {-1, -1, -1, -2147483648})
        FormatConditionIconSetIcon6.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.Greater
        FormatConditionIconSetIcon7.PredefinedName = "TrafficLights4_2.png"
        FormatConditionIconSetIcon7.Value = New Decimal(New Integer() {100, 0, 0, -2147483648})
        FormatConditionIconSetIcon8.PredefinedName = "Quarters5_5.png"
        FormatConditionIconSetIcon8.Value = New Decimal(New Integer() {10, 0, 0, -2147483648})
        FormatConditionIconSetIcon8.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.Greater
        FormatConditionIconSetIcon9.PredefinedName = "RedToBlack4_2.png"
        FormatConditionIconSetIcon9.Value = New Decimal(New Integer() {10, 0, 0, 0})
        FormatConditionIconSetIcon10.PredefinedName = "RedToBlack4_1.png"
        FormatConditionIconSetIcon10.Value = New Decimal(New Integer() {100, 0, 0, 0})
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon6)
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon7)
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon8)
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon9)
        FormatConditionIconSet2.Icons.Add(FormatConditionIconSetIcon10)
        FormatConditionIconSet2.Name = "PositiveNegativeTriangles"
        FormatConditionIconSet2.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Automatic
        FormatConditionRuleIconSet2.IconSet = FormatConditionIconSet2
        GridFormatRule15.Rule = FormatConditionRuleIconSet2
        Me.GV.FormatRules.Add(GridFormatRule1)
        Me.GV.FormatRules.Add(GridFormatRule2)
        Me.GV.FormatRules.Add(GridFormatRule3)
        Me.GV.FormatRules.Add(GridFormatRule4)
        Me.GV.FormatRules.Add(GridFormatRule5)
        Me.GV.FormatRules.Add(GridFormatRule6)
        Me.GV.FormatRules.Add(GridFormatRule7)
        Me.GV.FormatRules.Add(GridFormatRule8)
        Me.GV.FormatRules.Add(GridFormatRule9)
        Me.GV.FormatRules.Add(GridFormatRule10)
        Me.GV.FormatRules.Add(GridFormatRule11)
        Me.GV.FormatRules.Add(GridFormatRule12)
        Me.GV.FormatRules.Add(GridFormatRule13)
        Me.GV.FormatRules.Add(GridFormatRule14)
        Me.GV.FormatRules.Add(GridFormatRule15)
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsCustomization.AllowGroup = False
        Me.GV.OptionsLayout.Columns.StoreAllOptions = True
        Me.GV.OptionsLayout.StoreAllOptions = True
        Me.GV.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowFooter = True
        Me.GV.OptionsView.ShowGroupPanel = False
        '
        'coldescrizione
        '
        Me.coldescrizione.Caption = "Descrizione"
        Me.coldescrizione.FieldName = "DESCRIZIONE"
        Me.coldescrizione.ImageOptions.SvgImage = CType(resources.GetObject("coldescrizione.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.coldescrizione.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.coldescrizione.Name = "coldescrizione"
        Me.coldescrizione.OptionsColumn.AllowEdit = False
        Me.coldescrizione.OptionsColumn.ReadOnly = True
        Me.coldescrizione.Visible = True
        Me.coldescrizione.VisibleIndex = 11
        Me.coldescrizione.Width = 183
        '
        'colprossima_scansione
        '
        Me.colprossima_scansione.Caption = "Prossimo avvio"
        Me.colprossima_scansione.DisplayFormat.FormatString = "dd/MM/yyyy HH.mm t"
        Me.colprossima_scansione.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colprossima_scansione.FieldName = "PROSSIMA_SCANSIONE"
        Me.colprossima_scansione.Name = "colprossima_scansione"
        Me.colprossima_scansione.OptionsColumn.AllowEdit = False
        Me.colprossima_scansione.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprossima_scansione.OptionsColumn.ReadOnly = True
        Me.colprossima_scansione.OptionsFilter.AllowAutoFilter = False
        Me.colprossima_scansione.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colprossima_scansione.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colprossima_scansione.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
        Me.colprossima_scansione.Width = 120
        '
        'colstart_sched
        '
        Me.colstart_sched.Caption = "Ora inizio"
        Me.colstart_sched.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colstart_sched.FieldName = "START_SCHED"
        Me.colstart_sched.Name = "colstart_sched"
        Me.colstart_sched.OptionsColumn.AllowEdit = False
        Me.colstart_sched.OptionsColumn.ReadOnly = True
        Me.colstart_sched.Width = 38
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemTimeEdit1.DisplayFormat.FormatString = "HH.mm"
        Me.RepositoryItemTimeEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit1.EditFormat.FormatString = "HH.mm"
        Me.RepositoryItemTimeEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'colSTOP_SCHED
        '
        Me.colSTOP_SCHED.Caption = "Ora fine"
        Me.colSTOP_SCHED.ColumnEdit = Me.RepositoryItemTimeEdit2
        Me.colSTOP_SCHED.FieldName = "STOP_SCHED"
        Me.colSTOP_SCHED.Name = "colSTOP_SCHED"
        Me.colSTOP_SCHED.OptionsColumn.AllowEdit = False
        Me.colSTOP_SCHED.OptionsColumn.ReadOnly = True
        Me.colSTOP_SCHED.Width = 33
        '
        'RepositoryItemTimeEdit2
        '
        Me.RepositoryItemTimeEdit2.AutoHeight = False
        Me.RepositoryItemTimeEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemTimeEdit2.DisplayFormat.FormatString = "HH.mm"
        Me.RepositoryItemTimeEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit2.EditFormat.FormatString = "HH.mm"
        Me.RepositoryItemTimeEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemTimeEdit2.Name = "RepositoryItemTimeEdit2"
        '
        'colNoFest
        '
        Me.colNoFest.Caption = "Escludi festivi"
        Me.colNoFest.ColumnEdit = Me.CkCancella
        Me.colNoFest.FieldName = "NOFEST_SCHED"
        Me.colNoFest.Name = "colNoFest"
        Me.colNoFest.OptionsColumn.AllowEdit = False
        Me.colNoFest.OptionsColumn.ReadOnly = True
        Me.colNoFest.Width = 93
        '
        'CkCancella
        '
        Me.CkCancella.AutoHeight = False
        Me.CkCancella.Caption = "Check"
        Me.CkCancella.CheckBoxOptions.Style = CType(13, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.CkCancella.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.CkCancella.Name = "CkCancella"
        '
        'colSel
        '
        Me.colSel.Caption = "SEL"
        Me.colSel.ColumnEdit = Me.SelColonna
        Me.colSel.FieldName = "SELEZIONATO"
        Me.colSel.ImageOptions.SvgImage = CType(resources.GetObject("colSel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colSel.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colSel.Name = "colSel"
        Me.colSel.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colSel.Visible = True
        Me.colSel.VisibleIndex = 0
        Me.colSel.Width = 34
        '
        'SelColonna
        '
        Me.SelColonna.AutoHeight = False
        Me.SelColonna.Caption = "Check"
        Me.SelColonna.CheckBoxOptions.Style = CType(13, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.SelColonna.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.SelColonna.Name = "SelColonna"
        '
        'colultima_scansione
        '
        Me.colultima_scansione.Caption = "Ultima Scansione"
        Me.colultima_scansione.DisplayFormat.FormatString = "dd/MM/yyyy HH.mm t"
        Me.colultima_scansione.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colultima_scansione.FieldName = "ULTIMA_SCANSIONE"
        Me.colultima_scansione.ImageOptions.SvgImage = CType(resources.GetObject("colultima_scansione.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colultima_scansione.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colultima_scansione.Name = "colultima_scansione"
        Me.colultima_scansione.OptionsColumn.AllowEdit = False
        Me.colultima_scansione.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colultima_scansione.OptionsColumn.ReadOnly = True
        Me.colultima_scansione.OptionsFilter.AllowAutoFilter = False
        Me.colultima_scansione.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colultima_scansione.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colultima_scansione.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colultima_scansione.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
        Me.colultima_scansione.Visible = True
        Me.colultima_scansione.VisibleIndex = 12
        Me.colultima_scansione.Width = 147
        '
        'colACCESSO
        '
        Me.colACCESSO.Caption = "Ultimo Stato"
        Me.colACCESSO.FieldName = "ACCESSO"
        Me.colACCESSO.Name = "colACCESSO"
        Me.colACCESSO.OptionsColumn.AllowEdit = False
        Me.colACCESSO.OptionsColumn.ReadOnly = True
        '
        'colcancella
        '
        Me.colcancella.Caption = "Cancella Registro"
        Me.colcancella.ColumnEdit = Me.CkCancella
        Me.colcancella.FieldName = "CANCELLA_LOG"
        Me.colcancella.ImageOptions.SvgImage = CType(resources.GetObject("colcancella.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colcancella.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colcancella.Name = "colcancella"
        Me.colcancella.OptionsColumn.AllowEdit = False
        Me.colcancella.OptionsColumn.ReadOnly = True
        Me.colcancella.ToolTip = "Se attivo, verranno azzerate le sezioni Security e Application ad ogni scansione" & _
    ". Se disattivo, i tempi di scansione si allungheranno notevolmente."
        Me.colcancella.Visible = True
        Me.colcancella.VisibleIndex = 15
        Me.colcancella.Width = 85
        '
        'cID
        '
        Me.cID.Caption = "ID"
        Me.cID.FieldName = "ID"
        Me.cID.Name = "cID"
        Me.cID.OptionsColumn.AllowEdit = False
        Me.cID.OptionsColumn.AllowShowHide = False
        Me.cID.OptionsColumn.ReadOnly = True
        '
        'colscan_application
        '
        Me.colscan_application.Caption = "Lascia Application"
        Me.colscan_application.ColumnEdit = Me.CkApplication
        Me.colscan_application.FieldName = "SCAN_APPLICATION"
        Me.colscan_application.Name = "colscan_application"
        Me.colscan_application.OptionsColumn.AllowEdit = False
        Me.colscan_application.OptionsColumn.ReadOnly = True
        Me.colscan_application.ToolTip = "Selezionando l'opzione il sistema non andrà ad azzerare la categoria ""Applicazion" & _
    "i"" per questa macchina. "
        Me.colscan_application.Width = 63
        '
        'CkApplication
        '
        Me.CkApplication.AutoHeight = False
        Me.CkApplication.CheckBoxOptions.Style = CType(13, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.CkApplication.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.CkApplication.Name = "CkApplication"
        '
        'colpriorita
        '
        Me.colpriorita.Caption = "Ha Priorità"
        Me.colpriorita.ColumnEdit = Me.CkPriority
        Me.colpriorita.FieldName = "PRIORITA"
        Me.colpriorita.Name = "colpriorita"
        Me.colpriorita.OptionsColumn.AllowEdit = False
        Me.colpriorita.OptionsColumn.ReadOnly = True
        Me.colpriorita.ToolTip = "Le macchine con priorità avranno un tempo di scansione ridotto rispetto alle altr" & _
    "e"
        Me.colpriorita.Width = 52
        '
        'CkPriority
        '
        Me.CkPriority.AutoHeight = False
        Me.CkPriority.CheckBoxOptions.Style = CType(13, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.CkPriority.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.CkPriority.Name = "CkPriority"
        '
        'colNLOG
        '
        Me.colNLOG.Caption = "N° Log"
        Me.colNLOG.FieldName = "NLOG"
        Me.colNLOG.ImageOptions.SvgImage = CType(resources.GetObject("colNLOG.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colNLOG.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colNLOG.Name = "colNLOG"
        Me.colNLOG.OptionsColumn.AllowEdit = False
        Me.colNLOG.OptionsColumn.ReadOnly = True
        Me.colNLOG.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NLOG", "{0:0.##}")})
        Me.colNLOG.Visible = True
        Me.colNLOG.VisibleIndex = 1
        Me.colNLOG.Width = 53
        '
        'colRT
        '
        Me.colRT.Caption = "RT"
        Me.colRT.ColumnEdit = Me.GoRT
        Me.colRT.FieldName = "RT"
        Me.colRT.ImageOptions.SvgImage = CType(resources.GetObject("colRT.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colRT.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colRT.Name = "colRT"
        Me.colRT.OptionsColumn.AllowEdit = False
        Me.colRT.OptionsColumn.ReadOnly = True
        Me.colRT.Visible = True
        Me.colRT.VisibleIndex = 16
        Me.colRT.Width = 52
        '
        'GoRT
        '
        Me.GoRT.AutoHeight = False
        Me.GoRT.CheckBoxOptions.Style = CType(3, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.GoRT.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GoRT.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.GoRT.ImageOptions.SvgImageChecked = CType(resources.GetObject("GoRT.ImageOptions.SvgImageChecked"), DevExpress.Utils.Svg.SvgImage)
        Me.GoRT.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.GoRT.Name = "GoRT"
        '
        'colIP
        '
        Me.colIP.Caption = "IP"
        Me.colIP.FieldName = "IP"
        Me.colIP.ImageOptions.SvgImage = CType(resources.GetObject("colIP.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colIP.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colIP.Name = "colIP"
        Me.colIP.OptionsColumn.AllowEdit = False
        Me.colIP.OptionsColumn.ReadOnly = True
        Me.colIP.Visible = True
        Me.colIP.VisibleIndex = 8
        Me.colIP.Width = 74
        '
        'colUTENTE
        '
        Me.colUTENTE.Caption = "Utente"
        Me.colUTENTE.FieldName = "UTENTE"
        Me.colUTENTE.ImageOptions.SvgImage = CType(resources.GetObject("colUTENTE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colUTENTE.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colUTENTE.Name = "colUTENTE"
        Me.colUTENTE.OptionsColumn.AllowEdit = False
        Me.colUTENTE.OptionsColumn.ReadOnly = True
        Me.colUTENTE.Visible = True
        Me.colUTENTE.VisibleIndex = 10
        Me.colUTENTE.Width = 74
        '
        'colTIPO
        '
        Me.colTIPO.Caption = "Tipo"
        Me.colTIPO.FieldName = "TIPO"
        Me.colTIPO.ImageOptions.SvgImage = CType(resources.GetObject("colTIPO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colTIPO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colTIPO.Name = "colTIPO"
        Me.colTIPO.OptionsColumn.AllowEdit = False
        Me.colTIPO.OptionsColumn.ReadOnly = True
        Me.colTIPO.Visible = True
        Me.colTIPO.VisibleIndex = 17
        Me.colTIPO.Width = 64
        '
        'colNFAIL
        '
        Me.colNFAIL.Caption = "N° Fail"
        Me.colNFAIL.FieldName = "NFAIL"
        Me.colNFAIL.ImageOptions.SvgImage = CType(resources.GetObject("colNFAIL.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colNFAIL.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colNFAIL.Name = "colNFAIL"
        Me.colNFAIL.OptionsColumn.AllowEdit = False
        Me.colNFAIL.OptionsColumn.ReadOnly = True
        Me.colNFAIL.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NFAIL", "{0:0.##}")})
        Me.colNFAIL.Visible = True
        Me.colNFAIL.VisibleIndex = 3
        Me.colNFAIL.Width = 69
        '
        'colAlert
        '
        Me.colAlert.Caption = "Notifica Programmi"
        Me.colAlert.ColumnEdit = Me.CkPriority
        Me.colAlert.FieldName = "ALERT"
        Me.colAlert.Name = "colAlert"
        Me.colAlert.OptionsColumn.AllowEdit = False
        Me.colAlert.OptionsColumn.ReadOnly = True
        Me.colAlert.Width = 57
        '
        'colALLARME
        '
        Me.colALLARME.Caption = "Allarme"
        Me.colALLARME.ColumnEdit = Me.ckAllarme
        Me.colALLARME.FieldName = "ALLARME"
        Me.colALLARME.ImageOptions.SvgImage = CType(resources.GetObject("colALLARME.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colALLARME.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colALLARME.Name = "colALLARME"
        Me.colALLARME.OptionsColumn.AllowEdit = False
        Me.colALLARME.OptionsColumn.ReadOnly = True
        Me.colALLARME.Visible = True
        Me.colALLARME.VisibleIndex = 18
        Me.colALLARME.Width = 99
        '
        'ckAllarme
        '
        Me.ckAllarme.AutoHeight = False
        Me.ckAllarme.CheckBoxOptions.Style = CType(3, DevExpress.XtraEditors.Controls.CheckBoxStyle)
        Me.ckAllarme.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ckAllarme.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.ckAllarme.ImageOptions.SvgImageChecked = CType(resources.GetObject("ckAllarme.ImageOptions.SvgImageChecked"), DevExpress.Utils.Svg.SvgImage)
        Me.ckAllarme.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.ckAllarme.Name = "ckAllarme"
        '
        'colGRUPPO
        '
        Me.colGRUPPO.Caption = "Gruppo"
        Me.colGRUPPO.FieldName = "GRUPPO"
        Me.colGRUPPO.ImageOptions.SvgImage = CType(resources.GetObject("colGRUPPO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colGRUPPO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colGRUPPO.Name = "colGRUPPO"
        Me.colGRUPPO.OptionsColumn.AllowEdit = False
        Me.colGRUPPO.OptionsColumn.ReadOnly = True
        Me.colGRUPPO.Visible = True
        Me.colGRUPPO.VisibleIndex = 7
        Me.colGRUPPO.Width = 82
        '
        'colULTIMO_ACCESSO
        '
        Me.colULTIMO_ACCESSO.Caption = "Ultimo Accesso"
        Me.colULTIMO_ACCESSO.DisplayFormat.FormatString = "dd/MM/yyyy HH.mm t"
        Me.colULTIMO_ACCESSO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colULTIMO_ACCESSO.FieldName = "ULTIMO_ACCESSO"
        Me.colULTIMO_ACCESSO.ImageOptions.SvgImage = CType(resources.GetObject("colULTIMO_ACCESSO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colULTIMO_ACCESSO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colULTIMO_ACCESSO.Name = "colULTIMO_ACCESSO"
        Me.colULTIMO_ACCESSO.OptionsColumn.AllowEdit = False
        Me.colULTIMO_ACCESSO.OptionsColumn.ReadOnly = True
        Me.colULTIMO_ACCESSO.Visible = True
        Me.colULTIMO_ACCESSO.VisibleIndex = 14
        Me.colULTIMO_ACCESSO.Width = 138
        '
        'colMAC_ADDRESS
        '
        Me.colMAC_ADDRESS.Caption = "Mac Address"
        Me.colMAC_ADDRESS.FieldName = "MAC_ADDRESS"
        Me.colMAC_ADDRESS.Name = "colMAC_ADDRESS"
        Me.colMAC_ADDRESS.OptionsColumn.AllowEdit = False
        Me.colMAC_ADDRESS.OptionsColumn.ReadOnly = True
        Me.colMAC_ADDRESS.Visible = True
        Me.colMAC_ADDRESS.VisibleIndex = 9
        '
        'colSISTEMA_WINDOWS
        '
        Me.colSISTEMA_WINDOWS.Caption = "S.O. Windows"
        Me.colSISTEMA_WINDOWS.FieldName = "SISTEMA_WINDOWS"
        Me.colSISTEMA_WINDOWS.Name = "colSISTEMA_WINDOWS"
        Me.colSISTEMA_WINDOWS.OptionsColumn.AllowEdit = False
        Me.colSISTEMA_WINDOWS.OptionsColumn.ReadOnly = True
        '
        'colCPU
        '
        Me.colCPU.Caption = "CPU"
        Me.colCPU.FieldName = "CPU"
        Me.colCPU.Name = "colCPU"
        Me.colCPU.OptionsColumn.AllowEdit = False
        Me.colCPU.OptionsColumn.ReadOnly = True
        '
        'colSERIALE
        '
        Me.colSERIALE.Caption = "Serial Number"
        Me.colSERIALE.FieldName = "SERIAL"
        Me.colSERIALE.Name = "colSERIALE"
        Me.colSERIALE.OptionsColumn.AllowEdit = False
        Me.colSERIALE.OptionsColumn.ReadOnly = True
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GC
        Me.GridView2.Name = "GridView2"
        '
        'BarMan
        '
        Me.BarMan.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarMan.DockControls.Add(Me.barDockControlTop)
        Me.BarMan.DockControls.Add(Me.barDockControlBottom)
        Me.BarMan.DockControls.Add(Me.barDockControlLeft)
        Me.BarMan.DockControls.Add(Me.barDockControlRight)
        Me.BarMan.Form = Me
        Me.BarMan.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEsci, Me.BarCancella, Me.BarEsporta, Me.BarExcel, Me.BarHtml, Me.BarPdf, Me.BarTesto, Me.BarRefresh, Me.BarMessaggio, Me.BarSalva, Me.BarImpersonate, Me.BarSel, Me.BarDeSel, Me.BarDiscovering, Me.BarImpostaTutte, Me.BarInfoMacchina, Me.BarInfoSoftware, Me.BarPrenota, Me.BarObsolete, Me.BarCustom, Me.BarApri, Me.BarLegenda})
        Me.BarMan.MaxItemId = 24
        Me.BarMan.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsci, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsporta, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarInfoMacchina, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarInfoSoftware, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarEsci
        '
        Me.BarEsci.Caption = "Esci"
        Me.BarEsci.Hint = "Esci dalla lista corrente"
        Me.BarEsci.Id = 0
        Me.BarEsci.ImageOptions.SvgImage = My.Resources.Resources.ErrorBadge
        Me.BarEsci.Name = "BarEsci"
        '
        'BarEsporta
        '
        Me.BarEsporta.Caption = "Esporta"
        Me.BarEsporta.Hint = "Esporta in vari formati, clicca per visualizzare le opzioni."
        Me.BarEsporta.Id = 2
        Me.BarEsporta.ImageOptions.SvgImage = My.Resources.Resources.exportfile
        Me.BarEsporta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHtml), New DevExpress.XtraBars.LinkPersistInfo(Me.BarPdf), New DevExpress.XtraBars.LinkPersistInfo(Me.BarTesto)})
        Me.BarEsporta.Name = "BarEsporta"
        '
        'BarExcel
        '
        Me.BarExcel.Caption = "Excel"
        Me.BarExcel.Id = 3
        Me.BarExcel.ImageOptions.SvgImage = My.Resources.Resources.exporttoxlsx
        Me.BarExcel.Name = "BarExcel"
        '
        'BarHtml
        '
        Me.BarHtml.Caption = "Html"
        Me.BarHtml.Id = 4
        Me.BarHtml.ImageOptions.SvgImage = CType(resources.GetObject("BarHtml.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarHtml.Name = "BarHtml"
        '
        'BarPdf
        '
        Me.BarPdf.Caption = "Pdf"
        Me.BarPdf.Id = 5
        Me.BarPdf.ImageOptions.SvgImage = CType(resources.GetObject("BarPdf.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarPdf.Name = "BarPdf"
        '
        'BarTesto
        '
        Me.BarTesto.Caption = "Testo"
        Me.BarTesto.Id = 6
        Me.BarTesto.ImageOptions.SvgImage = CType(resources.GetObject("BarTesto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarTesto.Name = "BarTesto"
        '
        'BarRefresh
        '
        Me.BarRefresh.Caption = "Refresh"
        Me.BarRefresh.Hint = "Aggiorna il contenuto della lista"
        Me.BarRefresh.Id = 7
        Me.BarRefresh.ImageOptions.SvgImage = My.Resources.Resources.SyncBadge12
        Me.BarRefresh.Name = "BarRefresh"
        '
        'BarInfoMacchina
        '
        Me.BarInfoMacchina.Caption = "Informazioni Macchina"
        Me.BarInfoMacchina.Hint = "Visualizza le informazioni Hardware della macchina selezionata"
        Me.BarInfoMacchina.Id = 17
        Me.BarInfoMacchina.ImageOptions.SvgImage = My.Resources.Resources.PC1
        Me.BarInfoMacchina.Name = "BarInfoMacchina"
        '
        'BarInfoSoftware
        '
        Me.BarInfoSoftware.Caption = "Inventario Software"
        Me.BarInfoSoftware.Hint = "Visualizza l'inventario Software per la macchina selezionata (solo Windows)"
        Me.BarInfoSoftware.Id = 18
        Me.BarInfoSoftware.ImageOptions.SvgImage = My.Resources.Resources.AllApps
        Me.BarInfoSoftware.Name = "BarInfoSoftware"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarMessaggio, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarLegenda, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'BarMessaggio
        '
        Me.BarMessaggio.Caption = "Verde = Ultima connessione OK - Giallo = Connessione in corso - Rosso = Ultima c" & _
    "onnessione KO"
        Me.BarMessaggio.Id = 8
        Me.BarMessaggio.Name = "BarMessaggio"
        Me.BarMessaggio.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarLegenda
        '
        Me.BarLegenda.Caption = "Legenda"
        Me.BarLegenda.Id = 23
        Me.BarLegenda.ImageOptions.SvgImage = My.Resources.Resources.ButtonMenu
        Me.BarLegenda.Name = "BarLegenda"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarMan
        Me.barDockControlTop.Size = New System.Drawing.Size(1361, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 659)
        Me.barDockControlBottom.Manager = Me.BarMan
        Me.barDockControlBottom.Size = New System.Drawing.Size(1361, 39)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
        Me.barDockControlLeft.Manager = Me.BarMan
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 620)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1361, 39)
        Me.barDockControlRight.Manager = Me.BarMan
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 620)
        '
        'BarCancella
        '
        Me.BarCancella.Caption = "Cancella"
        Me.BarCancella.Hint = "Elimina il nominativo specificato"
        Me.BarCancella.Id = 1
        Me.BarCancella.ImageOptions.SvgImage = CType(resources.GetObject("BarCancella.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarCancella.Name = "BarCancella"
        '
        'BarSalva
        '
        Me.BarSalva.Caption = "Salva"
        Me.BarSalva.Hint = "Salva eventuali modifiche effettuate"
        Me.BarSalva.Id = 10
        Me.BarSalva.ImageOptions.SvgImage = CType(resources.GetObject("BarSalva.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSalva.Name = "BarSalva"
        '
        'BarImpersonate
        '
        Me.BarImpersonate.Caption = "Credenziali personalizzate"
        Me.BarImpersonate.Id = 11
        Me.BarImpersonate.ImageOptions.Image = CType(resources.GetObject("BarImpersonate.ImageOptions.Image"), System.Drawing.Image)
        Me.BarImpersonate.Name = "BarImpersonate"
        '
        'BarSel
        '
        Me.BarSel.Caption = "Seleziona tutte"
        Me.BarSel.Id = 13
        Me.BarSel.Name = "BarSel"
        '
        'BarDeSel
        '
        Me.BarDeSel.Caption = "Deseleziona tutte"
        Me.BarDeSel.Id = 14
        Me.BarDeSel.Name = "BarDeSel"
        '
        'BarDiscovering
        '
        Me.BarDiscovering.Caption = "Forza Inventario"
        Me.BarDiscovering.Hint = "Prenota un inventario di rete che verrà iniziato entro qualche minuto"
        Me.BarDiscovering.Id = 15
        Me.BarDiscovering.ImageOptions.SvgImage = CType(resources.GetObject("BarDiscovering.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarDiscovering.Name = "BarDiscovering"
        '
        'BarImpostaTutte
        '
        Me.BarImpostaTutte.Caption = "Impostazioni Generali"
        Me.BarImpostaTutte.Hint = "Le impostazioni globali per tutte le macchine"
        Me.BarImpostaTutte.Id = 16
        Me.BarImpostaTutte.ImageOptions.SvgImage = CType(resources.GetObject("BarImpostaTutte.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarImpostaTutte.Name = "BarImpostaTutte"
        '
        'BarPrenota
        '
        Me.BarPrenota.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarPrenota.Caption = "Prenota Scansione"
        Me.BarPrenota.Hint = "Imposta la priorità massima alla macchina selezionata, sarà la prossima in scansio" & _
    "ne dal sistema."
        Me.BarPrenota.Id = 19
        Me.BarPrenota.ImageOptions.SvgImage = CType(resources.GetObject("BarPrenota.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarPrenota.Name = "BarPrenota"
        '
        'BarObsolete
        '
        Me.BarObsolete.Caption = "Elimina Macchine Obsolete"
        Me.BarObsolete.Id = 20
        Me.BarObsolete.ImageOptions.SvgImage = CType(resources.GetObject("BarObsolete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarObsolete.Name = "BarObsolete"
        '
        'BarCustom
        '
        Me.BarCustom.Caption = "Accesso Personalizzato"
        Me.BarCustom.Id = 21
        Me.BarCustom.Name = "BarCustom"
        '
        'BarApri
        '
        Me.BarApri.Caption = "Apri"
        Me.BarApri.Id = 22
        Me.BarApri.Name = "BarApri"
        '
        'xSFD
        '
        Me.xSFD.FileName = Nothing
        '
        'FrmElencoMacchine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1361, 698)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmElencoMacchine"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco Macchine"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CkCancella, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelColonna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CkApplication, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CkPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoRT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllarme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescrizione As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprossima_scansione As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstart_sched As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colSTOP_SCHED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTimeEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents colNoFest As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CkCancella As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colSel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SelColonna As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colultima_scansione As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACCESSO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarMan As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarEsci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCancella As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSalva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEsporta As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHtml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarTesto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarMessaggio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarImpersonate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDeSel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDiscovering As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colcancella As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarImpostaTutte As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colscan_application As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CkApplication As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colpriorita As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CkPriority As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colNLOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarInfoMacchina As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarInfoSoftware As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xSFD As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents BarPrenota As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarObsolete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GoRT As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUTENTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarCustom As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarApri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTIPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNFAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlert As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALLARME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ckAllarme As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colGRUPPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colULTIMO_ACCESSO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMINUTI_SCANSIONI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPAZIO_DISPONIBILE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAC_ADDRESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSISTEMA_WINDOWS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCPU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERIALE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLog As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPFAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xLog As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xFail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarLegenda As DevExpress.XtraBars.BarButtonItem
End Class
