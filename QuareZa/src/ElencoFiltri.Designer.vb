<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ElencoFiltri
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ElencoFiltri))
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFILTRO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        Me.BarMan = New DevExpress.XtraBars.BarManager(Me.components)
        Me.bar1 = New DevExpress.XtraBars.Bar()
        Me.BarEsci = New DevExpress.XtraBars.BarButtonItem()
        Me.baresporta = New DevExpress.XtraBars.BarSubItem()
        Me.BarExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHtml = New DevExpress.XtraBars.BarButtonItem()
        Me.BarPdf = New DevExpress.XtraBars.BarButtonItem()
        Me.BarTesto = New DevExpress.XtraBars.BarButtonItem()
        Me.BarRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSeleziona = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barmessaggio = New DevExpress.XtraBars.BarStaticItem()
        Me.sMessaggio = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.barsalva = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarCancella = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GC
        '
        Me.GC.Cursor = System.Windows.Forms.Cursors.Default
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GC.Location = New System.Drawing.Point(0, 39)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(800, 465)
        Me.GC.TabIndex = 6
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        '
        'GV
        '
        Me.GV.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GV.Appearance.ColumnFilterButtonActive.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseFont = True
        Me.GV.Appearance.CustomizationFormHint.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.CustomizationFormHint.Options.UseFont = True
        Me.GV.Appearance.DetailTip.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.DetailTip.Options.UseFont = True
        Me.GV.Appearance.Empty.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Empty.Options.UseFont = True
        Me.GV.Appearance.EvenRow.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.EvenRow.Options.UseFont = True
        Me.GV.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FilterCloseButton.Options.UseFont = True
        Me.GV.Appearance.FilterPanel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FilterPanel.Options.UseFont = True
        Me.GV.Appearance.FixedLine.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FixedLine.Options.UseFont = True
        Me.GV.Appearance.FocusedCell.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedCell.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedRow.Options.UseFont = True
        Me.GV.Appearance.FooterPanel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FooterPanel.Options.UseFont = True
        Me.GV.Appearance.GroupButton.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupButton.Options.UseFont = True
        Me.GV.Appearance.GroupFooter.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupFooter.Options.UseFont = True
        Me.GV.Appearance.GroupPanel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupPanel.Options.UseFont = True
        Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.GroupRow.Options.UseFont = True
        Me.GV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GV.Appearance.HorzLine.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HorzLine.Options.UseFont = True
        Me.GV.Appearance.HotTrackedRow.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HotTrackedRow.Options.UseFont = True
        Me.GV.Appearance.OddRow.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.OddRow.Options.UseFont = True
        Me.GV.Appearance.Preview.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Preview.Options.UseFont = True
        Me.GV.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.Row.Options.UseFont = True
        Me.GV.Appearance.RowSeparator.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.RowSeparator.Options.UseFont = True
        Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.SelectedRow.Options.UseFont = True
        Me.GV.Appearance.TopNewRow.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.TopNewRow.Options.UseFont = True
        Me.GV.Appearance.VertLine.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.VertLine.Options.UseFont = True
        Me.GV.Appearance.ViewCaption.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.ViewCaption.Options.UseFont = True
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFILTRO, Me.ID})
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsView.ShowGroupPanel = False
        '
        'colFILTRO
        '
        Me.colFILTRO.Caption = "Filtro"
        Me.colFILTRO.FieldName = "FILTRO"
        Me.colFILTRO.Name = "colFILTRO"
        Me.colFILTRO.OptionsColumn.AllowEdit = False
        Me.colFILTRO.OptionsColumn.ReadOnly = True
        Me.colFILTRO.Visible = True
        Me.colFILTRO.VisibleIndex = 0
        '
        'ID
        '
        Me.ID.Caption = "Id"
        Me.ID.FieldName = "ID"
        Me.ID.Name = "ID"
        Me.ID.OptionsColumn.AllowEdit = False
        Me.ID.OptionsColumn.AllowShowHide = False
        Me.ID.OptionsColumn.ReadOnly = True
        '
        'xSFD
        '
        Me.xSFD.FileName = Nothing
        '
        'BarMan
        '
        Me.BarMan.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.bar1, Me.Bar3})
        Me.BarMan.DockControls.Add(Me.barDockControlTop)
        Me.BarMan.DockControls.Add(Me.barDockControlBottom)
        Me.BarMan.DockControls.Add(Me.barDockControlLeft)
        Me.BarMan.DockControls.Add(Me.barDockControlRight)
        Me.BarMan.Form = Me
        Me.BarMan.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEsci, Me.baresporta, Me.BarExcel, Me.BarHtml, Me.BarPdf, Me.BarTesto, Me.BarRefresh, Me.barmessaggio, Me.BarButtonItem2, Me.barsalva, Me.BarStaticItem1, Me.BarSeleziona, Me.sMessaggio, Me.BarCancella})
        Me.BarMan.MaxItemId = 15
        Me.BarMan.StatusBar = Me.Bar3
        '
        'bar1
        '
        Me.bar1.BarName = "Tools"
        Me.bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.bar1.DockCol = 0
        Me.bar1.DockRow = 0
        Me.bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsci, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.baresporta, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarSeleziona, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.bar1.OptionsBar.AllowQuickCustomization = False
        Me.bar1.OptionsBar.UseWholeRow = True
        Me.bar1.Text = "Tools"
        '
        'BarEsci
        '
        Me.BarEsci.Caption = "Esci"
        Me.BarEsci.Hint = "Esci dalla lista corrente"
        Me.BarEsci.Id = 0
        Me.BarEsci.ImageOptions.SvgImage = My.Resources.Resources.ErrorBadge
        Me.BarEsci.Name = "BarEsci"
        '
        'baresporta
        '
        Me.baresporta.Caption = "Esporta"
        Me.baresporta.Hint = "Esporta la griglia nei 4 formati previsti"
        Me.baresporta.Id = 2
        Me.baresporta.ImageOptions.SvgImage = My.Resources.Resources.exportfile3
        Me.baresporta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHtml), New DevExpress.XtraBars.LinkPersistInfo(Me.BarPdf), New DevExpress.XtraBars.LinkPersistInfo(Me.BarTesto)})
        Me.baresporta.Name = "baresporta"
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
        Me.BarRefresh.Hint = "Refresh"
        Me.BarRefresh.Id = 7
        Me.BarRefresh.ImageOptions.SvgImage = My.Resources.Resources.SyncBadge12
        Me.BarRefresh.Name = "BarRefresh"
        '
        'BarSeleziona
        '
        Me.BarSeleziona.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarSeleziona.Caption = "Seleziona"
        Me.BarSeleziona.Id = 12
        Me.BarSeleziona.ImageOptions.SvgImage = My.Resources.Resources.Accept
        Me.BarSeleziona.Name = "BarSeleziona"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.barmessaggio, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.sMessaggio)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barmessaggio
        '
        Me.barmessaggio.Id = 8
        Me.barmessaggio.ImageOptions.SvgImage = CType(resources.GetObject("barmessaggio.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.barmessaggio.Name = "barmessaggio"
        Me.barmessaggio.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'sMessaggio
        '
        Me.sMessaggio.Caption = "Messaggio"
        Me.sMessaggio.Id = 13
        Me.sMessaggio.Name = "sMessaggio"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarMan
        Me.barDockControlTop.Size = New System.Drawing.Size(800, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 504)
        Me.barDockControlBottom.Manager = Me.BarMan
        Me.barDockControlBottom.Size = New System.Drawing.Size(800, 39)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
        Me.barDockControlLeft.Manager = Me.BarMan
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 465)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(800, 39)
        Me.barDockControlRight.Manager = Me.BarMan
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 465)
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 9
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'barsalva
        '
        Me.barsalva.Caption = "Salva"
        Me.barsalva.Hint = "Salva le modifiche effettuate"
        Me.barsalva.Id = 10
        Me.barsalva.ImageOptions.SvgImage = CType(resources.GetObject("barsalva.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.barsalva.Name = "barsalva"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Messaggio"
        Me.BarStaticItem1.Id = 11
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'BarCancella
        '
        Me.BarCancella.Caption = "Elimina"
        Me.BarCancella.Id = 14
        Me.BarCancella.Name = "BarCancella"
        '
        'ElencoFiltri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 543)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ElencoFiltri"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ElencoFiltri"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents xSFD As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents BarMan As DevExpress.XtraBars.BarManager
    Friend WithEvents bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarEsci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents baresporta As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHtml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarTesto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barmessaggio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barsalva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarSeleziona As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colFILTRO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sMessaggio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarCancella As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ID As DevExpress.XtraGrid.Columns.GridColumn
End Class
