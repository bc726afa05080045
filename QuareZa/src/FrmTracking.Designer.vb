<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmTracking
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTracking))
    Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
    Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
    Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
    Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
    Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
    Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
    Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
    Me.colEVENT_ID = New DevExpress.XtraGrid.Columns.GridColumn()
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
    Me.BarInfo = New DevExpress.XtraBars.BarButtonItem()
    Me.tBarra = New DevExpress.XtraBars.BarStaticItem()
    Me.xOFD = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
    Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
    Me.GC = New DevExpress.XtraGrid.GridControl()
    Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPC = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDATAORA = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDATA_INSERIMENTO = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colMESSAGGIO = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GoMessaggio = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
    Me.colISADMIN = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colNOME_ADMIN = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colORIGINE_UTENTE = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colORIGINE_DOMINIO = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colORIGINE_ACCOUNT = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colORIGINE_ID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTARGET_UTENTE = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTARGET_DOMINIO = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTARGET_ACCOUNT = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTARGET_ID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPROCESSO_ID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPROCESSO_NOME = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPROCESSO_TOKEN = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCREAZIONE_ID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCREAZIONE_NOME = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCREAZIONE_ESEGUIBILE = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.ckAdmin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
    Me.BW = New System.ComponentModel.BackgroundWorker()
    Me.BarCaricamento = New DevExpress.XtraBars.BarStaticItem()
    CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.xBarra, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GoMessaggio, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ckAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'colEVENT_ID
    '
    Me.colEVENT_ID.Caption = "ID Evento"
    Me.colEVENT_ID.FieldName = "EVENT_ID"
    Me.colEVENT_ID.Name = "colEVENT_ID"
    Me.colEVENT_ID.OptionsColumn.AllowEdit = False
    Me.colEVENT_ID.OptionsColumn.ReadOnly = True
    Me.colEVENT_ID.Visible = True
    Me.colEVENT_ID.VisibleIndex = 2
    Me.colEVENT_ID.Width = 68
    '
    'BarMan
    '
    Me.BarMan.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
    Me.BarMan.DockControls.Add(Me.barDockControlTop)
    Me.BarMan.DockControls.Add(Me.barDockControlBottom)
    Me.BarMan.DockControls.Add(Me.barDockControlLeft)
    Me.BarMan.DockControls.Add(Me.barDockControlRight)
    Me.BarMan.Form = Me
    Me.BarMan.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEsci, Me.BarCancella, Me.BarEsporta, Me.BarExcel, Me.BarHtml, Me.BarPdf, Me.BarTesto, Me.BarRefresh, Me.BarMessaggio, Me.BarButtonItem2, Me.BarSalva, Me.BarApri, Me.BarCompattaDB, Me.BarNuovoDB, Me.BarVisualizzaDB, Me.sBarra, Me.BarAllarmi, Me.BarInfo, Me.tBarra, Me.BarApriFiltro, Me.BarCaricamento})
    Me.BarMan.MaxItemId = 21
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
    Me.BarApriFiltro.Id = 19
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
    Me.BarMessaggio.Caption = "Per abilitare i log access dei files occorre attivare l'audit agli oggetti, il c" &
    "ontrollo delle cartelle e specificare le cartelle da monitorare nella Configuraz" &
    "ione > Controllo Files"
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
    Me.barDockControlTop.Size = New System.Drawing.Size(1260, 39)
    '
    'barDockControlBottom
    '
    Me.barDockControlBottom.CausesValidation = False
    Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.barDockControlBottom.Location = New System.Drawing.Point(0, 566)
    Me.barDockControlBottom.Manager = Me.BarMan
    Me.barDockControlBottom.Size = New System.Drawing.Size(1260, 35)
    '
    'barDockControlLeft
    '
    Me.barDockControlLeft.CausesValidation = False
    Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
    Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
    Me.barDockControlLeft.Manager = Me.BarMan
    Me.barDockControlLeft.Size = New System.Drawing.Size(0, 527)
    '
    'barDockControlRight
    '
    Me.barDockControlRight.CausesValidation = False
    Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
    Me.barDockControlRight.Location = New System.Drawing.Point(1260, 39)
    Me.barDockControlRight.Manager = Me.BarMan
    Me.barDockControlRight.Size = New System.Drawing.Size(0, 527)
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
    'BarInfo
    '
    Me.BarInfo.Caption = "Info Attivazione"
    Me.BarInfo.Id = 17
    Me.BarInfo.ImageOptions.SvgImage = My.Resources.Resources.about
    Me.BarInfo.Name = "BarInfo"
    '
    'tBarra
    '
    Me.tBarra.Caption = "DB: "
    Me.tBarra.Id = 18
    Me.tBarra.Name = "tBarra"
    '
    'xOFD
    '
    Me.xOFD.FileName = Nothing
    '
    'GC
    '
    Me.GC.Cursor = System.Windows.Forms.Cursors.Default
    Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GC.EmbeddedNavigator.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.GC.EmbeddedNavigator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
    Me.GC.EmbeddedNavigator.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.GC.Location = New System.Drawing.Point(0, 39)
    Me.GC.MainView = Me.GV
    Me.GC.Name = "GC"
    Me.GC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.GoMessaggio, Me.ckAdmin})
    Me.GC.Size = New System.Drawing.Size(1260, 527)
    Me.GC.TabIndex = 28
    Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
    '
    'GV
    '
    Me.GV.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.ColumnFilterButton.Options.UseFont = True
    Me.GV.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.ColumnFilterButtonActive.Options.UseFont = True
    Me.GV.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.CustomizationFormHint.Options.UseFont = True
    Me.GV.Appearance.DetailTip.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.DetailTip.Options.UseFont = True
    Me.GV.Appearance.Empty.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.Empty.Options.UseFont = True
    Me.GV.Appearance.EvenRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.EvenRow.Options.UseFont = True
    Me.GV.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.FilterCloseButton.Options.UseFont = True
    Me.GV.Appearance.FilterPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.FilterPanel.Options.UseFont = True
    Me.GV.Appearance.FixedLine.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.FixedLine.Options.UseFont = True
    Me.GV.Appearance.FocusedCell.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.FocusedCell.Options.UseFont = True
    Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.FocusedRow.Options.UseFont = True
    Me.GV.Appearance.FooterPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.FooterPanel.Options.UseFont = True
    Me.GV.Appearance.GroupButton.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.GroupButton.Options.UseFont = True
    Me.GV.Appearance.GroupFooter.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.GroupFooter.Options.UseFont = True
    Me.GV.Appearance.GroupPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.GroupPanel.Options.UseFont = True
    Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.GroupRow.Options.UseFont = True
    Me.GV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.HeaderPanel.Options.UseFont = True
    Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
    Me.GV.Appearance.HorzLine.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.HorzLine.Options.UseFont = True
    Me.GV.Appearance.HotTrackedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.HotTrackedRow.Options.UseFont = True
    Me.GV.Appearance.OddRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.OddRow.Options.UseFont = True
    Me.GV.Appearance.Preview.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.Preview.Options.UseFont = True
    Me.GV.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.Row.Options.UseFont = True
    Me.GV.Appearance.RowSeparator.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.RowSeparator.Options.UseFont = True
    Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.SelectedRow.Options.UseFont = True
    Me.GV.Appearance.TopNewRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.TopNewRow.Options.UseFont = True
    Me.GV.Appearance.VertLine.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.VertLine.Options.UseFont = True
    Me.GV.Appearance.ViewCaption.Font = New System.Drawing.Font("Segoe UI", 9.75!)
    Me.GV.Appearance.ViewCaption.Options.UseFont = True
    Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colEVENT_ID, Me.colPC, Me.colDATAORA, Me.colDATA_INSERIMENTO, Me.colMESSAGGIO, Me.colISADMIN, Me.colNOME_ADMIN, Me.colORIGINE_UTENTE, Me.colORIGINE_DOMINIO, Me.colORIGINE_ACCOUNT, Me.colORIGINE_ID, Me.colTARGET_UTENTE, Me.colTARGET_DOMINIO, Me.colTARGET_ACCOUNT, Me.colTARGET_ID, Me.colPROCESSO_ID, Me.colPROCESSO_NOME, Me.colPROCESSO_TOKEN, Me.colCREAZIONE_ID, Me.colCREAZIONE_NOME, Me.colCREAZIONE_ESEGUIBILE})
    Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    GridFormatRule1.ApplyToRow = True
    GridFormatRule1.Column = Me.colEVENT_ID
    GridFormatRule1.Name = "Aperture"
    FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
    FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
    FormatConditionRuleValue1.Value1 = "4688"
    GridFormatRule1.Rule = FormatConditionRuleValue1
    GridFormatRule2.ApplyToRow = True
    GridFormatRule2.Column = Me.colEVENT_ID
    GridFormatRule2.Name = "Chiusure"
    FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
    FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
    FormatConditionRuleValue2.Value1 = "4689"
    GridFormatRule2.Rule = FormatConditionRuleValue2
    Me.GV.FormatRules.Add(GridFormatRule1)
    Me.GV.FormatRules.Add(GridFormatRule2)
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
    'colID
    '
    Me.colID.Caption = "ID"
    Me.colID.FieldName = "ID"
    Me.colID.Name = "colID"
    Me.colID.OptionsColumn.AllowEdit = False
    Me.colID.OptionsColumn.ReadOnly = True
    '
    'colPC
    '
    Me.colPC.Caption = "Macchina"
    Me.colPC.FieldName = "PC"
    Me.colPC.Name = "colPC"
    Me.colPC.OptionsColumn.AllowEdit = False
    Me.colPC.OptionsColumn.ReadOnly = True
    Me.colPC.Visible = True
    Me.colPC.VisibleIndex = 3
    Me.colPC.Width = 111
    '
    'colDATAORA
    '
    Me.colDATAORA.Caption = "Data Log"
    Me.colDATAORA.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
    Me.colDATAORA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
    Me.colDATAORA.FieldName = "DATAORA"
    Me.colDATAORA.Name = "colDATAORA"
    Me.colDATAORA.OptionsColumn.AllowEdit = False
    Me.colDATAORA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
    Me.colDATAORA.OptionsColumn.ReadOnly = True
    Me.colDATAORA.OptionsFilter.AllowAutoFilter = False
    Me.colDATAORA.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
    Me.colDATAORA.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
    Me.colDATAORA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
    Me.colDATAORA.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
    Me.colDATAORA.Visible = True
    Me.colDATAORA.VisibleIndex = 1
    Me.colDATAORA.Width = 111
    '
    'colDATA_INSERIMENTO
    '
    Me.colDATA_INSERIMENTO.Caption = "Data Insert"
    Me.colDATA_INSERIMENTO.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
    Me.colDATA_INSERIMENTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
    Me.colDATA_INSERIMENTO.FieldName = "DATA_INSERIMENTO"
    Me.colDATA_INSERIMENTO.Name = "colDATA_INSERIMENTO"
    Me.colDATA_INSERIMENTO.OptionsColumn.AllowEdit = False
    Me.colDATA_INSERIMENTO.OptionsColumn.ReadOnly = True
    '
    'colMESSAGGIO
    '
    Me.colMESSAGGIO.Caption = "Messaggio"
    Me.colMESSAGGIO.ColumnEdit = Me.GoMessaggio
    Me.colMESSAGGIO.FieldName = "MESSAGGIO"
    Me.colMESSAGGIO.Name = "colMESSAGGIO"
    Me.colMESSAGGIO.OptionsColumn.ReadOnly = True
    Me.colMESSAGGIO.Visible = True
    Me.colMESSAGGIO.VisibleIndex = 5
    Me.colMESSAGGIO.Width = 69
    '
    'GoMessaggio
    '
    Me.GoMessaggio.AutoHeight = False
    Me.GoMessaggio.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.GoMessaggio.Name = "GoMessaggio"
    Me.GoMessaggio.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    '
    'colISADMIN
    '
    Me.colISADMIN.Caption = "Admin"
    Me.colISADMIN.FieldName = "ISADMIN"
    Me.colISADMIN.Name = "colISADMIN"
    Me.colISADMIN.OptionsColumn.AllowEdit = False
    Me.colISADMIN.OptionsColumn.ReadOnly = True
    Me.colISADMIN.Visible = True
    Me.colISADMIN.VisibleIndex = 10
    Me.colISADMIN.Width = 47
    '
    'colNOME_ADMIN
    '
    Me.colNOME_ADMIN.Caption = "Nome Admin"
    Me.colNOME_ADMIN.FieldName = "NOME_ADMIN"
    Me.colNOME_ADMIN.Name = "colNOME_ADMIN"
    Me.colNOME_ADMIN.OptionsColumn.AllowEdit = False
    Me.colNOME_ADMIN.OptionsColumn.ReadOnly = True
    Me.colNOME_ADMIN.Visible = True
    Me.colNOME_ADMIN.VisibleIndex = 11
    Me.colNOME_ADMIN.Width = 150
    '
    'colORIGINE_UTENTE
    '
    Me.colORIGINE_UTENTE.Caption = "Utente"
    Me.colORIGINE_UTENTE.FieldName = "ORIGINE_UTENTE"
    Me.colORIGINE_UTENTE.Name = "colORIGINE_UTENTE"
    Me.colORIGINE_UTENTE.OptionsColumn.AllowEdit = False
    Me.colORIGINE_UTENTE.OptionsColumn.ReadOnly = True
    Me.colORIGINE_UTENTE.Visible = True
    Me.colORIGINE_UTENTE.VisibleIndex = 4
    Me.colORIGINE_UTENTE.Width = 99
    '
    'colORIGINE_DOMINIO
    '
    Me.colORIGINE_DOMINIO.Caption = "Dominio/Macchina"
    Me.colORIGINE_DOMINIO.FieldName = "ORIGINE_DOMINIO"
    Me.colORIGINE_DOMINIO.Name = "colORIGINE_DOMINIO"
    Me.colORIGINE_DOMINIO.OptionsColumn.AllowEdit = False
    Me.colORIGINE_DOMINIO.OptionsColumn.ReadOnly = True
    Me.colORIGINE_DOMINIO.Visible = True
    Me.colORIGINE_DOMINIO.VisibleIndex = 6
    Me.colORIGINE_DOMINIO.Width = 114
    '
    'colORIGINE_ACCOUNT
    '
    Me.colORIGINE_ACCOUNT.Caption = "Account"
    Me.colORIGINE_ACCOUNT.FieldName = "ORIGINE_ACCOUNT"
    Me.colORIGINE_ACCOUNT.Name = "colORIGINE_ACCOUNT"
    Me.colORIGINE_ACCOUNT.OptionsColumn.AllowEdit = False
    Me.colORIGINE_ACCOUNT.OptionsColumn.ReadOnly = True
    Me.colORIGINE_ACCOUNT.Width = 62
    '
    'colORIGINE_ID
    '
    Me.colORIGINE_ID.Caption = "ID Origine"
    Me.colORIGINE_ID.FieldName = "ORIGINE_ID"
    Me.colORIGINE_ID.Name = "colORIGINE_ID"
    Me.colORIGINE_ID.OptionsColumn.AllowEdit = False
    Me.colORIGINE_ID.OptionsColumn.ReadOnly = True
    Me.colORIGINE_ID.Width = 69
    '
    'colTARGET_UTENTE
    '
    Me.colTARGET_UTENTE.Caption = "Utente Target"
    Me.colTARGET_UTENTE.FieldName = "TARGET_UTENTE"
    Me.colTARGET_UTENTE.Name = "colTARGET_UTENTE"
    Me.colTARGET_UTENTE.OptionsColumn.AllowEdit = False
    Me.colTARGET_UTENTE.OptionsColumn.ReadOnly = True
    '
    'colTARGET_DOMINIO
    '
    Me.colTARGET_DOMINIO.Caption = "Dominio/Macchina Target"
    Me.colTARGET_DOMINIO.FieldName = "TARGET_DOMINIO"
    Me.colTARGET_DOMINIO.Name = "colTARGET_DOMINIO"
    Me.colTARGET_DOMINIO.OptionsColumn.AllowEdit = False
    Me.colTARGET_DOMINIO.OptionsColumn.ReadOnly = True
    Me.colTARGET_DOMINIO.Visible = True
    Me.colTARGET_DOMINIO.VisibleIndex = 7
    Me.colTARGET_DOMINIO.Width = 123
    '
    'colTARGET_ACCOUNT
    '
    Me.colTARGET_ACCOUNT.Caption = "Account Target"
    Me.colTARGET_ACCOUNT.FieldName = "TARGET_ACCOUNT"
    Me.colTARGET_ACCOUNT.Name = "colTARGET_ACCOUNT"
    Me.colTARGET_ACCOUNT.OptionsColumn.AllowEdit = False
    Me.colTARGET_ACCOUNT.OptionsColumn.ReadOnly = True
    Me.colTARGET_ACCOUNT.Width = 123
    '
    'colTARGET_ID
    '
    Me.colTARGET_ID.Caption = "Id Target"
    Me.colTARGET_ID.FieldName = "TARGET_ID"
    Me.colTARGET_ID.Name = "colTARGET_ID"
    Me.colTARGET_ID.OptionsColumn.AllowEdit = False
    Me.colTARGET_ID.OptionsColumn.ReadOnly = True
    Me.colTARGET_ID.Width = 77
    '
    'colPROCESSO_ID
    '
    Me.colPROCESSO_ID.Caption = "Id Processo"
    Me.colPROCESSO_ID.FieldName = "PROCESSO_ID"
    Me.colPROCESSO_ID.Name = "colPROCESSO_ID"
    Me.colPROCESSO_ID.OptionsColumn.AllowEdit = False
    Me.colPROCESSO_ID.OptionsColumn.ReadOnly = True
    Me.colPROCESSO_ID.Visible = True
    Me.colPROCESSO_ID.VisibleIndex = 0
    Me.colPROCESSO_ID.Width = 77
    '
    'colPROCESSO_NOME
    '
    Me.colPROCESSO_NOME.Caption = "Nome Processo"
    Me.colPROCESSO_NOME.FieldName = "PROCESSO_NOME"
    Me.colPROCESSO_NOME.Name = "colPROCESSO_NOME"
    Me.colPROCESSO_NOME.OptionsColumn.AllowEdit = False
    Me.colPROCESSO_NOME.OptionsColumn.ReadOnly = True
    Me.colPROCESSO_NOME.Width = 371
    '
    'colPROCESSO_TOKEN
    '
    Me.colPROCESSO_TOKEN.Caption = "Token Processo"
    Me.colPROCESSO_TOKEN.FieldName = "PROCESSO_TOKEN"
    Me.colPROCESSO_TOKEN.Name = "colPROCESSO_TOKEN"
    Me.colPROCESSO_TOKEN.OptionsColumn.AllowEdit = False
    Me.colPROCESSO_TOKEN.OptionsColumn.ReadOnly = True
    Me.colPROCESSO_TOKEN.Visible = True
    Me.colPROCESSO_TOKEN.VisibleIndex = 8
    Me.colPROCESSO_TOKEN.Width = 97
    '
    'colCREAZIONE_ID
    '
    Me.colCREAZIONE_ID.Caption = "Id Creazione"
    Me.colCREAZIONE_ID.FieldName = "CREAZIONE_ID"
    Me.colCREAZIONE_ID.Name = "colCREAZIONE_ID"
    Me.colCREAZIONE_ID.OptionsColumn.AllowEdit = False
    Me.colCREAZIONE_ID.OptionsColumn.ReadOnly = True
    '
    'colCREAZIONE_NOME
    '
    Me.colCREAZIONE_NOME.Caption = "Nome Creazione"
    Me.colCREAZIONE_NOME.FieldName = "CREAZIONE_NOME"
    Me.colCREAZIONE_NOME.Name = "colCREAZIONE_NOME"
    Me.colCREAZIONE_NOME.OptionsColumn.AllowEdit = False
    Me.colCREAZIONE_NOME.OptionsColumn.ReadOnly = True
    '
    'colCREAZIONE_ESEGUIBILE
    '
    Me.colCREAZIONE_ESEGUIBILE.Caption = "Eseguibile Processo"
    Me.colCREAZIONE_ESEGUIBILE.FieldName = "PROCESSO_ESEGUIBILE"
    Me.colCREAZIONE_ESEGUIBILE.Name = "colCREAZIONE_ESEGUIBILE"
    Me.colCREAZIONE_ESEGUIBILE.OptionsColumn.AllowEdit = False
    Me.colCREAZIONE_ESEGUIBILE.OptionsColumn.ReadOnly = True
    Me.colCREAZIONE_ESEGUIBILE.Visible = True
    Me.colCREAZIONE_ESEGUIBILE.VisibleIndex = 9
    Me.colCREAZIONE_ESEGUIBILE.Width = 106
    '
    'ckAdmin
    '
    Me.ckAdmin.AutoHeight = False
    Me.ckAdmin.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
    Me.ckAdmin.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
    Me.ckAdmin.Name = "ckAdmin"
    '
    'BarCaricamento
    '
    Me.BarCaricamento.Caption = "Caricamento"
    Me.BarCaricamento.Id = 20
    Me.BarCaricamento.ImageOptions.SvgImage = My.Resources.Resources.SyncBadge12
    Me.BarCaricamento.Name = "BarCaricamento"
    Me.BarCaricamento.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'FrmTracking
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1260, 601)
    Me.Controls.Add(Me.GC)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.Name = "FrmTracking"
    Me.Text = "Tracking"
    CType(Me.BarMan, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.xBarra, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GoMessaggio, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ckAdmin, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub

    Friend WithEvents BarMan As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarEsci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEsporta As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHtml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarTesto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCompattaDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarNuovoDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarVisualizzaDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarMessaggio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents sBarra As DevExpress.XtraBars.BarEditItem
    Friend WithEvents xBarra As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarCancella As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSalva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarApri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAllarmi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xOFD As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents xSFD As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GoMessaggio As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents ckAdmin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarInfo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tBarra As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEVENT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATAORA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATA_INSERIMENTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMESSAGGIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISADMIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOME_ADMIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORIGINE_UTENTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORIGINE_DOMINIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORIGINE_ACCOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORIGINE_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTARGET_UTENTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTARGET_DOMINIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTARGET_ACCOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTARGET_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESSO_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESSO_NOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESSO_TOKEN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCREAZIONE_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCREAZIONE_NOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCREAZIONE_ESEGUIBILE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarApriFiltro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCaricamento As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BW As System.ComponentModel.BackgroundWorker
End Class
