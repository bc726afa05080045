' Colour legend for files, whose constructor sets the title, files group and blue, orange and red
' labels to text translated into the active language.
Imports Blog.Localizer

Public Class FrmLegendaFiles

    Public Sub New()
        InitializeComponent()

        ' Must follow InitializeComponent, which creates these controls.
        Me.Text = Traduzioni.Traduci("legenda.files.text", m_LinguaAttiva)
        Me.GFiles.Text = Traduzioni.Traduci("logfiles.frmlogfiles.text", m_LinguaAttiva)
        Me.lblBlu.Text = Traduzioni.Traduci("legenda.files.blu", m_LinguaAttiva)
        Me.lblArancio.Text = Traduzioni.Traduci("legenda.files.arancio", m_LinguaAttiva)
        Me.lblMRosso.Text = Traduzioni.Traduci("legenda.files.rosso", m_LinguaAttiva)
    End Sub

    Private Sub FrmLegendaFiles_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
