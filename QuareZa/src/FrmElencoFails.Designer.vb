<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmElencoFails
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmElencoFails))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colorigine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colutente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldataora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmessaggio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colISLOGIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rislogin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colisadmin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RisAdmin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colnomeadmin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidaccesso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colisallarme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCODESTAMP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUPPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUtenteML = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImgML = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.SvgImg = New DevExpress.Utils.SvgImageCollection(Me.components)
        Me.colRecordId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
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
        Me.BarCaricamento = New DevExpress.XtraBars.BarStaticItem()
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
        Me.xOFD = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        Me.BW = New System.ComponentModel.BackgroundWorker()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rislogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RisAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SvgImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xBarra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID_EVENTO"
        Me.colID.ImageOptions.SvgImage = CType(resources.GetObject("colID.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colID.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowShowHide = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.OptionsColumn.ShowInCustomizationForm = False
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 3
        Me.colID.Width = 58
        '
        'colnome
        '
        Me.colnome.Caption = "Area"
        Me.colnome.FieldName = "NOME"
        Me.colnome.ImageOptions.SvgImage = CType(resources.GetObject("colnome.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colnome.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.ReadOnly = True
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 135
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
        Me.GC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemMemoExEdit1, Me.Rislogin, Me.RisAdmin, Me.ImgML})
        Me.GC.Size = New System.Drawing.Size(1181, 620)
        Me.GC.TabIndex = 22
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
        Me.GV.Appearance.NoSearchResults.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.NoSearchResults.Options.UseFont = True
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
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colcategoria, Me.coltipo, Me.colorigine, Me.colPC, Me.colutente, Me.coldataora, Me.colmessaggio, Me.colnome, Me.colISLOGIN, Me.colisadmin, Me.colnomeadmin, Me.colidaccesso, Me.colisallarme, Me.colCODESTAMP, Me.colGRUPPO, Me.colStatus, Me.colUtenteML, Me.colRecordId})
        Me.GV.CustomizationFormBounds = New System.Drawing.Rectangle(970, -599, 259, 354)
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsLayout.Columns.StoreAllOptions = True
        Me.GV.OptionsLayout.StoreAllOptions = True
        Me.GV.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GV.OptionsView.AutoCalcPreviewLineCount = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Panel
        Me.GV.PreviewFieldName = "MESSAGGIO"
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
        Me.colcategoria.VisibleIndex = 4
        Me.colcategoria.Width = 70
        '
        'coltipo
        '
        Me.coltipo.Caption = "Tipo"
        Me.coltipo.FieldName = "TIPO"
        Me.coltipo.Name = "coltipo"
        Me.coltipo.OptionsColumn.AllowEdit = False
        Me.coltipo.OptionsColumn.ReadOnly = True
        Me.coltipo.Width = 73
        '
        'colorigine
        '
        Me.colorigine.Caption = "Origine"
        Me.colorigine.FieldName = "ORIGINE"
        Me.colorigine.ImageOptions.SvgImage = CType(resources.GetObject("colorigine.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colorigine.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colorigine.Name = "colorigine"
        Me.colorigine.OptionsColumn.AllowEdit = False
        Me.colorigine.OptionsColumn.ReadOnly = True
        Me.colorigine.Visible = True
        Me.colorigine.VisibleIndex = 5
        Me.colorigine.Width = 70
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
        Me.colPC.VisibleIndex = 6
        Me.colPC.Width = 70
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
        Me.colutente.VisibleIndex = 7
        Me.colutente.Width = 70
        '
        'coldataora
        '
        Me.coldataora.Caption = "Data Ora"
        Me.coldataora.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.coldataora.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.coldataora.FieldName = "DATAORA"
        Me.coldataora.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Value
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
        Me.coldataora.Width = 84
        '
        'colmessaggio
        '
        Me.colmessaggio.Caption = "Messaggio"
        Me.colmessaggio.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colmessaggio.FieldName = "MESSAGGIO"
        Me.colmessaggio.ImageOptions.SvgImage = CType(resources.GetObject("colmessaggio.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colmessaggio.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colmessaggio.Name = "colmessaggio"
        Me.colmessaggio.Visible = True
        Me.colmessaggio.VisibleIndex = 9
        Me.colmessaggio.Width = 85
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        Me.RepositoryItemMemoExEdit1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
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
        'Rislogin
        '
        Me.Rislogin.AutoHeight = False
        Me.Rislogin.Caption = "Check"
        Me.Rislogin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style15
        Me.Rislogin.Name = "Rislogin"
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
        Me.colisadmin.Width = 70
        '
        'RisAdmin
        '
        Me.RisAdmin.AutoHeight = False
        Me.RisAdmin.Caption = "Check"
        Me.RisAdmin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style15
        Me.RisAdmin.ImageOptions.ImageChecked = CType(resources.GetObject("RisAdmin.ImageOptions.ImageChecked"), System.Drawing.Image)
        Me.RisAdmin.Name = "RisAdmin"
        '
        'colnomeadmin
        '
        Me.colnomeadmin.Caption = "Nome Admin"
        Me.colnomeadmin.FieldName = "NOME_ADMIN"
        Me.colnomeadmin.ImageOptions.SvgImage = CType(resources.GetObject("colnomeadmin.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colnomeadmin.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colnomeadmin.Name = "colnomeadmin"
        Me.colnomeadmin.OptionsColumn.AllowEdit = False
        Me.colnomeadmin.OptionsColumn.ReadOnly = True
        Me.colnomeadmin.Visible = True
        Me.colnomeadmin.VisibleIndex = 11
        Me.colnomeadmin.Width = 94
        '
        'colidaccesso
        '
        Me.colidaccesso.Caption = "ID Accesso"
        Me.colidaccesso.FieldName = "IDACCESSO"
        Me.colidaccesso.ImageOptions.SvgImage = CType(resources.GetObject("colidaccesso.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colidaccesso.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colidaccesso.Name = "colidaccesso"
        Me.colidaccesso.OptionsColumn.AllowEdit = False
        Me.colidaccesso.OptionsColumn.ReadOnly = True
        Me.colidaccesso.Visible = True
        Me.colidaccesso.VisibleIndex = 12
        Me.colidaccesso.Width = 71
        '
        'colisallarme
        '
        Me.colisallarme.Caption = "Allarme"
        Me.colisallarme.FieldName = "ISALLARME"
        Me.colisallarme.ImageOptions.SvgImage = CType(resources.GetObject("colisallarme.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colisallarme.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colisallarme.Name = "colisallarme"
        Me.colisallarme.OptionsColumn.AllowEdit = False
        Me.colisallarme.OptionsColumn.ReadOnly = True
        Me.colisallarme.Visible = True
        Me.colisallarme.VisibleIndex = 13
        Me.colisallarme.Width = 89
        '
        'colCODESTAMP
        '
        Me.colCODESTAMP.Caption = "CodeStamp"
        Me.colCODESTAMP.FieldName = "CODESTAMP"
        Me.colCODESTAMP.Name = "colCODESTAMP"
        Me.colCODESTAMP.OptionsColumn.AllowEdit = False
        Me.colCODESTAMP.OptionsColumn.AllowShowHide = False
        Me.colCODESTAMP.OptionsColumn.ReadOnly = True
        Me.colCODESTAMP.OptionsColumn.ShowInCustomizationForm = False
        '
        'colGRUPPO
        '
        Me.colGRUPPO.Caption = "Gruppo"
        Me.colGRUPPO.FieldName = "PC"
        Me.colGRUPPO.Name = "colGRUPPO"
        Me.colGRUPPO.OptionsColumn.AllowEdit = False
        Me.colGRUPPO.OptionsColumn.ReadOnly = True
        Me.colGRUPPO.OptionsFilter.ShowBlanksFilterItems = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colStatus
        '
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "STATUS"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        Me.colStatus.OptionsColumn.ReadOnly = True
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 1
        Me.colStatus.Width = 129
        '
        'colUtenteML
        '
        Me.colUtenteML.Caption = "ML"
        Me.colUtenteML.ColumnEdit = Me.ImgML
        Me.colUtenteML.FieldName = "ML_UTENTE"
        Me.colUtenteML.ImageOptions.SvgImage = My.Resources.Resources.scatterchartlabeloptions
        Me.colUtenteML.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colUtenteML.Name = "colUtenteML"
        Me.colUtenteML.Visible = True
        Me.colUtenteML.VisibleIndex = 8
        Me.colUtenteML.Width = 54
        '
        'ImgML
        '
        Me.ImgML.AutoHeight = False
        Me.ImgML.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImgML.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", CType("9", Object), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", CType("1", Object), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", CType("0", Object), 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", CType("2", Object), 3)})
        Me.ImgML.LargeImages = Me.SvgImg
        Me.ImgML.Name = "ImgML"
        Me.ImgML.SmallImages = Me.SvgImg
        '
        'SvgImg
        '
        Me.SvgImg.Add("StatusCircleOuter.svg", CType(resources.GetObject("SvgImg.StatusCircleOuter.svg"), DevExpress.Utils.Svg.SvgImage))
        Me.SvgImg.Add("StatusCircleOuter.svg", CType(resources.GetObject("SvgImg.StatusCircleOuter.svg1"), DevExpress.Utils.Svg.SvgImage))
        Me.SvgImg.Add("StatusCircleOuter.svg", CType(resources.GetObject("SvgImg.StatusCircleOuter.svg2"), DevExpress.Utils.Svg.SvgImage))
        Me.SvgImg.Add("StatusCircleOuter.svg", CType(resources.GetObject("SvgImg.StatusCircleOuter.svg3"), DevExpress.Utils.Svg.SvgImage))
        '
        'colRecordId
        '
        Me.colRecordId.Caption = "RecordId"
        Me.colRecordId.FieldName = "RECORDID"
        Me.colRecordId.Name = "colRecordId"
        Me.colRecordId.OptionsColumn.AllowEdit = False
        Me.colRecordId.OptionsColumn.AllowShowHide = False
        Me.colRecordId.OptionsColumn.ShowCaption = False
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.AutoHeight = False
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.MaskSettings.Set("mask", Nothing)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.MaskSettings.Set("showPlaceholders", False)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.MaskSettings.Set("ignoreMaskBlank", False)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.MaskSettings.Set("saveLiterals", False)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.NullValuePrompt = Nothing
        Me.RepositoryItemDateEdit1.MaskSettings.Set("mask", Nothing)
        Me.RepositoryItemDateEdit1.MaskSettings.Set("showPlaceholders", False)
        Me.RepositoryItemDateEdit1.MaskSettings.Set("ignoreMaskBlank", False)
        Me.RepositoryItemDateEdit1.MaskSettings.Set("saveLiterals", False)
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'BarMan
        '
        Me.BarMan.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarMan.DockControls.Add(Me.barDockControlTop)
        Me.BarMan.DockControls.Add(Me.barDockControlBottom)
        Me.BarMan.DockControls.Add(Me.barDockControlLeft)
        Me.BarMan.DockControls.Add(Me.barDockControlRight)
        Me.BarMan.Form = Me
        Me.BarMan.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEsci, Me.BarCancella, Me.BarEsporta, Me.BarExcel, Me.BarHtml, Me.BarPdf, Me.BarTesto, Me.BarRefresh, Me.BarMessaggio, Me.BarButtonItem2, Me.BarSalva, Me.BarApri, Me.BarCompattaDB, Me.BarNuovoDB, Me.BarVisualizzaDB, Me.sBarra, Me.BarAllarmi, Me.tBarra, Me.BarApriFiltro, Me.BarCaricamento})
        Me.BarMan.MaxItemId = 20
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsci, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsporta, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarApriFiltro, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCaricamento, True)})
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
        Me.BarExcel.ImageOptions.SvgImage = CType(resources.GetObject("BarExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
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
        'BarApriFiltro
        '
        Me.BarApriFiltro.Caption = "Filtri"
        Me.BarApriFiltro.Id = 18
        Me.BarApriFiltro.ImageOptions.SvgImage = My.Resources.Resources.OpenFolderHorizontal
        Me.BarApriFiltro.Name = "BarApriFiltro"
        '
        'BarCaricamento
        '
        Me.BarCaricamento.Caption = "Caricamento"
        Me.BarCaricamento.Id = 19
        Me.BarCaricamento.ImageOptions.SvgImage = My.Resources.Resources.SyncBadge12
        Me.BarCaricamento.Name = "BarCaricamento"
        Me.BarCaricamento.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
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
        Me.BarMessaggio.Caption = "In questo elenco vengono visualizzati solo tentativi di accesso falliti"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1181, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 659)
        Me.barDockControlBottom.Manager = Me.BarMan
        Me.barDockControlBottom.Size = New System.Drawing.Size(1181, 35)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(1181, 39)
        Me.barDockControlRight.Manager = Me.BarMan
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 620)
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
        'xOFD
        '
        Me.xOFD.FileName = Nothing
        '
        'FrmElencoFails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1181, 694)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmElencoFails"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco Accessi Falliti"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rislogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RisAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SvgImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colISLOGIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rislogin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colisadmin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RisAdmin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colidaccesso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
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
    Friend WithEvents xOFD As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents xSFD As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomeadmin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colisallarme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCODESTAMP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecordId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRUPPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUtenteML As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarApriFiltro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCaricamento As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BW As System.ComponentModel.BackgroundWorker
    Friend WithEvents ImgML As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents SvgImg As DevExpress.Utils.SvgImageCollection
End Class
