Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLegendaLogEventi
    Inherits XtraForm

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
        Me.GEventi = New DevExpress.XtraEditors.GroupControl()
        Me.lblGiallo = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.lblAzzurro = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblViola = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.lblRosso = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.lblBlu = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.lblArancio = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.lblDorato = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.lblVerde = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GEventi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GEventi.SuspendLayout()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GEventi
        '
        Me.GEventi.Controls.Add(Me.lblGiallo)
        Me.GEventi.Controls.Add(Me.TextEdit4)
        Me.GEventi.Controls.Add(Me.lblAzzurro)
        Me.GEventi.Controls.Add(Me.TextEdit3)
        Me.GEventi.Controls.Add(Me.lblViola)
        Me.GEventi.Controls.Add(Me.TextEdit10)
        Me.GEventi.Controls.Add(Me.lblRosso)
        Me.GEventi.Controls.Add(Me.TextEdit11)
        Me.GEventi.Controls.Add(Me.lblBlu)
        Me.GEventi.Controls.Add(Me.TextEdit6)
        Me.GEventi.Controls.Add(Me.lblArancio)
        Me.GEventi.Controls.Add(Me.TextEdit7)
        Me.GEventi.Controls.Add(Me.lblDorato)
        Me.GEventi.Controls.Add(Me.TextEdit8)
        Me.GEventi.Controls.Add(Me.lblVerde)
        Me.GEventi.Controls.Add(Me.TextEdit9)
        Me.GEventi.Location = New System.Drawing.Point(12, 12)
        Me.GEventi.Name = "GEventi"
        Me.GEventi.Size = New System.Drawing.Size(361, 401)
        Me.GEventi.TabIndex = 3
        Me.GEventi.Text = "GroupControl1"
        '
        'lblGiallo
        '
        Me.lblGiallo.Location = New System.Drawing.Point(71, 219)
        Me.lblGiallo.Name = "lblGiallo"
        Me.lblGiallo.Size = New System.Drawing.Size(72, 13)
        Me.lblGiallo.TabIndex = 15
        Me.lblGiallo.Text = "LabelControl1"
        '
        'TextEdit4
        '
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(27, 212)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Orange
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit4.TabIndex = 14
        '
        'lblAzzurro
        '
        Me.lblAzzurro.Location = New System.Drawing.Point(71, 91)
        Me.lblAzzurro.Name = "lblAzzurro"
        Me.lblAzzurro.Size = New System.Drawing.Size(72, 13)
        Me.lblAzzurro.TabIndex = 13
        Me.lblAzzurro.Text = "LabelControl1"
        '
        'TextEdit3
        '
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(27, 84)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit3.TabIndex = 12
        '
        'lblViola
        '
        Me.lblViola.Location = New System.Drawing.Point(71, 352)
        Me.lblViola.Name = "lblViola"
        Me.lblViola.Size = New System.Drawing.Size(72, 13)
        Me.lblViola.TabIndex = 11
        Me.lblViola.Text = "LabelControl1"
        '
        'TextEdit10
        '
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(27, 345)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.ReadOnly = True
        Me.TextEdit10.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit10.TabIndex = 10
        '
        'lblRosso
        '
        Me.lblRosso.Location = New System.Drawing.Point(71, 310)
        Me.lblRosso.Name = "lblRosso"
        Me.lblRosso.Size = New System.Drawing.Size(72, 13)
        Me.lblRosso.TabIndex = 9
        Me.lblRosso.Text = "LabelControl1"
        '
        'TextEdit11
        '
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(27, 303)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.ReadOnly = True
        Me.TextEdit11.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit11.TabIndex = 8
        '
        'lblBlu
        '
        Me.lblBlu.Location = New System.Drawing.Point(71, 48)
        Me.lblBlu.Name = "lblBlu"
        Me.lblBlu.Size = New System.Drawing.Size(72, 13)
        Me.lblBlu.TabIndex = 7
        Me.lblBlu.Text = "LabelControl1"
        '
        'TextEdit6
        '
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(27, 41)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.ReadOnly = True
        Me.TextEdit6.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit6.TabIndex = 6
        '
        'lblArancio
        '
        Me.lblArancio.Location = New System.Drawing.Point(71, 264)
        Me.lblArancio.Name = "lblArancio"
        Me.lblArancio.Size = New System.Drawing.Size(72, 13)
        Me.lblArancio.TabIndex = 5
        Me.lblArancio.Text = "LabelControl1"
        '
        'TextEdit7
        '
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(27, 257)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.ReadOnly = True
        Me.TextEdit7.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit7.TabIndex = 4
        '
        'lblDorato
        '
        Me.lblDorato.Location = New System.Drawing.Point(71, 178)
        Me.lblDorato.Name = "lblDorato"
        Me.lblDorato.Size = New System.Drawing.Size(72, 13)
        Me.lblDorato.TabIndex = 3
        Me.lblDorato.Text = "LabelControl1"
        '
        'TextEdit8
        '
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(27, 171)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.Goldenrod
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit8.Properties.ReadOnly = True
        Me.TextEdit8.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit8.TabIndex = 2
        '
        'lblVerde
        '
        Me.lblVerde.Location = New System.Drawing.Point(71, 136)
        Me.lblVerde.Name = "lblVerde"
        Me.lblVerde.Size = New System.Drawing.Size(72, 13)
        Me.lblVerde.TabIndex = 1
        Me.lblVerde.Text = "LabelControl1"
        '
        'TextEdit9
        '
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(27, 129)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.ReadOnly = True
        Me.TextEdit9.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit9.TabIndex = 0
        '
        'FrmLegendaLogEventi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(385, 430)
        Me.Controls.Add(Me.GEventi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLegendaLogEventi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmLegendaLogEventi"
        CType(Me.GEventi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GEventi.ResumeLayout(False)
        Me.GEventi.PerformLayout()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GEventi As GroupControl
    Friend WithEvents lblViola As LabelControl
    Friend WithEvents TextEdit10 As TextEdit
    Friend WithEvents lblRosso As LabelControl
    Friend WithEvents TextEdit11 As TextEdit
    Friend WithEvents lblBlu As LabelControl
    Friend WithEvents TextEdit6 As TextEdit
    Friend WithEvents lblArancio As LabelControl
    Friend WithEvents TextEdit7 As TextEdit
    Friend WithEvents lblDorato As LabelControl
    Friend WithEvents TextEdit8 As TextEdit
    Friend WithEvents lblVerde As LabelControl
    Friend WithEvents TextEdit9 As TextEdit
    Friend WithEvents lblAzzurro As LabelControl
    Friend WithEvents TextEdit3 As TextEdit
    Friend WithEvents lblGiallo As LabelControl
    Friend WithEvents TextEdit4 As TextEdit
End Class
