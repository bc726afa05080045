' Sets up a colour legend form: the caption and group title are fixed text, and each colour label
' gets text looked up by key through Traduzioni.Traduci in the language held in m_LinguaAttiva.
Imports Blog.Localizer

Public Class FrmLegendaSoc

    Public Sub New()
        MyBase.New()
        ' InitializeComponent has to run first, because the labels and group box it creates are
        ' what the following lines fill in.
        Call InitializeComponent()
        Me.Text = "Legenda SOC"
        Me.GFiles.Text = "Security Operation Centre"
        Me.lblBlu.Text = Traduzioni.Traduci("legenda.soc.blu", m_LinguaAttiva)
        Me.lblVerde.Text = Traduzioni.Traduci("legenda.soc.verde", m_LinguaAttiva)
        Me.lblArancio.Text = Traduzioni.Traduci("legenda.soc.arancio", m_LinguaAttiva)
        Me.lblRosso.Text = Traduzioni.Traduci("legenda.soc.rosso", m_LinguaAttiva)
    End Sub

    Private Sub FrmLegendaSoc_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
