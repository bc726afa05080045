<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LegendaMacchine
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
        Me.GMacchine = New DevExpress.XtraEditors.GroupControl()
        Me.lblMRosso = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblMGiallo = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblMVerde = New DevExpress.XtraEditors.LabelControl()
        Me.mVerde = New DevExpress.XtraEditors.TextEdit()
        Me.GSpazio = New DevExpress.XtraEditors.GroupControl()
        Me.lblSBlu = New DevExpress.XtraEditors.LabelControl()
        Me.TextBlu = New DevExpress.XtraEditors.TextEdit()
        Me.lblSRosso = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblSArancio = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.lblSVerde = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.GTempo = New DevExpress.XtraEditors.GroupControl()
        Me.lblTViola = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.lblTRosso = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.lbltBlu = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.lblTArancio = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.lblTGiallo = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.lbltVerde = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GMacchine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GMacchine.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mVerde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GSpazio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GSpazio.SuspendLayout()
        CType(Me.TextBlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GTempo.SuspendLayout()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GMacchine
        '
        Me.GMacchine.Controls.Add(Me.lblMRosso)
        Me.GMacchine.Controls.Add(Me.TextEdit2)
        Me.GMacchine.Controls.Add(Me.lblMGiallo)
        Me.GMacchine.Controls.Add(Me.TextEdit1)
        Me.GMacchine.Controls.Add(Me.lblMVerde)
        Me.GMacchine.Controls.Add(Me.mVerde)
        Me.GMacchine.Location = New System.Drawing.Point(12, 12)
        Me.GMacchine.Name = "GMacchine"
        Me.GMacchine.Size = New System.Drawing.Size(361, 181)
        Me.GMacchine.TabIndex = 0
        Me.GMacchine.Text = "GroupControl1"
        '
        'lblMRosso
        '
        Me.lblMRosso.Location = New System.Drawing.Point(71, 138)
        Me.lblMRosso.Name = "lblMRosso"
        Me.lblMRosso.Size = New System.Drawing.Size(72, 13)
        Me.lblMRosso.TabIndex = 5
        Me.lblMRosso.Text = "LabelControl1"
        '
        'TextEdit2
        '
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(27, 131)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Red
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit2.TabIndex = 4
        '
        'lblMGiallo
        '
        Me.lblMGiallo.Location = New System.Drawing.Point(71, 96)
        Me.lblMGiallo.Name = "lblMGiallo"
        Me.lblMGiallo.Size = New System.Drawing.Size(72, 13)
        Me.lblMGiallo.TabIndex = 3
        Me.lblMGiallo.Text = "LabelControl1"
        '
        'TextEdit1
        '
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(27, 89)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit1.TabIndex = 2
        '
        'lblMVerde
        '
        Me.lblMVerde.Location = New System.Drawing.Point(71, 54)
        Me.lblMVerde.Name = "lblMVerde"
        Me.lblMVerde.Size = New System.Drawing.Size(72, 13)
        Me.lblMVerde.TabIndex = 1
        Me.lblMVerde.Text = "LabelControl1"
        '
        'mVerde
        '
        Me.mVerde.Enabled = False
        Me.mVerde.Location = New System.Drawing.Point(27, 47)
        Me.mVerde.Name = "mVerde"
        Me.mVerde.Properties.Appearance.BackColor = System.Drawing.Color.Lime
        Me.mVerde.Properties.Appearance.Options.UseBackColor = True
        Me.mVerde.Properties.ReadOnly = True
        Me.mVerde.Size = New System.Drawing.Size(27, 28)
        Me.mVerde.TabIndex = 0
        '
        'GSpazio
        '
        Me.GSpazio.Controls.Add(Me.lblSBlu)
        Me.GSpazio.Controls.Add(Me.TextBlu)
        Me.GSpazio.Controls.Add(Me.lblSRosso)
        Me.GSpazio.Controls.Add(Me.TextEdit3)
        Me.GSpazio.Controls.Add(Me.lblSArancio)
        Me.GSpazio.Controls.Add(Me.TextEdit4)
        Me.GSpazio.Controls.Add(Me.lblSVerde)
        Me.GSpazio.Controls.Add(Me.TextEdit5)
        Me.GSpazio.Location = New System.Drawing.Point(12, 208)
        Me.GSpazio.Name = "GSpazio"
        Me.GSpazio.Size = New System.Drawing.Size(361, 205)
        Me.GSpazio.TabIndex = 1
        Me.GSpazio.Text = "GroupControl1"
        '
        'lblSBlu
        '
        Me.lblSBlu.Location = New System.Drawing.Point(71, 48)
        Me.lblSBlu.Name = "lblSBlu"
        Me.lblSBlu.Size = New System.Drawing.Size(72, 13)
        Me.lblSBlu.TabIndex = 7
        Me.lblSBlu.Text = "LabelControl1"
        '
        'TextBlu
        '
        Me.TextBlu.Enabled = False
        Me.TextBlu.Location = New System.Drawing.Point(27, 41)
        Me.TextBlu.Name = "TextBlu"
        Me.TextBlu.Properties.Appearance.BackColor = System.Drawing.Color.Blue
        Me.TextBlu.Properties.Appearance.Options.UseBackColor = True
        Me.TextBlu.Properties.ReadOnly = True
        Me.TextBlu.Size = New System.Drawing.Size(27, 28)
        Me.TextBlu.TabIndex = 6
        '
        'lblSRosso
        '
        Me.lblSRosso.Location = New System.Drawing.Point(71, 175)
        Me.lblSRosso.Name = "lblSRosso"
        Me.lblSRosso.Size = New System.Drawing.Size(72, 13)
        Me.lblSRosso.TabIndex = 5
        Me.lblSRosso.Text = "LabelControl1"
        '
        'TextEdit3
        '
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(27, 168)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Red
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit3.TabIndex = 4
        '
        'lblSArancio
        '
        Me.lblSArancio.Location = New System.Drawing.Point(71, 133)
        Me.lblSArancio.Name = "lblSArancio"
        Me.lblSArancio.Size = New System.Drawing.Size(72, 13)
        Me.lblSArancio.TabIndex = 3
        Me.lblSArancio.Text = "LabelControl1"
        '
        'TextEdit4
        '
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(27, 126)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit4.TabIndex = 2
        '
        'lblSVerde
        '
        Me.lblSVerde.Location = New System.Drawing.Point(71, 91)
        Me.lblSVerde.Name = "lblSVerde"
        Me.lblSVerde.Size = New System.Drawing.Size(72, 13)
        Me.lblSVerde.TabIndex = 1
        Me.lblSVerde.Text = "LabelControl1"
        '
        'TextEdit5
        '
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(27, 84)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Green
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.ReadOnly = True
        Me.TextEdit5.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit5.TabIndex = 0
        '
        'GTempo
        '
        Me.GTempo.Controls.Add(Me.lblTViola)
        Me.GTempo.Controls.Add(Me.TextEdit10)
        Me.GTempo.Controls.Add(Me.lblTRosso)
        Me.GTempo.Controls.Add(Me.TextEdit11)
        Me.GTempo.Controls.Add(Me.lbltBlu)
        Me.GTempo.Controls.Add(Me.TextEdit6)
        Me.GTempo.Controls.Add(Me.lblTArancio)
        Me.GTempo.Controls.Add(Me.TextEdit7)
        Me.GTempo.Controls.Add(Me.lblTGiallo)
        Me.GTempo.Controls.Add(Me.TextEdit8)
        Me.GTempo.Controls.Add(Me.lbltVerde)
        Me.GTempo.Controls.Add(Me.TextEdit9)
        Me.GTempo.Location = New System.Drawing.Point(396, 12)
        Me.GTempo.Name = "GTempo"
        Me.GTempo.Size = New System.Drawing.Size(361, 401)
        Me.GTempo.TabIndex = 2
        Me.GTempo.Text = "GroupControl1"
        '
        'lblTViola
        '
        Me.lblTViola.Location = New System.Drawing.Point(71, 263)
        Me.lblTViola.Name = "lblTViola"
        Me.lblTViola.Size = New System.Drawing.Size(72, 13)
        Me.lblTViola.TabIndex = 11
        Me.lblTViola.Text = "LabelControl1"
        '
        'TextEdit10
        '
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(27, 256)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.Fuchsia
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.ReadOnly = True
        Me.TextEdit10.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit10.TabIndex = 10
        '
        'lblTRosso
        '
        Me.lblTRosso.Location = New System.Drawing.Point(71, 221)
        Me.lblTRosso.Name = "lblTRosso"
        Me.lblTRosso.Size = New System.Drawing.Size(72, 13)
        Me.lblTRosso.TabIndex = 9
        Me.lblTRosso.Text = "LabelControl1"
        '
        'TextEdit11
        '
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(27, 214)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.Red
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.ReadOnly = True
        Me.TextEdit11.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit11.TabIndex = 8
        '
        'lbltBlu
        '
        Me.lbltBlu.Location = New System.Drawing.Point(71, 48)
        Me.lbltBlu.Name = "lbltBlu"
        Me.lbltBlu.Size = New System.Drawing.Size(72, 13)
        Me.lbltBlu.TabIndex = 7
        Me.lbltBlu.Text = "LabelControl1"
        '
        'TextEdit6
        '
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(27, 41)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.Blue
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.ReadOnly = True
        Me.TextEdit6.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit6.TabIndex = 6
        '
        'lblTArancio
        '
        Me.lblTArancio.Location = New System.Drawing.Point(71, 175)
        Me.lblTArancio.Name = "lblTArancio"
        Me.lblTArancio.Size = New System.Drawing.Size(72, 13)
        Me.lblTArancio.TabIndex = 5
        Me.lblTArancio.Text = "LabelControl1"
        '
        'TextEdit7
        '
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(27, 168)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.ReadOnly = True
        Me.TextEdit7.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit7.TabIndex = 4
        '
        'lblTGiallo
        '
        Me.lblTGiallo.Location = New System.Drawing.Point(71, 133)
        Me.lblTGiallo.Name = "lblTGiallo"
        Me.lblTGiallo.Size = New System.Drawing.Size(72, 13)
        Me.lblTGiallo.TabIndex = 3
        Me.lblTGiallo.Text = "LabelControl1"
        '
        'TextEdit8
        '
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(27, 126)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.Gold
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit8.Properties.ReadOnly = True
        Me.TextEdit8.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit8.TabIndex = 2
        '
        'lbltVerde
        '
        Me.lbltVerde.Location = New System.Drawing.Point(71, 91)
        Me.lbltVerde.Name = "lbltVerde"
        Me.lbltVerde.Size = New System.Drawing.Size(72, 13)
        Me.lbltVerde.TabIndex = 1
        Me.lbltVerde.Text = "LabelControl1"
        '
        'TextEdit9
        '
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(27, 84)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.Green
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.ReadOnly = True
        Me.TextEdit9.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit9.TabIndex = 0
        '
        'LegendaMacchine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(769, 428)
        Me.Controls.Add(Me.GTempo)
        Me.Controls.Add(Me.GSpazio)
        Me.Controls.Add(Me.GMacchine)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LegendaMacchine"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LegendaMacchine"
        CType(Me.GMacchine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GMacchine.ResumeLayout(False)
        Me.GMacchine.PerformLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mVerde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GSpazio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GSpazio.ResumeLayout(False)
        Me.GSpazio.PerformLayout()
        CType(Me.TextBlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTempo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GTempo.ResumeLayout(False)
        Me.GTempo.PerformLayout()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GMacchine As DevExpress.XtraEditors.GroupControl
    Friend WithEvents mVerde As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMRosso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMGiallo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMVerde As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GSpazio As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSRosso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSArancio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSVerde As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSBlu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBlu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTempo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lbltBlu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTArancio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTGiallo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbltVerde As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTViola As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTRosso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
End Class
