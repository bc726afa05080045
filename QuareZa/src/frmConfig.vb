''' <summary>
''' Edits the blog server address: labels are localized on construction, the current ServerBlog
''' value is shown if the configuration file exists, the field's button fills it from a server-list
''' dialog, and saving assigns it to ServerBlog, sets WizFinito and restarts the application.
''' </summary>
Public Class FrmConfig
    Public Sub New()
        InitializeComponent()
        lblInfo.Text = Blog.Localizer.Traduzioni.Traduci("viewer.config.info", m_LinguaAttiva)
        G1.Text = Blog.Localizer.Traduzioni.Traduci("viewer.config.server", m_LinguaAttiva)
        BtnAnnulla.Text = Blog.Localizer.Traduzioni.Traduci("login.barannulla", m_LinguaAttiva)
        BtnSalva.Text = Blog.Localizer.Traduzioni.Traduci("common.salva", m_LinguaAttiva)
        If System.IO.File.Exists(FileConfigurazione) Then
            txtPercorso.Text = ServerBlog
        End If
    End Sub
    Private Sub BtnAnnulla_Click(sender As Object, e As EventArgs) Handles BtnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub BtnSalva_Click(sender As Object, e As EventArgs) Handles BtnSalva.Click
        ' An empty field is ignored, so the form stays open and ServerBlog is left unchanged.
        If txtPercorso.Text <> "" Then
            ServerBlog = txtPercorso.Text
            WizFinito = True
            Application.Restart()
        End If
    End Sub

    Private Sub txtPercorso_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPercorso.ButtonClick
        Dim frmServer As New FrmElencoServer()
        ' Cancelling the dialog keeps whatever address is already typed.
        If frmServer.ShowDialog() = DialogResult.OK Then
            txtPercorso.Text = frmServer.selectedComputer
        End If
    End Sub
End Class
