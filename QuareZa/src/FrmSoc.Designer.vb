<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmSoc
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSoc))
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.colLIVELLO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISALLARME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GoAlarm = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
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
        Me.BarSalvaFiltro = New DevExpress.XtraBars.BarButtonItem()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATA_CREAZIONE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATA_INSERIMENTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAREA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOGGETTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINVIATO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GoMail = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colDATA_INVIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.BarMan = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarMessaggio = New DevExpress.XtraBars.BarStaticItem()
        Me.BarLegenda = New DevExpress.XtraBars.BarButtonItem()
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
        Me.BarAllarmi = New DevExpress.XtraBars.BarButtonItem()
        Me.tBarra = New DevExpress.XtraBars.BarStaticItem()
        Me.BarCreaReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStampa = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        Me.BW = New System.ComponentModel.BackgroundWorker()
        CType(Me.GoAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colLIVELLO
        '
        Me.colLIVELLO.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIVELLO.AppearanceCell.Options.UseFont = True
        Me.colLIVELLO.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.colLIVELLO.AppearanceHeader.Options.UseFont = True
        Me.colLIVELLO.Caption = "Livello"
        Me.colLIVELLO.FieldName = "LIVELLO"
        Me.colLIVELLO.ImageOptions.SvgImage = CType(resources.GetObject("colLIVELLO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colLIVELLO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colLIVELLO.Name = "colLIVELLO"
        Me.colLIVELLO.OptionsColumn.AllowEdit = False
        Me.colLIVELLO.OptionsColumn.ReadOnly = True
        Me.colLIVELLO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colLIVELLO.Visible = True
        Me.colLIVELLO.VisibleIndex = 0
        Me.colLIVELLO.Width = 71
        '
        'colISALLARME
        '
        Me.colISALLARME.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colISALLARME.AppearanceCell.Options.UseFont = True
        Me.colISALLARME.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.colISALLARME.AppearanceHeader.Options.UseFont = True
        Me.colISALLARME.Caption = "Allarme"
        Me.colISALLARME.ColumnEdit = Me.GoAlarm
        Me.colISALLARME.FieldName = "ISALLARME"
        Me.colISALLARME.ImageOptions.SvgImage = CType(resources.GetObject("colISALLARME.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colISALLARME.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colISALLARME.Name = "colISALLARME"
        Me.colISALLARME.OptionsColumn.AllowEdit = False
        Me.colISALLARME.OptionsColumn.ReadOnly = True
        Me.colISALLARME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colISALLARME.Visible = True
        Me.colISALLARME.VisibleIndex = 6
        Me.colISALLARME.Width = 679
        '
        'GoAlarm
        '
        Me.GoAlarm.AutoHeight = False
        Me.GoAlarm.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggleSwitch1
        Me.GoAlarm.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GoAlarm.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.GoAlarm.ImageOptions.SvgImageChecked = CType(resources.GetObject("GoAlarm.ImageOptions.SvgImageChecked"), DevExpress.Utils.Svg.SvgImage)
        Me.GoAlarm.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.GoAlarm.ImageOptions.SvgImageUnchecked = CType(resources.GetObject("GoAlarm.ImageOptions.SvgImageUnchecked"), DevExpress.Utils.Svg.SvgImage)
        Me.GoAlarm.Name = "GoAlarm"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsci, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsporta, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarApriFiltro, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCaricamento)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarEsci
        '
        Me.BarEsci.Caption = "Esci"
        Me.BarEsci.Hint = "Esci dalla lista corrente"
        Me.BarEsci.Id = 0
        Me.BarEsci.ImageOptions.SvgImage = CType(resources.GetObject("BarEsci.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEsci.Name = "BarEsci"
        '
        'BarEsporta
        '
        Me.BarEsporta.Caption = "Esporta"
        Me.BarEsporta.Hint = "Esporta in vari formati, clicca per visualizzare le opzioni."
        Me.BarEsporta.Id = 2
        Me.BarEsporta.ImageOptions.SvgImage = CType(resources.GetObject("BarEsporta.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEsporta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHtml), New DevExpress.XtraBars.LinkPersistInfo(Me.BarPdf), New DevExpress.XtraBars.LinkPersistInfo(Me.BarTesto)})
        Me.BarEsporta.Name = "BarEsporta"
        '
        'BarExcel
        '
        Me.BarExcel.Caption = "Excel"
        Me.BarExcel.Id = 3
        Me.BarExcel.Name = "BarExcel"
        '
        'BarHtml
        '
        Me.BarHtml.Caption = "Html"
        Me.BarHtml.Id = 4
        Me.BarHtml.Name = "BarHtml"
        '
        'BarPdf
        '
        Me.BarPdf.Caption = "Pdf"
        Me.BarPdf.Id = 5
        Me.BarPdf.Name = "BarPdf"
        '
        'BarTesto
        '
        Me.BarTesto.Caption = "Testo"
        Me.BarTesto.Id = 6
        Me.BarTesto.Name = "BarTesto"
        '
        'BarRefresh
        '
        Me.BarRefresh.Caption = "Refresh"
        Me.BarRefresh.Hint = "Aggiorna il contenuto della lista"
        Me.BarRefresh.Id = 7
        Me.BarRefresh.ImageOptions.SvgImage = CType(resources.GetObject("BarRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarRefresh.Name = "BarRefresh"
        '
        'BarApriFiltro
        '
        Me.BarApriFiltro.Caption = "BarButtonItem3"
        Me.BarApriFiltro.Id = 20
        Me.BarApriFiltro.ImageOptions.SvgImage = CType(resources.GetObject("BarApriFiltro.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarApriFiltro.Name = "BarApriFiltro"
        '
        'BarCaricamento
        '
        Me.BarCaricamento.Caption = "Caricamento"
        Me.BarCaricamento.Id = 24
        Me.BarCaricamento.ImageOptions.SvgImage = CType(resources.GetObject("BarCaricamento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarCaricamento.Name = "BarCaricamento"
        Me.BarCaricamento.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'BarSalvaFiltro
        '
        Me.BarSalvaFiltro.Caption = "BarButtonItem1"
        Me.BarSalvaFiltro.Id = 19
        Me.BarSalvaFiltro.Name = "BarSalvaFiltro"
        '
        'GC
        '
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.Location = New System.Drawing.Point(0, 39)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.GoMail, Me.GoAlarm, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMemoExEdit1})
        Me.GC.Size = New System.Drawing.Size(1335, 552)
        Me.GC.TabIndex = 5
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        '
        'GV
        '
        Me.GV.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GV.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.GV.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.GV.Appearance.DetailTip.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.DetailTip.Options.UseFont = True
        Me.GV.Appearance.Empty.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Empty.Options.UseFont = True
        Me.GV.Appearance.EvenRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.EvenRow.Options.UseFont = True
        Me.GV.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GV.Appearance.FilterPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FilterPanel.Options.UseFont = True
        Me.GV.Appearance.FixedLine.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FixedLine.Options.UseFont = True
        Me.GV.Appearance.FocusedCell.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedCell.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedRow.Options.UseFont = True
        Me.GV.Appearance.FooterPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FooterPanel.Options.UseFont = True
        Me.GV.Appearance.GroupButton.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupButton.Options.UseFont = True
        Me.GV.Appearance.GroupFooter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupFooter.Options.UseFont = True
        Me.GV.Appearance.GroupPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupPanel.Options.UseFont = True
        Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupRow.Options.UseFont = True
        Me.GV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GV.Appearance.HorzLine.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HorzLine.Options.UseFont = True
        Me.GV.Appearance.HotTrackedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HotTrackedRow.Options.UseFont = True
        Me.GV.Appearance.NoSearchResults.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.NoSearchResults.Options.UseFont = True
        Me.GV.Appearance.OddRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.OddRow.Options.UseFont = True
        Me.GV.Appearance.Preview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Preview.Options.UseFont = True
        Me.GV.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Row.Options.UseFont = True
        Me.GV.Appearance.RowSeparator.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.RowSeparator.Options.UseFont = True
        Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.SelectedRow.Options.UseFont = True
        Me.GV.Appearance.TopNewRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.TopNewRow.Options.UseFont = True
        Me.GV.Appearance.VertLine.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.VertLine.Options.UseFont = True
        Me.GV.Appearance.ViewCaption.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ViewCaption.Options.UseFont = True
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colLIVELLO, Me.colDATA_CREAZIONE, Me.colDATA_INSERIMENTO, Me.colAREA, Me.colOGGETTO, Me.colISALLARME, Me.colINVIATO, Me.colDATA_INVIO})
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colLIVELLO
        GridFormatRule2.Description = Nothing
        GridFormatRule2.Name = "Livello 0"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Blue
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = 0
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = Me.colLIVELLO
        GridFormatRule3.Description = Nothing
        GridFormatRule3.Name = "Livello 1"
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = 1
        GridFormatRule3.Rule = FormatConditionRuleValue3
        GridFormatRule4.ApplyToRow = True
        GridFormatRule4.Column = Me.colLIVELLO
        GridFormatRule4.Description = Nothing
        GridFormatRule4.Name = "Livello 2"
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue4.Value1 = 2
        GridFormatRule4.Rule = FormatConditionRuleValue4
        GridFormatRule5.ApplyToRow = True
        GridFormatRule5.Column = Me.colISALLARME
        GridFormatRule5.Description = Nothing
        GridFormatRule5.Name = "Allarme"
        FormatConditionRuleValue5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue5.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue5.Value1 = True
        GridFormatRule5.Rule = FormatConditionRuleValue5
        Me.GV.FormatRules.Add(GridFormatRule2)
        Me.GV.FormatRules.Add(GridFormatRule3)
        Me.GV.FormatRules.Add(GridFormatRule4)
        Me.GV.FormatRules.Add(GridFormatRule5)
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsView.RowAutoHeight = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colID.AppearanceCell.Options.UseFont = True
        Me.colID.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.colID.AppearanceHeader.Options.UseFont = True
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowShowHide = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        '
        'colDATA_CREAZIONE
        '
        Me.colDATA_CREAZIONE.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDATA_CREAZIONE.AppearanceCell.Options.UseFont = True
        Me.colDATA_CREAZIONE.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.colDATA_CREAZIONE.AppearanceHeader.Options.UseFont = True
        Me.colDATA_CREAZIONE.Caption = "Data Creazione"
        Me.colDATA_CREAZIONE.FieldName = "DATA_INSERIMENTO"
        Me.colDATA_CREAZIONE.ImageOptions.SvgImage = CType(resources.GetObject("colDATA_CREAZIONE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colDATA_CREAZIONE.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colDATA_CREAZIONE.Name = "colDATA_CREAZIONE"
        Me.colDATA_CREAZIONE.OptionsColumn.AllowEdit = False
        Me.colDATA_CREAZIONE.OptionsColumn.AllowShowHide = False
        Me.colDATA_CREAZIONE.OptionsColumn.ReadOnly = True
        Me.colDATA_CREAZIONE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colDATA_CREAZIONE.Width = 129
        '
        'colDATA_INSERIMENTO
        '
        Me.colDATA_INSERIMENTO.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDATA_INSERIMENTO.AppearanceCell.Options.UseFont = True
        Me.colDATA_INSERIMENTO.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.colDATA_INSERIMENTO.AppearanceHeader.Options.UseFont = True
        Me.colDATA_INSERIMENTO.Caption = "Data"
        Me.colDATA_INSERIMENTO.DisplayFormat.FormatString = "G"
        Me.colDATA_INSERIMENTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATA_INSERIMENTO.FieldName = "DATA_CREAZIONE"
        Me.colDATA_INSERIMENTO.ImageOptions.SvgImage = CType(resources.GetObject("colDATA_INSERIMENTO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colDATA_INSERIMENTO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colDATA_INSERIMENTO.Name = "colDATA_INSERIMENTO"
        Me.colDATA_INSERIMENTO.OptionsColumn.AllowEdit = False
        Me.colDATA_INSERIMENTO.OptionsColumn.ReadOnly = True
        Me.colDATA_INSERIMENTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colDATA_INSERIMENTO.Visible = True
        Me.colDATA_INSERIMENTO.VisibleIndex = 1
        Me.colDATA_INSERIMENTO.Width = 101
        '
        'colAREA
        '
        Me.colAREA.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colAREA.AppearanceCell.Options.UseFont = True
        Me.colAREA.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.colAREA.AppearanceHeader.Options.UseFont = True
        Me.colAREA.Caption = "Origine"
        Me.colAREA.FieldName = "AREA"
        Me.colAREA.ImageOptions.SvgImage = CType(resources.GetObject("colAREA.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colAREA.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colAREA.Name = "colAREA"
        Me.colAREA.OptionsColumn.AllowEdit = False
        Me.colAREA.OptionsColumn.ReadOnly = True
        Me.colAREA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colAREA.Visible = True
        Me.colAREA.VisibleIndex = 4
        Me.colAREA.Width = 144
        '
        'colOGGETTO
        '
        Me.colOGGETTO.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOGGETTO.AppearanceCell.Options.UseFont = True
        Me.colOGGETTO.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.colOGGETTO.AppearanceHeader.Options.UseFont = True
        Me.colOGGETTO.Caption = "Oggetto"
        Me.colOGGETTO.FieldName = "OGGETTO"
        Me.colOGGETTO.ImageOptions.SvgImage = CType(resources.GetObject("colOGGETTO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colOGGETTO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colOGGETTO.Name = "colOGGETTO"
        Me.colOGGETTO.OptionsColumn.AllowEdit = False
        Me.colOGGETTO.OptionsColumn.ReadOnly = True
        Me.colOGGETTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Like
        Me.colOGGETTO.Visible = True
        Me.colOGGETTO.VisibleIndex = 5
        Me.colOGGETTO.Width = 193
        '
        'colINVIATO
        '
        Me.colINVIATO.Caption = "Inviato"
        Me.colINVIATO.ColumnEdit = Me.GoMail
        Me.colINVIATO.FieldName = "INVIATO"
        Me.colINVIATO.ImageOptions.SvgImage = CType(resources.GetObject("colINVIATO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colINVIATO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colINVIATO.Name = "colINVIATO"
        Me.colINVIATO.Visible = True
        Me.colINVIATO.VisibleIndex = 2
        Me.colINVIATO.Width = 79
        '
        'GoMail
        '
        Me.GoMail.AutoHeight = False
        Me.GoMail.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggleSwitch1
        Me.GoMail.CheckBoxOptions.SvgColorUnchecked = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GoMail.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.GoMail.ImageOptions.SvgImageChecked = CType(resources.GetObject("GoMail.ImageOptions.SvgImageChecked"), DevExpress.Utils.Svg.SvgImage)
        Me.GoMail.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.GoMail.ImageOptions.SvgImageUnchecked = CType(resources.GetObject("GoMail.ImageOptions.SvgImageUnchecked"), DevExpress.Utils.Svg.SvgImage)
        Me.GoMail.Name = "GoMail"
        '
        'colDATA_INVIO
        '
        Me.colDATA_INVIO.Caption = "Data Invio"
        Me.colDATA_INVIO.DisplayFormat.FormatString = "G"
        Me.colDATA_INVIO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATA_INVIO.FieldName = "DATA_INVIO"
        Me.colDATA_INVIO.ImageOptions.SvgImage = CType(resources.GetObject("colDATA_INVIO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colDATA_INVIO.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colDATA_INVIO.Name = "colDATA_INVIO"
        Me.colDATA_INVIO.Visible = True
        Me.colDATA_INVIO.VisibleIndex = 3
        Me.colDATA_INVIO.Width = 99
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ReadOnly = True
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default])})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'BarMan
        '
        Me.BarMan.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarMan.DockControls.Add(Me.barDockControlTop)
        Me.BarMan.DockControls.Add(Me.barDockControlBottom)
        Me.BarMan.DockControls.Add(Me.barDockControlLeft)
        Me.BarMan.DockControls.Add(Me.barDockControlRight)
        Me.BarMan.Form = Me
        Me.BarMan.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEsci, Me.BarCancella, Me.BarEsporta, Me.BarExcel, Me.BarHtml, Me.BarPdf, Me.BarTesto, Me.BarRefresh, Me.BarMessaggio, Me.BarButtonItem2, Me.BarSalva, Me.BarApri, Me.BarCompattaDB, Me.BarNuovoDB, Me.BarVisualizzaDB, Me.sBarra, Me.BarAllarmi, Me.tBarra, Me.BarCreaReport, Me.BarSalvaFiltro, Me.BarApriFiltro, Me.BarStampa, Me.BarLegenda, Me.BarCaricamento, Me.BarButtonItem1})
        Me.BarMan.MaxItemId = 26
        Me.BarMan.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarMessaggio, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarLegenda, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'BarMessaggio
        '
        Me.BarMessaggio.Caption = "Messaggio"
        Me.BarMessaggio.Id = 8
        Me.BarMessaggio.ImageOptions.SvgImage = CType(resources.GetObject("BarMessaggio.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarMessaggio.Name = "BarMessaggio"
        Me.BarMessaggio.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'BarLegenda
        '
        Me.BarLegenda.Caption = "Legenda"
        Me.BarLegenda.Id = 22
        Me.BarLegenda.ImageOptions.SvgImage = CType(resources.GetObject("BarLegenda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarLegenda.Name = "BarLegenda"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarMan
        Me.barDockControlTop.Size = New System.Drawing.Size(1335, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 591)
        Me.barDockControlBottom.Manager = Me.BarMan
        Me.barDockControlBottom.Size = New System.Drawing.Size(1335, 39)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
        Me.barDockControlLeft.Manager = Me.BarMan
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 552)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1335, 39)
        Me.barDockControlRight.Manager = Me.BarMan
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 552)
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
        Me.sBarra.Edit = Nothing
        Me.sBarra.EditWidth = 200
        Me.sBarra.Id = 15
        Me.sBarra.Name = "sBarra"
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
        'BarCreaReport
        '
        Me.BarCreaReport.Caption = "CreaReport"
        Me.BarCreaReport.Id = 18
        Me.BarCreaReport.Name = "BarCreaReport"
        Me.BarCreaReport.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarStampa
        '
        Me.BarStampa.Caption = "Stampa"
        Me.BarStampa.Id = 21
        Me.BarStampa.Name = "BarStampa"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Legenda"
        Me.BarButtonItem1.Id = 25
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'xSFD
        '
        '
        'BW
        '
        '
        'FrmSoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1335, 630)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmSoc"
        Me.Text = "FrmSoc"
        CType(Me.GoAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarEsci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEsporta As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHtml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarTesto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSalvaFiltro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarApriFiltro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCaricamento As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIVELLO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATA_CREAZIONE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATA_INSERIMENTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAREA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOGGETTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISALLARME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GoAlarm As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colINVIATO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GoMail As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colDATA_INVIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents BarMan As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarMessaggio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarLegenda As DevExpress.XtraBars.BarButtonItem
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
    Friend WithEvents BarAllarmi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tBarra As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarCreaReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStampa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xSFD As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents BW As System.ComponentModel.BackgroundWorker
End Class
