<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLegendaSoc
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
        Me.lblRosso = New DevExpress.XtraEditors.LabelControl()
        Me.mRosso = New DevExpress.XtraEditors.TextEdit()
        Me.lblArancio = New DevExpress.XtraEditors.LabelControl()
        Me.mBlu = New DevExpress.XtraEditors.TextEdit()
        Me.lblVerde = New DevExpress.XtraEditors.LabelControl()
        Me.mArancio = New DevExpress.XtraEditors.TextEdit()
        Me.lblBlu = New DevExpress.XtraEditors.LabelControl()
        Me.mVerde = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GFiles.SuspendLayout()
        CType(Me.mRosso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mBlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mArancio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mVerde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GFiles
        '
        Me.GFiles.Controls.Add(Me.lblRosso)
        Me.GFiles.Controls.Add(Me.mRosso)
        Me.GFiles.Controls.Add(Me.lblArancio)
        Me.GFiles.Controls.Add(Me.mBlu)
        Me.GFiles.Controls.Add(Me.lblVerde)
        Me.GFiles.Controls.Add(Me.mArancio)
        Me.GFiles.Controls.Add(Me.lblBlu)
        Me.GFiles.Controls.Add(Me.mVerde)
        Me.GFiles.Location = New System.Drawing.Point(12, 12)
        Me.GFiles.Name = "GFiles"
        Me.GFiles.Size = New System.Drawing.Size(322, 219)
        Me.GFiles.TabIndex = 8
        Me.GFiles.Text = "GroupControl1"
        '
        'lblRosso
        '
        Me.lblRosso.Location = New System.Drawing.Point(71, 183)
        Me.lblRosso.Name = "lblRosso"
        Me.lblRosso.Size = New System.Drawing.Size(72, 13)
        Me.lblRosso.TabIndex = 7
        Me.lblRosso.Text = "LabelControl1"
        '
        'mRosso
        '
        Me.mRosso.Enabled = False
        Me.mRosso.Location = New System.Drawing.Point(27, 176)
        Me.mRosso.Name = "mRosso"
        Me.mRosso.Properties.Appearance.BackColor = System.Drawing.Color.Red
        Me.mRosso.Properties.Appearance.Options.UseBackColor = True
        Me.mRosso.Properties.ReadOnly = True
        Me.mRosso.Size = New System.Drawing.Size(27, 28)
        Me.mRosso.TabIndex = 6
        '
        'lblArancio
        '
        Me.lblArancio.Location = New System.Drawing.Point(71, 138)
        Me.lblArancio.Name = "lblArancio"
        Me.lblArancio.Size = New System.Drawing.Size(72, 13)
        Me.lblArancio.TabIndex = 5
        Me.lblArancio.Text = "LabelControl1"
        '
        'mBlu
        '
        Me.mBlu.Enabled = False
        Me.mBlu.Location = New System.Drawing.Point(27, 47)
        Me.mBlu.Name = "mBlu"
        Me.mBlu.Properties.Appearance.BackColor = System.Drawing.Color.Blue
        Me.mBlu.Properties.Appearance.Options.UseBackColor = True
        Me.mBlu.Properties.ReadOnly = True
        Me.mBlu.Size = New System.Drawing.Size(27, 28)
        Me.mBlu.TabIndex = 4
        '
        'lblVerde
        '
        Me.lblVerde.Location = New System.Drawing.Point(71, 96)
        Me.lblVerde.Name = "lblVerde"
        Me.lblVerde.Size = New System.Drawing.Size(72, 13)
        Me.lblVerde.TabIndex = 3
        Me.lblVerde.Text = "LabelControl1"
        '
        'mArancio
        '
        Me.mArancio.Enabled = False
        Me.mArancio.Location = New System.Drawing.Point(27, 131)
        Me.mArancio.Name = "mArancio"
        Me.mArancio.Properties.Appearance.BackColor = DevExpress.LookAndFeel.DXSkinColors.FillColors.Warning
        Me.mArancio.Properties.Appearance.Options.UseBackColor = True
        Me.mArancio.Properties.ReadOnly = True
        Me.mArancio.Size = New System.Drawing.Size(27, 28)
        Me.mArancio.TabIndex = 2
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
        Me.mVerde.Location = New System.Drawing.Point(27, 89)
        Me.mVerde.Name = "mVerde"
        Me.mVerde.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mVerde.Properties.Appearance.Options.UseBackColor = True
        Me.mVerde.Properties.ReadOnly = True
        Me.mVerde.Size = New System.Drawing.Size(27, 28)
        Me.mVerde.TabIndex = 0
        '
        'FrmLegendaSoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 243)
        Me.Controls.Add(Me.GFiles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLegendaSoc"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FmLegendaSoc"
        CType(Me.GFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GFiles.ResumeLayout(False)
        Me.GFiles.PerformLayout()
        CType(Me.mRosso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mBlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mArancio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mVerde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GFiles As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblArancio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mBlu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVerde As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mArancio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBlu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mVerde As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRosso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mRosso As DevExpress.XtraEditors.TextEdit
End Class
