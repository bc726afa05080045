<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogin))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.DxVPLogin = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.txtPws = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser = New DevExpress.XtraEditors.TextEdit()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.BtnAnnulla = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAccedi = New DevExpress.XtraEditors.SimpleButton()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.ckServer = New DevExpress.XtraEditors.CheckEdit()
        Me.TextServer = New DevExpress.XtraEditors.ButtonEdit()
        Me.UpLife = New Kjs.AppLife.Update.Controller.UpdateController(Me.components)
        CType(Me.DxVPLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPws.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPws
        '
        Me.txtPws.Location = New System.Drawing.Point(58, 260)
        Me.txtPws.Name = "txtPws"
        Me.txtPws.Properties.AdvancedModeOptions.Label = "Password"
        Me.txtPws.Properties.AdvancedModeOptions.ShiftedLabelAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.txtPws.Properties.AdvancedModeOptions.ShiftedLabelAppearance.Options.UseBorderColor = True
        Me.txtPws.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPws.Properties.Appearance.Options.UseFont = True
        Me.txtPws.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.DodgerBlue
        Me.txtPws.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.txtPws.Properties.AutoHeight = False
        Me.txtPws.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtPws.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPws.Properties.UseSystemPasswordChar = True
        Me.txtPws.Properties.ValidateOnEnterKey = True
        Me.txtPws.Size = New System.Drawing.Size(375, 50)
        Me.txtPws.TabIndex = 2
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Campo Obbligatorio"
        ConditionValidationRule1.ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Critical
        Me.DxVPLogin.SetValidationRule(Me.txtPws, ConditionValidationRule1)
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(58, 204)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Properties.AdvancedModeOptions.Label = "Nome Utente"
        Me.txtUser.Properties.AdvancedModeOptions.ShiftedLabelAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.txtUser.Properties.AdvancedModeOptions.ShiftedLabelAppearance.Options.UseBorderColor = True
        Me.txtUser.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.Properties.Appearance.Options.UseFont = True
        Me.txtUser.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.DodgerBlue
        Me.txtUser.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.txtUser.Properties.AutoHeight = False
        Me.txtUser.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtUser.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtUser.Properties.ValidateOnEnterKey = True
        Me.txtUser.Size = New System.Drawing.Size(375, 50)
        Me.txtUser.TabIndex = 1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Campo Obbligatorio"
        ConditionValidationRule2.ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Critical
        Me.DxVPLogin.SetValidationRule(Me.txtUser, ConditionValidationRule2)
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.AutoSizeMode = True
        Me.SeparatorControl1.Location = New System.Drawing.Point(172, 74)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(215, 19)
        Me.SeparatorControl1.TabIndex = 7
        '
        'BtnAnnulla
        '
        Me.BtnAnnulla.ImageOptions.SvgImage = My.Resources.Resources.ErrorBadge
        Me.BtnAnnulla.Location = New System.Drawing.Point(58, 316)
        Me.BtnAnnulla.Name = "BtnAnnulla"
        Me.BtnAnnulla.Size = New System.Drawing.Size(86, 44)
        Me.BtnAnnulla.TabIndex = 8
        Me.BtnAnnulla.Text = "Annulla"
        '
        'BtnAccedi
        '
        Me.BtnAccedi.ImageOptions.SvgImage = My.Resources.Resources.Unlock
        Me.BtnAccedi.Location = New System.Drawing.Point(347, 316)
        Me.BtnAccedi.Name = "BtnAccedi"
        Me.BtnAccedi.Size = New System.Drawing.Size(86, 44)
        Me.BtnAccedi.TabIndex = 9
        Me.BtnAccedi.Text = "Accedi"
        '
        'PicLogo
        '
        Me.PicLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicLogo.EditValue = resources.GetObject("PicLogo.EditValue")
        Me.PicLogo.Location = New System.Drawing.Point(60, 37)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.NullText = " "
        Me.PicLogo.Properties.ReadOnly = True
        Me.PicLogo.Properties.ShowMenu = False
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(373, 161)
        Me.PicLogo.TabIndex = 33
        Me.PicLogo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'ckServer
        '
        Me.ckServer.Location = New System.Drawing.Point(186, 332)
        Me.ckServer.Name = "ckServer"
        Me.ckServer.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckServer.Properties.Appearance.Options.UseFont = True
        Me.ckServer.Properties.Caption = "Check Server"
        Me.ckServer.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.ckServer.Properties.CheckBoxOptions.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.ckServer.Size = New System.Drawing.Size(107, 28)
        Me.ckServer.TabIndex = 34
        '
        'TextServer
        '
        Me.TextServer.Location = New System.Drawing.Point(12, 366)
        Me.TextServer.Name = "TextServer"
        EditorButtonImageOptions1.SvgImage = CType(resources.GetObject("EditorButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        EditorButtonImageOptions1.SvgImageSize = New System.Drawing.Size(24, 24)
        EditorButtonImageOptions2.SvgImage = CType(resources.GetObject("EditorButtonImageOptions2.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        EditorButtonImageOptions2.SvgImageSize = New System.Drawing.Size(24, 24)
        Me.TextServer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", "DOWN", Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.TextServer.Size = New System.Drawing.Size(449, 28)
        Me.TextServer.TabIndex = 35
        '
        'UpLife
        '
        Me.UpLife.ApplicationId = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.UpLife.BypassProxyOnLocal = True
        Me.UpLife.PublicKeyToken = resources.GetString("UpLife.PublicKeyToken")
        Me.UpLife.UpdateLocation = "http://updates.example/update/viewer"
        Me.UpLife.UseHostAssemblyVersion = True
        '
        'FrmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(473, 410)
        Me.Controls.Add(Me.ckServer)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.BtnAccedi)
        Me.Controls.Add(Me.BtnAnnulla)
        Me.Controls.Add(Me.txtPws)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.TextServer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLogin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accedi al programma"
        CType(Me.DxVPLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPws.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DxVPLogin As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents txtUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPws As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents BtnAnnulla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAccedi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ckServer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextServer As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents UpLife As Kjs.AppLife.Update.Controller.UpdateController
End Class
