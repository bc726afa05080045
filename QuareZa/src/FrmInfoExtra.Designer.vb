<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInfoExtra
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInfoExtra))
        Me.colCONTROLLO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarMan = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarEsci = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEsporta = New DevExpress.XtraBars.BarSubItem()
        Me.BarExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHtml = New DevExpress.XtraBars.BarButtonItem()
        Me.BarPdf = New DevExpress.XtraBars.BarButtonItem()
        Me.BarTesto = New DevExpress.XtraBars.BarButtonItem()
        Me.BarRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarMessaggio = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarCancella = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSalva = New DevExpress.XtraBars.BarButtonItem()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROGRAMMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVERSIONE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUPPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINSERIMENTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGGIORNAMENTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCONTROLLO
        '
        Me.colCONTROLLO.Caption = "Stato"
        Me.colCONTROLLO.FieldName = "CONTROLLO"
        Me.colCONTROLLO.Name = "colCONTROLLO"
        Me.colCONTROLLO.OptionsColumn.AllowEdit = False
        Me.colCONTROLLO.OptionsColumn.ReadOnly = True
        Me.colCONTROLLO.Width = 61
        '
        'BarMan
        '
        Me.BarMan.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarMan.DockControls.Add(Me.barDockControlTop)
        Me.BarMan.DockControls.Add(Me.barDockControlBottom)
        Me.BarMan.DockControls.Add(Me.barDockControlLeft)
        Me.BarMan.DockControls.Add(Me.barDockControlRight)
        Me.BarMan.Form = Me
        Me.BarMan.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEsci, Me.BarCancella, Me.BarEsporta, Me.BarExcel, Me.BarHtml, Me.BarPdf, Me.BarTesto, Me.BarRefresh, Me.BarMessaggio, Me.BarButtonItem2, Me.BarSalva})
        Me.BarMan.MaxItemId = 11
        Me.BarMan.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsci, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsporta, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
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
        Me.BarMessaggio.Caption = "Le informazioni vengono ricavate dal registro di sistema remoto"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1169, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 603)
        Me.barDockControlBottom.Manager = Me.BarMan
        Me.barDockControlBottom.Size = New System.Drawing.Size(1169, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
        Me.barDockControlLeft.Manager = Me.BarMan
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 564)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1169, 39)
        Me.barDockControlRight.Manager = Me.BarMan
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 564)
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
        'GC
        '
        Me.GC.Cursor = System.Windows.Forms.Cursors.Default
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GC.Location = New System.Drawing.Point(0, 39)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(1169, 564)
        Me.GC.TabIndex = 5
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        '
        'GV
        '
        Me.GV.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GV.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.GV.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.GV.Appearance.DetailTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.DetailTip.Options.UseFont = True
        Me.GV.Appearance.Empty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Empty.Options.UseFont = True
        Me.GV.Appearance.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.EvenRow.Options.UseFont = True
        Me.GV.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GV.Appearance.FilterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FilterPanel.Options.UseFont = True
        Me.GV.Appearance.FixedLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FixedLine.Options.UseFont = True
        Me.GV.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedCell.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedRow.Options.UseFont = True
        Me.GV.Appearance.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FooterPanel.Options.UseFont = True
        Me.GV.Appearance.GroupButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupButton.Options.UseFont = True
        Me.GV.Appearance.GroupFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupFooter.Options.UseFont = True
        Me.GV.Appearance.GroupPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupPanel.Options.UseFont = True
        Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupRow.Options.UseFont = True
        Me.GV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GV.Appearance.HorzLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HorzLine.Options.UseFont = True
        Me.GV.Appearance.HotTrackedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HotTrackedRow.Options.UseFont = True
        Me.GV.Appearance.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.OddRow.Options.UseFont = True
        Me.GV.Appearance.Preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Preview.Options.UseFont = True
        Me.GV.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Row.Options.UseFont = True
        Me.GV.Appearance.RowSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.RowSeparator.Options.UseFont = True
        Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.SelectedRow.Options.UseFont = True
        Me.GV.Appearance.TopNewRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.TopNewRow.Options.UseFont = True
        Me.GV.Appearance.VertLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.VertLine.Options.UseFont = True
        Me.GV.Appearance.ViewCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ViewCaption.Options.UseFont = True
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOME, Me.colPROGRAMMA, Me.colVERSIONE, Me.colGRUPPO, Me.colINSERIMENTO, Me.colAGGIORNAMENTO, Me.colCONTROLLO})

        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colCONTROLLO
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "N"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colCONTROLLO
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Italic)
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Silver
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = "X"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GV.FormatRules.Add(GridFormatRule1)
        Me.GV.FormatRules.Add(GridFormatRule2)
        Me.GV.GridControl = Me.GC
        Me.GV.GroupCount = 2
        Me.GV.Name = "GV"
        Me.GV.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNOME, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colGRUPPO, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPROGRAMMA, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colNOME
        '
        Me.colNOME.Caption = "PC"
        Me.colNOME.FieldName = "NOME"
        Me.colNOME.ImageOptions.SvgImage = CType(resources.GetObject("colNOME.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colNOME.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.colNOME.Name = "colNOME"
        Me.colNOME.OptionsColumn.AllowEdit = False
        Me.colNOME.OptionsColumn.ReadOnly = True
        Me.colNOME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNOME.Visible = True
        Me.colNOME.VisibleIndex = 0
        Me.colNOME.Width = 91
        '
        'colPROGRAMMA
        '
        Me.colPROGRAMMA.Caption = "Voce"
        Me.colPROGRAMMA.FieldName = "PROGRAMMA"
        Me.colPROGRAMMA.ImageOptions.SvgImage = CType(resources.GetObject("colPROGRAMMA.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colPROGRAMMA.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.colPROGRAMMA.Name = "colPROGRAMMA"
        Me.colPROGRAMMA.OptionsColumn.AllowEdit = False
        Me.colPROGRAMMA.OptionsColumn.ReadOnly = True
        Me.colPROGRAMMA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPROGRAMMA.Visible = True
        Me.colPROGRAMMA.VisibleIndex = 0
        Me.colPROGRAMMA.Width = 389
        '
        'colVERSIONE
        '
        Me.colVERSIONE.Caption = "Note"
        Me.colVERSIONE.FieldName = "VERSIONE"
        Me.colVERSIONE.ImageOptions.SvgImage = CType(resources.GetObject("colVERSIONE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colVERSIONE.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.colVERSIONE.Name = "colVERSIONE"
        Me.colVERSIONE.OptionsColumn.AllowEdit = False
        Me.colVERSIONE.OptionsColumn.ReadOnly = True
        Me.colVERSIONE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVERSIONE.Visible = True
        Me.colVERSIONE.VisibleIndex = 1
        Me.colVERSIONE.Width = 153
        '
        'colGRUPPO
        '
        Me.colGRUPPO.Caption = "Tipo"
        Me.colGRUPPO.FieldName = "GRUPPI"
        Me.colGRUPPO.ImageOptions.SvgImage = CType(resources.GetObject("colGRUPPO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colGRUPPO.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.colGRUPPO.Name = "colGRUPPO"
        Me.colGRUPPO.OptionsColumn.AllowEdit = False
        Me.colGRUPPO.OptionsColumn.ReadOnly = True
        Me.colGRUPPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGRUPPO.Visible = True
        Me.colGRUPPO.VisibleIndex = 2
        Me.colGRUPPO.Width = 77
        '
        'colINSERIMENTO
        '
        Me.colINSERIMENTO.Caption = "Inserita il"
        Me.colINSERIMENTO.FieldName = "INSERIMENTO"
        Me.colINSERIMENTO.ImageOptions.SvgImage = CType(resources.GetObject("colINSERIMENTO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colINSERIMENTO.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.colINSERIMENTO.Name = "colINSERIMENTO"
        Me.colINSERIMENTO.OptionsColumn.AllowEdit = False
        Me.colINSERIMENTO.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colINSERIMENTO.OptionsColumn.ReadOnly = True
        Me.colINSERIMENTO.OptionsFilter.AllowAutoFilter = False
        Me.colINSERIMENTO.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colINSERIMENTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colINSERIMENTO.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
        Me.colINSERIMENTO.Visible = True
        Me.colINSERIMENTO.VisibleIndex = 2
        Me.colINSERIMENTO.Width = 93
        '
        'colAGGIORNAMENTO
        '
        Me.colAGGIORNAMENTO.Caption = "Ultima Rilevazione"
        Me.colAGGIORNAMENTO.FieldName = "AGGIORNAMENTO"
        Me.colAGGIORNAMENTO.ImageOptions.SvgImage = CType(resources.GetObject("colAGGIORNAMENTO.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colAGGIORNAMENTO.ImageOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.colAGGIORNAMENTO.Name = "colAGGIORNAMENTO"
        Me.colAGGIORNAMENTO.OptionsColumn.AllowEdit = False
        Me.colAGGIORNAMENTO.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colAGGIORNAMENTO.OptionsColumn.ReadOnly = True
        Me.colAGGIORNAMENTO.OptionsFilter.AllowAutoFilter = False
        Me.colAGGIORNAMENTO.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colAGGIORNAMENTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colAGGIORNAMENTO.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
        Me.colAGGIORNAMENTO.Visible = True
        Me.colAGGIORNAMENTO.VisibleIndex = 3
        Me.colAGGIORNAMENTO.Width = 147
        '
        'xSFD
        '
        Me.xSFD.FileName = Nothing
        '
        'FrmInfoExtra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1169, 638)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmInfoExtra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Info Extra"
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarMessaggio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROGRAMMA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVERSIONE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRUPPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINSERIMENTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGGIORNAMENTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTROLLO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarCancella As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSalva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xSFD As DevExpress.XtraEditors.XtraSaveFileDialog
End Class
