<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmLogPrint
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogPrint))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.colPercorso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GoMessaggio = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.Rislogin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GoGruppo = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colorigine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colutente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldataora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmessaggio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISLOGIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colisadmin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RisAdmin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colnome_admin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidaccesso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCODESTAMP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRECORDID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGRUPPO2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xOFD = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        Me.BarMan = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarEsci = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEsporta = New DevExpress.XtraBars.BarSubItem()
        Me.BarExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHtml = New DevExpress.XtraBars.BarButtonItem()
        Me.BarPdf = New DevExpress.XtraBars.BarButtonItem()
        Me.BarTesto = New DevExpress.XtraBars.BarButtonItem()
        Me.BarRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.BarApriFiltro = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarMessaggio = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarCancella = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSalva = New DevExpress.XtraBars.BarButtonItem()
        Me.BarApri = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCompattaDB = New DevExpress.XtraBars.BarButtonItem()
        Me.BarNuovoDB = New DevExpress.XtraBars.BarButtonItem()
        Me.BarVisualizzaDB = New DevExpress.XtraBars.BarButtonItem()
        Me.sBarra = New DevExpress.XtraBars.BarEditItem()
        Me.xBarra = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarAllarmi = New DevExpress.XtraBars.BarButtonItem()
        Me.tBarra = New DevExpress.XtraBars.BarStaticItem()
        Me.BarInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAttivaAllarme = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.BW = New System.ComponentModel.BackgroundWorker()
        Me.BarCaricamento = New DevExpress.XtraBars.BarStaticItem()
        CType(Me.GoMessaggio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rislogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoGruppo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RisAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xBarra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colPercorso
        '
        Me.colPercorso.Caption = "Percorso"
        Me.colPercorso.FieldName = "PERCORSO"
        Me.colPercorso.ImageOptions.SvgImage = CType(resources.GetObject("colPercorso.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colPercorso.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colPercorso.Name = "colPercorso"
        Me.colPercorso.OptionsColumn.AllowEdit = False
        Me.colPercorso.OptionsColumn.ReadOnly = True
        Me.colPercorso.Visible = True
        Me.colPercorso.VisibleIndex = 6
        Me.colPercorso.Width = 110
        '
        'coltipo
        '
        Me.coltipo.Caption = "Tipo"
        Me.coltipo.FieldName = "TIPO"
        Me.coltipo.ImageOptions.SvgImage = CType(resources.GetObject("coltipo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.coltipo.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.coltipo.Name = "coltipo"
        Me.coltipo.OptionsColumn.AllowEdit = False
        Me.coltipo.OptionsColumn.ReadOnly = True
        Me.coltipo.Visible = True
        Me.coltipo.VisibleIndex = 4
        Me.coltipo.Width = 70
        '
        'GoMessaggio
        '
        Me.GoMessaggio.AutoHeight = False
        Me.GoMessaggio.Name = "GoMessaggio"
        Me.GoMessaggio.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Rislogin
        '
        Me.Rislogin.AutoHeight = False
        Me.Rislogin.Caption = "Check"
        Me.Rislogin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined2
        Me.Rislogin.Name = "Rislogin"
        '
        'GoGruppo
        '
        Me.GoGruppo.AutoHeight = False
        Me.GoGruppo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GoGruppo.DisplayMember = "GRUPPO"
        Me.GoGruppo.Name = "GoGruppo"
        Me.GoGruppo.NullText = ""
        Me.GoGruppo.ValueMember = "NOME"
        '
        'GC
        '
        Me.GC.Cursor = System.Windows.Forms.Cursors.Default
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GC.EmbeddedNavigator.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GC.EmbeddedNavigator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GC.EmbeddedNavigator.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GC.Location = New System.Drawing.Point(0, 39)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.GoMessaggio, Me.Rislogin, Me.RisAdmin, Me.GoGruppo})
        Me.GC.Size = New System.Drawing.Size(1371, 672)
        Me.GC.TabIndex = 24
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        '
        'GV
        '
        Me.GV.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GV.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.GV.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.GV.Appearance.DetailTip.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.DetailTip.Options.UseFont = True
        Me.GV.Appearance.Empty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.Empty.Options.UseFont = True
        Me.GV.Appearance.EvenRow.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.EvenRow.Options.UseFont = True
        Me.GV.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GV.Appearance.FilterPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.FilterPanel.Options.UseFont = True
        Me.GV.Appearance.FixedLine.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.FixedLine.Options.UseFont = True
        Me.GV.Appearance.FocusedCell.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.FocusedCell.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.BackColor = System.Drawing.Color.Transparent
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GV.Appearance.FocusedRow.Options.UseFont = True
        Me.GV.Appearance.FooterPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.FooterPanel.Options.UseFont = True
        Me.GV.Appearance.GroupButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.GroupButton.Options.UseFont = True
        Me.GV.Appearance.GroupFooter.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.GroupFooter.Options.UseFont = True
        Me.GV.Appearance.GroupPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.GroupPanel.Options.UseFont = True
        Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.GroupRow.Options.UseFont = True
        Me.GV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GV.Appearance.HorzLine.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.HorzLine.Options.UseFont = True
        Me.GV.Appearance.HotTrackedRow.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.HotTrackedRow.Options.UseFont = True
        Me.GV.Appearance.OddRow.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.OddRow.Options.UseFont = True
        Me.GV.Appearance.Preview.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.Preview.Options.UseFont = True
        Me.GV.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.Row.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GV.Appearance.Row.Options.UseFont = True
        Me.GV.Appearance.Row.Options.UseForeColor = True
        Me.GV.Appearance.RowSeparator.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.RowSeparator.Options.UseFont = True
        Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.SelectedRow.Options.UseFont = True
        Me.GV.Appearance.TopNewRow.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.TopNewRow.Options.UseFont = True
        Me.GV.Appearance.VertLine.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.VertLine.Options.UseFont = True
        Me.GV.Appearance.ViewCaption.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.ViewCaption.Options.UseFont = True
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colcategoria, Me.coltipo, Me.colorigine, Me.colPC, Me.colutente, Me.coldataora, Me.colmessaggio, Me.colNOME, Me.colISLOGIN, Me.colisadmin, Me.colnome_admin, Me.colidaccesso, Me.colPercorso, Me.colCODESTAMP, Me.colRECORDID})
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colPercorso
        GridFormatRule1.Name = "Pdf"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.DarkRed
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "EndsWith([PERCORSO], '.pdf')"
        FormatConditionRuleValue1.PredefinedName = "Red Text"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GV.FormatRules.Add(GridFormatRule1)
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsLayout.Columns.StoreAllOptions = True
        Me.GV.OptionsLayout.StoreAllOptions = True
        Me.GV.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GV.OptionsView.AutoCalcPreviewLineCount = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Indicator
        Me.GV.PreviewFieldName = "MESSAGGIO"
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID_EVENTO"
        Me.colID.ImageOptions.SvgImage = CType(resources.GetObject("colID.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colID.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 49
        '
        'colcategoria
        '
        Me.colcategoria.Caption = "Categoria"
        Me.colcategoria.FieldName = "CATEGORIA"
        Me.colcategoria.ImageOptions.SvgImage = CType(resources.GetObject("colcategoria.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colcategoria.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colcategoria.Name = "colcategoria"
        Me.colcategoria.OptionsColumn.AllowEdit = False
        Me.colcategoria.OptionsColumn.ReadOnly = True
        Me.colcategoria.Visible = True
        Me.colcategoria.VisibleIndex = 3
        Me.colcategoria.Width = 107
        '
        'colorigine
        '
        Me.colorigine.Caption = "File"
        Me.colorigine.FieldName = "ORIGINE"
        Me.colorigine.ImageOptions.SvgImage = CType(resources.GetObject("colorigine.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colorigine.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colorigine.Name = "colorigine"
        Me.colorigine.OptionsColumn.AllowEdit = False
        Me.colorigine.OptionsColumn.ReadOnly = True
        Me.colorigine.Visible = True
        Me.colorigine.VisibleIndex = 5
        Me.colorigine.Width = 111
        '
        'colPC
        '
        Me.colPC.Caption = "PC"
        Me.colPC.FieldName = "PC"
        Me.colPC.ImageOptions.SvgImage = CType(resources.GetObject("colPC.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colPC.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colPC.Name = "colPC"
        Me.colPC.OptionsColumn.AllowEdit = False
        Me.colPC.OptionsColumn.ReadOnly = True
        Me.colPC.Visible = True
        Me.colPC.VisibleIndex = 7
        Me.colPC.Width = 108
        '
        'colutente
        '
        Me.colutente.Caption = "Utente"
        Me.colutente.FieldName = "UTENTE"
        Me.colutente.ImageOptions.SvgImage = CType(resources.GetObject("colutente.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colutente.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colutente.Name = "colutente"
        Me.colutente.OptionsColumn.AllowEdit = False
        Me.colutente.OptionsColumn.ReadOnly = True
        Me.colutente.Visible = True
        Me.colutente.VisibleIndex = 8
        Me.colutente.Width = 108
        '
        'coldataora
        '
        Me.coldataora.Caption = "Data Ora"
        Me.coldataora.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.coldataora.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.coldataora.FieldName = "DATAORA"
        Me.coldataora.ImageOptions.SvgImage = CType(resources.GetObject("coldataora.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.coldataora.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.coldataora.Name = "coldataora"
        Me.coldataora.OptionsColumn.AllowEdit = False
        Me.coldataora.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldataora.OptionsColumn.ReadOnly = True
        Me.coldataora.OptionsFilter.AllowAutoFilter = False
        Me.coldataora.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldataora.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldataora.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.coldataora.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldataora.Visible = True
        Me.coldataora.VisibleIndex = 2
        Me.coldataora.Width = 102
        '
        'colmessaggio
        '
        Me.colmessaggio.Caption = "Messaggio"
        Me.colmessaggio.ColumnEdit = Me.GoMessaggio
        Me.colmessaggio.FieldName = "MESSAGGIO"
        Me.colmessaggio.ImageOptions.SvgImage = CType(resources.GetObject("colmessaggio.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colmessaggio.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colmessaggio.Name = "colmessaggio"
        Me.colmessaggio.OptionsColumn.ReadOnly = True
        Me.colmessaggio.Visible = True
        Me.colmessaggio.VisibleIndex = 9
        Me.colmessaggio.Width = 95
        '
        'colNOME
        '
        Me.colNOME.Caption = "Area"
        Me.colNOME.FieldName = "NOME"
        Me.colNOME.ImageOptions.SvgImage = CType(resources.GetObject("colNOME.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colNOME.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colNOME.Name = "colNOME"
        Me.colNOME.OptionsColumn.AllowEdit = False
        Me.colNOME.OptionsColumn.ReadOnly = True
        Me.colNOME.Visible = True
        Me.colNOME.VisibleIndex = 1
        Me.colNOME.Width = 102
        '
        'colISLOGIN
        '
        Me.colISLOGIN.Caption = "Login"
        Me.colISLOGIN.ColumnEdit = Me.Rislogin
        Me.colISLOGIN.FieldName = "ISLOGIN"
        Me.colISLOGIN.Name = "colISLOGIN"
        Me.colISLOGIN.OptionsColumn.AllowEdit = False
        Me.colISLOGIN.OptionsColumn.AllowShowHide = False
        Me.colISLOGIN.OptionsColumn.ReadOnly = True
        '
        'colisadmin
        '
        Me.colisadmin.Caption = "Admin"
        Me.colisadmin.ColumnEdit = Me.RisAdmin
        Me.colisadmin.FieldName = "ISADMIN"
        Me.colisadmin.ImageOptions.SvgImage = CType(resources.GetObject("colisadmin.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colisadmin.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colisadmin.Name = "colisadmin"
        Me.colisadmin.OptionsColumn.AllowEdit = False
        Me.colisadmin.OptionsColumn.ReadOnly = True
        Me.colisadmin.Visible = True
        Me.colisadmin.VisibleIndex = 10
        Me.colisadmin.Width = 80
        '
        'RisAdmin
        '
        Me.RisAdmin.AutoHeight = False
        Me.RisAdmin.Caption = "Check"
        Me.RisAdmin.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.RisAdmin.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.RisAdmin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined2
        Me.RisAdmin.ImageOptions.SvgImageChecked = My.Resources.Resources.bo_user
        Me.RisAdmin.Name = "RisAdmin"
        '
        'colnome_admin
        '
        Me.colnome_admin.Caption = "Nome Admin"
        Me.colnome_admin.FieldName = "NOME_ADMIN"
        Me.colnome_admin.ImageOptions.SvgImage = CType(resources.GetObject("colnome_admin.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colnome_admin.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colnome_admin.Name = "colnome_admin"
        Me.colnome_admin.OptionsColumn.AllowEdit = False
        Me.colnome_admin.OptionsColumn.ReadOnly = True
        Me.colnome_admin.Visible = True
        Me.colnome_admin.VisibleIndex = 11
        Me.colnome_admin.Width = 125
        '
        'colidaccesso
        '
        Me.colidaccesso.Caption = "Stampante"
        Me.colidaccesso.FieldName = "IDACCESSO"
        Me.colidaccesso.ImageOptions.SvgImage = CType(resources.GetObject("colidaccesso.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colidaccesso.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colidaccesso.Name = "colidaccesso"
        Me.colidaccesso.OptionsColumn.AllowEdit = False
        Me.colidaccesso.OptionsColumn.ReadOnly = True
        Me.colidaccesso.Visible = True
        Me.colidaccesso.VisibleIndex = 12
        Me.colidaccesso.Width = 183
        '
        'colCODESTAMP
        '
        Me.colCODESTAMP.Caption = "CodeStamp"
        Me.colCODESTAMP.FieldName = "CODESTAMP"
        Me.colCODESTAMP.Name = "colCODESTAMP"
        Me.colCODESTAMP.OptionsColumn.AllowEdit = False
        Me.colCODESTAMP.OptionsColumn.AllowShowHide = False
        Me.colCODESTAMP.OptionsColumn.ReadOnly = True
        '
        'colRECORDID
        '
        Me.colRECORDID.Caption = "Record Id"
        Me.colRECORDID.FieldName = "RECORDID"
        Me.colRECORDID.Name = "colRECORDID"
        Me.colRECORDID.OptionsColumn.AllowEdit = False
        Me.colRECORDID.OptionsColumn.AllowShowHide = False
        Me.colRECORDID.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGRUPPO2})
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colGRUPPO2
        '
        Me.colGRUPPO2.Caption = "Gruppo"
        Me.colGRUPPO2.FieldName = "GRUPPO"
        Me.colGRUPPO2.Name = "colGRUPPO2"
        Me.colGRUPPO2.OptionsColumn.AllowEdit = False
        Me.colGRUPPO2.OptionsColumn.ReadOnly = True
        Me.colGRUPPO2.Visible = True
        Me.colGRUPPO2.VisibleIndex = 0
        '
        'xOFD
        '
        Me.xOFD.FileName = Nothing
        '
        'xSFD
        '
        '
        'BarMan
        '
        Me.BarMan.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarMan.DockControls.Add(Me.barDockControlTop)
        Me.BarMan.DockControls.Add(Me.barDockControlBottom)
        Me.BarMan.DockControls.Add(Me.barDockControlLeft)
        Me.BarMan.DockControls.Add(Me.barDockControlRight)
        Me.BarMan.Form = Me
        Me.BarMan.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEsci, Me.BarCancella, Me.BarEsporta, Me.BarExcel, Me.BarHtml, Me.BarPdf, Me.BarTesto, Me.BarRefresh, Me.BarMessaggio, Me.BarButtonItem2, Me.BarSalva, Me.BarApri, Me.BarCompattaDB, Me.BarNuovoDB, Me.BarVisualizzaDB, Me.sBarra, Me.BarAllarmi, Me.tBarra, Me.BarInfo, Me.BarAttivaAllarme, Me.BarApriFiltro, Me.BarCaricamento})
        Me.BarMan.MaxItemId = 24
        Me.BarMan.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xBarra})
        Me.BarMan.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsci, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsporta, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarApriFiltro, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCaricamento)})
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
        Me.BarEsporta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarExcel, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHtml), New DevExpress.XtraBars.LinkPersistInfo(Me.BarPdf), New DevExpress.XtraBars.LinkPersistInfo(Me.BarTesto)})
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
        Me.BarHtml.ImageOptions.SvgImage = My.Resources.Resources.exporttohtml
        Me.BarHtml.Name = "BarHtml"
        '
        'BarPdf
        '
        Me.BarPdf.Caption = "Pdf"
        Me.BarPdf.Id = 5
        Me.BarPdf.ImageOptions.SvgImage = My.Resources.Resources.exporttopdf
        Me.BarPdf.Name = "BarPdf"
        '
        'BarTesto
        '
        Me.BarTesto.Caption = "Testo"
        Me.BarTesto.Id = 6
        Me.BarTesto.ImageOptions.SvgImage = My.Resources.Resources.exporttotxt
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
        'BarApriFiltro
        '
        Me.BarApriFiltro.Caption = "Filtro"
        Me.BarApriFiltro.Id = 22
        Me.BarApriFiltro.ImageOptions.SvgImage = My.Resources.Resources.OpenFolderHorizontal
        Me.BarApriFiltro.Name = "BarApriFiltro"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarMessaggio, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'BarMessaggio
        '
        Me.BarMessaggio.Caption = "Per abilitare i log delle stampe occorre seguire le istruzioni nel manuale."
        Me.BarMessaggio.Id = 8
        Me.BarMessaggio.Name = "BarMessaggio"
        Me.BarMessaggio.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarMan
        Me.barDockControlTop.Size = New System.Drawing.Size(1371, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 711)
        Me.barDockControlBottom.Manager = Me.BarMan
        Me.barDockControlBottom.Size = New System.Drawing.Size(1371, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
        Me.barDockControlLeft.Manager = Me.BarMan
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 672)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1371, 39)
        Me.barDockControlRight.Manager = Me.BarMan
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 672)
        '
        'BarCancella
        '
        Me.BarCancella.Caption = "Cancella"
        Me.BarCancella.Id = 1
        Me.BarCancella.ImageOptions.Image = CType(resources.GetObject("BarCancella.ImageOptions.Image"), System.Drawing.Image)
        Me.BarCancella.Name = "BarCancella"
        ToolTipTitleItem1.Text = "Cancella"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Elimina il nominativo specificato"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BarCancella.SuperTip = SuperToolTip1
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 9
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarSalva
        '
        Me.BarSalva.Caption = "Salva"
        Me.BarSalva.Id = 10
        Me.BarSalva.ImageOptions.Image = CType(resources.GetObject("BarSalva.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSalva.Name = "BarSalva"
        '
        'BarApri
        '
        Me.BarApri.Caption = "Apri"
        Me.BarApri.Id = 11
        Me.BarApri.ImageOptions.Image = CType(resources.GetObject("BarApri.ImageOptions.Image"), System.Drawing.Image)
        Me.BarApri.Name = "BarApri"
        '
        'BarCompattaDB
        '
        Me.BarCompattaDB.Caption = "CompattaDB"
        Me.BarCompattaDB.Id = 12
        Me.BarCompattaDB.Name = "BarCompattaDB"
        Me.BarCompattaDB.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarNuovoDB
        '
        Me.BarNuovoDB.Caption = "Backup DB"
        Me.BarNuovoDB.Id = 13
        Me.BarNuovoDB.Name = "BarNuovoDB"
        Me.BarNuovoDB.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarVisualizzaDB
        '
        Me.BarVisualizzaDB.Caption = "Visualizza DB Archivio"
        Me.BarVisualizzaDB.Id = 14
        Me.BarVisualizzaDB.Name = "BarVisualizzaDB"
        Me.BarVisualizzaDB.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'sBarra
        '
        Me.sBarra.Caption = "Occupazione DB:"
        Me.sBarra.Edit = Me.xBarra
        Me.sBarra.EditWidth = 200
        Me.sBarra.Id = 15
        Me.sBarra.Name = "sBarra"
        '
        'xBarra
        '
        Me.xBarra.Name = "xBarra"
        '
        'BarAllarmi
        '
        Me.BarAllarmi.Caption = "Allarmi"
        Me.BarAllarmi.Id = 16
        Me.BarAllarmi.ImageOptions.Image = CType(resources.GetObject("BarAllarmi.ImageOptions.Image"), System.Drawing.Image)
        Me.BarAllarmi.ImageOptions.LargeImage = CType(resources.GetObject("BarAllarmi.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarAllarmi.Name = "BarAllarmi"
        '
        'tBarra
        '
        Me.tBarra.Caption = "DB: "
        Me.tBarra.Id = 17
        Me.tBarra.Name = "tBarra"
        '
        'BarInfo
        '
        Me.BarInfo.Caption = "Info Attivazione"
        Me.BarInfo.Id = 18
        Me.BarInfo.Name = "BarInfo"
        '
        'BarAttivaAllarme
        '
        Me.BarAttivaAllarme.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarAttivaAllarme.Caption = "Attiva notifiche su inserimento USB"
        Me.BarAttivaAllarme.Id = 19
        Me.BarAttivaAllarme.Name = "BarAttivaAllarme"
        '
        'BW
        '
        '
        'BarCaricamento
        '
        Me.BarCaricamento.Caption = "Caricamento"
        Me.BarCaricamento.Id = 23
        Me.BarCaricamento.ImageOptions.SvgImage = My.Resources.Resources.SyncBadge12
        Me.BarCaricamento.Name = "BarCaricamento"
        Me.BarCaricamento.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'FrmLogPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1371, 746)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmLogPrint"
        Me.Text = "FrmLogPrint"
        CType(Me.GoMessaggio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rislogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoGruppo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RisAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xBarra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcategoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colorigine As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colutente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldataora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmessaggio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GoMessaggio As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colNOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISLOGIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rislogin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colisadmin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RisAdmin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colnome_admin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidaccesso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercorso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GoGruppo As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGRUPPO2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCODESTAMP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRECORDID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xOFD As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents xSFD As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents BarMan As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarEsci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEsporta As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHtml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarTesto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarMessaggio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents tBarra As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarCancella As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSalva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarApri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCompattaDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarNuovoDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarVisualizzaDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents sBarra As DevExpress.XtraBars.BarEditItem
    Friend WithEvents xBarra As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarAllarmi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarInfo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAttivaAllarme As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents BarApriFiltro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BW As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarCaricamento As DevExpress.XtraBars.BarStaticItem
End Class
