<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfig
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.G1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        Me.BtnAnnulla = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSalva = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPercorso = New DevExpress.XtraEditors.ButtonEdit()
        CType(Me.G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.G1.SuspendLayout()
        CType(Me.txtPercorso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'G1
        '
        Me.G1.Controls.Add(Me.lblInfo)
        Me.G1.Controls.Add(Me.txtPercorso)
        Me.G1.Location = New System.Drawing.Point(12, 12)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(390, 142)
        Me.G1.TabIndex = 0
        Me.G1.Text = "Percorso"
        '
        'lblInfo
        '
        Me.lblInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInfo.Location = New System.Drawing.Point(19, 101)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(348, 13)
        Me.lblInfo.TabIndex = 1
        Me.lblInfo.Text = "Nome server"
        '
        'BtnAnnulla
        '
        Me.BtnAnnulla.ImageOptions.SvgImage = My.Resources.Resources.ErrorBadge
        Me.BtnAnnulla.Location = New System.Drawing.Point(12, 160)
        Me.BtnAnnulla.Name = "BtnAnnulla"
        Me.BtnAnnulla.Size = New System.Drawing.Size(83, 41)
        Me.BtnAnnulla.TabIndex = 1
        Me.BtnAnnulla.Text = "Annulla"
        '
        'BtnSalva
        '
        Me.BtnSalva.ImageOptions.SvgImage = My.Resources.Resources.Accept
        Me.BtnSalva.Location = New System.Drawing.Point(319, 160)
        Me.BtnSalva.Name = "BtnSalva"
        Me.BtnSalva.Size = New System.Drawing.Size(83, 41)
        Me.BtnSalva.TabIndex = 2
        Me.BtnSalva.Text = "Salva"
        '
        'txtPercorso
        '
        Me.txtPercorso.Location = New System.Drawing.Point(19, 45)
        Me.txtPercorso.Name = "txtPercorso"
        EditorButtonImageOptions1.SvgImage = My.Resources.Resources.OpenFolderHorizontal
        EditorButtonImageOptions1.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.txtPercorso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtPercorso.Size = New System.Drawing.Size(348, 28)
        Me.txtPercorso.TabIndex = 0
        '
        'FrmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 213)
        Me.Controls.Add(Me.BtnSalva)
        Me.Controls.Add(Me.BtnAnnulla)
        Me.Controls.Add(Me.G1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Config"
        CType(Me.G1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G1.ResumeLayout(False)
        CType(Me.txtPercorso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents G1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPercorso As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents BtnAnnulla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSalva As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
End Class
