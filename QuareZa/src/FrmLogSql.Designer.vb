<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogSql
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogSql))
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colISTANZA = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.xOFD = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colazione = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCLASSE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colutente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISTRUZIONE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GoMessaggio = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colisadmin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RisAdmin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colnome_admin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSCH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOGGETTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEVENTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCODESTAMP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRECORDID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BW = New System.ComponentModel.BackgroundWorker()
        Me.BarCaricamento = New DevExpress.XtraBars.BarStaticItem()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xBarra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoMessaggio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RisAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colISTANZA
        '
        Me.colISTANZA.Caption = "Istanza"
        Me.colISTANZA.FieldName = "ISTANZA"
        Me.colISTANZA.ImageOptions.SvgImage = CType(resources.GetObject("colISTANZA.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colISTANZA.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colISTANZA.Name = "colISTANZA"
        Me.colISTANZA.OptionsColumn.AllowEdit = False
        Me.colISTANZA.OptionsColumn.ReadOnly = True
        Me.colISTANZA.Visible = True
        Me.colISTANZA.VisibleIndex = 3
        Me.colISTANZA.Width = 106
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.BarEsci, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.BarEsporta, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.BarRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.BarApriFiltro, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCaricamento)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarEsci
        '
        Me.BarEsci.Caption = "Esci"
        Me.BarEsci.Hint = "Esci dalla lista corrente"
        Me.BarEsci.Id = 0
        Me.BarEsci.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.ErrorBadge
        Me.BarEsci.Name = "BarEsci"
        '
        'BarEsporta
        '
        Me.BarEsporta.Caption = "Esporta"
        Me.BarEsporta.Hint = "Esporta in vari formati, clicca per visualizzare le opzioni."
        Me.BarEsporta.Id = 2
        Me.BarEsporta.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.exportfile
        Me.BarEsporta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHtml), New DevExpress.XtraBars.LinkPersistInfo(Me.BarPdf), New DevExpress.XtraBars.LinkPersistInfo(Me.BarTesto)})
        Me.BarEsporta.Name = "BarEsporta"
        '
        'BarExcel
        '
        Me.BarExcel.Caption = "Excel"
        Me.BarExcel.Id = 3
        Me.BarExcel.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.exporttoxlsx
        Me.BarExcel.Name = "BarExcel"
        '
        'BarHtml
        '
        Me.BarHtml.Caption = "Html"
        Me.BarHtml.Id = 4
        Me.BarHtml.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.exporttohtml
        Me.BarHtml.Name = "BarHtml"
        '
        'BarPdf
        '
        Me.BarPdf.Caption = "Pdf"
        Me.BarPdf.Id = 5
        Me.BarPdf.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.exporttopdf
        Me.BarPdf.Name = "BarPdf"
        '
        'BarTesto
        '
        Me.BarTesto.Caption = "Testo"
        Me.BarTesto.Id = 6
        Me.BarTesto.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.exporttotxt
        Me.BarTesto.Name = "BarTesto"
        '
        'BarRefresh
        '
        Me.BarRefresh.Caption = "Refresh"
        Me.BarRefresh.Hint = "Aggiorna il contenuto della lista"
        Me.BarRefresh.Id = 7
        Me.BarRefresh.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.SyncBadge12
        Me.BarRefresh.Name = "BarRefresh"
        '
        'BarApriFiltro
        '
        Me.BarApriFiltro.Caption = "Filtro"
        Me.BarApriFiltro.Id = 18
        Me.BarApriFiltro.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.OpenFolderHorizontal
        Me.BarApriFiltro.Name = "BarApriFiltro"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Caption, Me.BarMessaggio, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'BarMessaggio
        '
        Me.BarMessaggio.Caption = "Per abilitare i log access dei files occorre attivare l'audit agli oggetti, il co" & _
    "ntrollo delle cartelle e specificare le cartelle da monitorare nella Configurazi" & _
    "one > Controllo Files"
        Me.BarMessaggio.Id = 8
        Me.BarMessaggio.Name = "BarMessaggio"
        Me.BarMessaggio.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarMan
        Me.barDockControlTop.Size = New System.Drawing.Size(1487, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 619)
        Me.barDockControlBottom.Manager = Me.BarMan
        Me.barDockControlBottom.Size = New System.Drawing.Size(1487, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
        Me.barDockControlLeft.Manager = Me.BarMan
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 580)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1487, 39)
        Me.barDockControlRight.Manager = Me.BarMan
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 580)
        '
        'BarCancella
        '
        Me.BarCancella.Caption = "Cancella"
        Me.BarCancella.Id = 1
        Me.BarCancella.ImageOptions.Image = CType(resources.GetObject("BarCancella.ImageOptions.Image"), System.Drawing.Image)
        Me.BarCancella.Name = "BarCancella"
        ToolTipTitleItem3.Text = "Cancella"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Elimina il nominativo specificato"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.BarCancella.SuperTip = SuperToolTip3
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
        Me.tBarra.Caption = "Occupazione DB"
        Me.tBarra.Id = 17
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
        '
        '
        '
        Me.GC.EmbeddedNavigator.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GC.EmbeddedNavigator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GC.EmbeddedNavigator.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GC.Location = New System.Drawing.Point(0, 39)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.GoMessaggio, Me.RisAdmin})
        Me.GC.Size = New System.Drawing.Size(1487, 580)
        Me.GC.TabIndex = 27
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
        Me.GV.Appearance.FocusedRow.BackColor = System.Drawing.Color.Transparent
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.GV.Appearance.FocusedRow.Options.UseBackColor = True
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
        Me.GV.Appearance.Row.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GV.Appearance.Row.Options.UseFont = True
        Me.GV.Appearance.Row.Options.UseForeColor = True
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
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colazione, Me.colISTANZA, Me.colDB, Me.colCLASSE, Me.colutente, Me.coldata, Me.colISTRUZIONE, Me.colisadmin, Me.colnome_admin, Me.colSCH, Me.colOGGETTO, Me.colIDEVENTO, Me.colCODESTAMP, Me.colRECORDID})
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colISTANZA
        GridFormatRule1.Name = "Eliminato"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "Oggetto eliminato"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colISTANZA
        GridFormatRule2.Name = "Modificato"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = "Oggetto modificato"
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
        Me.colID.FieldName = "ID_EVENTO"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.ReadOnly = True
        '
        'colazione
        '
        Me.colazione.Caption = "Azione"
        Me.colazione.FieldName = "AZIONE"
        Me.colazione.ImageOptions.SvgImage = CType(resources.GetObject("colazione.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colazione.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colazione.Name = "colazione"
        Me.colazione.OptionsColumn.AllowEdit = False
        Me.colazione.OptionsColumn.ReadOnly = True
        Me.colazione.Visible = True
        Me.colazione.VisibleIndex = 2
        Me.colazione.Width = 106
        '
        'colDB
        '
        Me.colDB.Caption = "DB"
        Me.colDB.FieldName = "DB"
        Me.colDB.ImageOptions.SvgImage = CType(resources.GetObject("colDB.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colDB.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colDB.Name = "colDB"
        Me.colDB.OptionsColumn.AllowEdit = False
        Me.colDB.OptionsColumn.ReadOnly = True
        Me.colDB.Visible = True
        Me.colDB.VisibleIndex = 4
        Me.colDB.Width = 106
        '
        'colCLASSE
        '
        Me.colCLASSE.Caption = "Classe"
        Me.colCLASSE.FieldName = "CLASSE"
        Me.colCLASSE.ImageOptions.SvgImage = CType(resources.GetObject("colCLASSE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colCLASSE.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colCLASSE.Name = "colCLASSE"
        Me.colCLASSE.OptionsColumn.AllowEdit = False
        Me.colCLASSE.OptionsColumn.ReadOnly = True
        Me.colCLASSE.Visible = True
        Me.colCLASSE.VisibleIndex = 5
        Me.colCLASSE.Width = 106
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
        Me.colutente.VisibleIndex = 6
        Me.colutente.Width = 106
        '
        'coldata
        '
        Me.coldata.Caption = "Data Ora"
        Me.coldata.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.coldata.FieldName = "DATA"
        Me.coldata.ImageOptions.SvgImage = CType(resources.GetObject("coldata.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.coldata.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldata.OptionsColumn.ReadOnly = True
        Me.coldata.OptionsFilter.AllowAutoFilter = False
        Me.coldata.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldata.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldata.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Date]
        Me.coldata.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.Width = 106
        '
        'colISTRUZIONE
        '
        Me.colISTRUZIONE.Caption = "Istruzione"
        Me.colISTRUZIONE.ColumnEdit = Me.GoMessaggio
        Me.colISTRUZIONE.FieldName = "ISTRUZIONE"
        Me.colISTRUZIONE.ImageOptions.SvgImage = CType(resources.GetObject("colISTRUZIONE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colISTRUZIONE.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colISTRUZIONE.Name = "colISTRUZIONE"
        Me.colISTRUZIONE.OptionsColumn.ReadOnly = True
        Me.colISTRUZIONE.Visible = True
        Me.colISTRUZIONE.VisibleIndex = 7
        Me.colISTRUZIONE.Width = 67
        '
        'GoMessaggio
        '
        Me.GoMessaggio.AutoHeight = False
        Me.GoMessaggio.Name = "GoMessaggio"
        Me.GoMessaggio.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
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
        Me.colisadmin.VisibleIndex = 8
        Me.colisadmin.Width = 49
        '
        'RisAdmin
        '
        Me.RisAdmin.AutoHeight = False
        Me.RisAdmin.Caption = "Check"
        Me.RisAdmin.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgCheckBox1
        Me.RisAdmin.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.RisAdmin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.U2612
        Me.RisAdmin.ImageOptions.SvgImageChecked = Global.QuareZa.My.Resources.Resources.bo_user
        Me.RisAdmin.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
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
        Me.colnome_admin.VisibleIndex = 9
        Me.colnome_admin.Width = 128
        '
        'colSCH
        '
        Me.colSCH.Caption = "Schema"
        Me.colSCH.FieldName = "SCH"
        Me.colSCH.ImageOptions.SvgImage = CType(resources.GetObject("colSCH.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colSCH.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colSCH.Name = "colSCH"
        Me.colSCH.OptionsColumn.AllowEdit = False
        Me.colSCH.OptionsColumn.ReadOnly = True
        Me.colSCH.Visible = True
        Me.colSCH.VisibleIndex = 10
        Me.colSCH.Width = 128
        '
        'colOGGETTO
        '
        Me.colOGGETTO.Caption = "Oggetto"
        Me.colOGGETTO.FieldName = "OGGETTO"
        Me.colOGGETTO.ImageOptions.SvgImage = CType(resources.GetObject("colOGGETTO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colOGGETTO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colOGGETTO.Name = "colOGGETTO"
        Me.colOGGETTO.Visible = True
        Me.colOGGETTO.VisibleIndex = 11
        Me.colOGGETTO.Width = 128
        '
        'colIDEVENTO
        '
        Me.colIDEVENTO.Caption = "ID Evento"
        Me.colIDEVENTO.FieldName = "IDEVENTO"
        Me.colIDEVENTO.ImageOptions.SvgImage = CType(resources.GetObject("colIDEVENTO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colIDEVENTO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colIDEVENTO.Name = "colIDEVENTO"
        Me.colIDEVENTO.Visible = True
        Me.colIDEVENTO.VisibleIndex = 0
        Me.colIDEVENTO.Width = 66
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
        Me.colRECORDID.Caption = "RecordId"
        Me.colRECORDID.FieldName = "RECORDID"
        Me.colRECORDID.Name = "colRECORDID"
        Me.colRECORDID.OptionsColumn.AllowEdit = False
        Me.colRECORDID.OptionsColumn.AllowShowHide = False
        Me.colRECORDID.OptionsColumn.ReadOnly = True
        '
        'BarCaricamento
        '
        Me.BarCaricamento.Caption = "Caricamento"
        Me.BarCaricamento.Id = 19
        Me.BarCaricamento.ImageOptions.SvgImage = Global.QuareZa.My.Resources.Resources.SyncBadge12
        Me.BarCaricamento.Name = "BarCaricamento"
        Me.BarCaricamento.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'FrmLogSql
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1487, 654)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmLogSql"
        Me.Text = "FrmLogSql"
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xBarra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoMessaggio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RisAdmin, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colazione As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISTANZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCLASSE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colutente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISTRUZIONE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GoMessaggio As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colisadmin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RisAdmin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colnome_admin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOGGETTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEVENTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tBarra As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colCODESTAMP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRECORDID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarApriFiltro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BW As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarCaricamento As DevExpress.XtraBars.BarStaticItem
End Class
