' Builds a colour legend form whose caption, group title and three colour labels all take their
' text in the constructor from Traduzioni.Traduci, using the language in m_LinguaAttiva.
Imports Blog.Localizer

Public Class FrmLegendaUsb

    Public Sub New()
        MyBase.New()
        Call InitializeComponent()
        Me.Text = Traduzioni.Traduci("legenda.files.text", m_LinguaAttiva)
        Me.GFiles.Text = Traduzioni.Traduci("gestione.barusb", m_LinguaAttiva)

        Me.lblBlu.Text = Traduzioni.Traduci("legenda.usb.blu", m_LinguaAttiva)
        ' The orange and red labels use keys under legenda.files, the same prefix as the caption,
        ' so editing those entries changes this form too.
        Me.lblArancio.Text = Traduzioni.Traduci("legenda.files.arancio", m_LinguaAttiva)
        Me.lblMRosso.Text = Traduzioni.Traduci("legenda.files.rosso", m_LinguaAttiva)


    End Sub

    Private Sub FrmLegendaUsb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
