' A WinForms dialog whose constructor builds its controls, then captions the form, the group and
' eight labels with texts from Traduzioni.Traduci, keyed by string and the active language
' m_LinguaAttiva.
Imports DevExpress.XtraEditors
Imports Blog.Localizer

Public Class FrmLegendaLogEventi
    Inherits XtraForm

    ''' <summary>
    ''' InitializeComponent must run before the captions are set, because it creates the controls
    ''' those lines write to.
    ''' </summary>
    Public Sub New()
        ' Inizializza componenti form.
        InitializeComponent()

        ' Lingua
        Me.Text = Traduzioni.Traduci("legenda.eventi.text", m_LinguaAttiva)
        Me.GEventi.Text = Traduzioni.Traduci("migrate.lbllog it", m_LinguaAttiva)

        ' Captions are read from m_LinguaAttiva once, here, so a later language change leaves this
        ' open form unchanged.
        Me.lblVerde.Text = Traduzioni.Traduci("legenda.log.verde", m_LinguaAttiva)
        Me.lblViola.Text = Traduzioni.Traduci("legenda.log.viola", m_LinguaAttiva)
        Me.lblRosso.Text = Traduzioni.Traduci("legenda.log.rosso", m_LinguaAttiva)

        Me.lblDorato.Text = Traduzioni.Traduci("legenda.log.dorato", m_LinguaAttiva)
        Me.lblGiallo.Text = Traduzioni.Traduci("legenda.log.giallo", m_LinguaAttiva)
        Me.lblBlu.Text = Traduzioni.Traduci("legenda.log.blu", m_LinguaAttiva)

        Me.lblArancio.Text = Traduzioni.Traduci("legenda.log.arancio", m_LinguaAttiva)
        Me.lblAzzurro.Text = Traduzioni.Traduci("legenda.log.azzurro", m_LinguaAttiva)
    End Sub

End Class
