<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLegendaUsb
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
        Me.GFiles = New DevExpress.XtraEditors.GroupControl()
        Me.lblMRosso = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblArancio = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblBlu = New DevExpress.XtraEditors.LabelControl()
        Me.mVerde = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GFiles.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mVerde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GFiles
        '
        Me.GFiles.Controls.Add(Me.lblMRosso)
        Me.GFiles.Controls.Add(Me.TextEdit2)
        Me.GFiles.Controls.Add(Me.lblArancio)
        Me.GFiles.Controls.Add(Me.TextEdit1)
        Me.GFiles.Controls.Add(Me.lblBlu)
        Me.GFiles.Controls.Add(Me.mVerde)
        Me.GFiles.Location = New System.Drawing.Point(12, 12)
        Me.GFiles.Name = "GFiles"
        Me.GFiles.Size = New System.Drawing.Size(361, 181)
        Me.GFiles.TabIndex = 6
        Me.GFiles.Text = "GroupControl1"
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
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.DarkRed
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit2.TabIndex = 4
        '
        'lblArancio
        '
        Me.lblArancio.Location = New System.Drawing.Point(71, 96)
        Me.lblArancio.Name = "lblArancio"
        Me.lblArancio.Size = New System.Drawing.Size(72, 13)
        Me.lblArancio.TabIndex = 3
        Me.lblArancio.Text = "LabelControl1"
        '
        'TextEdit1
        '
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(27, 89)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(27, 28)
        Me.TextEdit1.TabIndex = 2
        '
        'lblBlu
        '
        Me.lblBlu.Location = New System.Drawing.Point(71, 54)
        Me.lblBlu.Name = "lblBlu"
        Me.lblBlu.Size = New System.Drawing.Size(72, 13)
        Me.lblBlu.TabIndex = 1
        Me.lblBlu.Text = "LabelControl1"
        '
        'mVerde
        '
        Me.mVerde.Enabled = False
        Me.mVerde.Location = New System.Drawing.Point(27, 47)
        Me.mVerde.Name = "mVerde"
        Me.mVerde.Properties.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.mVerde.Properties.Appearance.Options.UseBackColor = True
        Me.mVerde.Properties.ReadOnly = True
        Me.mVerde.Size = New System.Drawing.Size(27, 28)
        Me.mVerde.TabIndex = 0
        '
        'FrmLegendaUsb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 210)
        Me.Controls.Add(Me.GFiles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLegendaUsb"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmLegendaUsb"
        CType(Me.GFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GFiles.ResumeLayout(False)
        Me.GFiles.PerformLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mVerde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GFiles As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblMRosso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblArancio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBlu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mVerde As DevExpress.XtraEditors.TextEdit
End Class
