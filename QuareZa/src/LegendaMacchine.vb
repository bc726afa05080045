' Builds the designer-made machine legend form, then overwrites its title, its three group box
' captions and each colour label with strings that Traduci looks up by key for the language held
' in m_LinguaAttiva.
Option Explicit On
Imports Blog.Localizer.Traduzioni

Public Class LegendaMacchine

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' This must run after InitializeComponent, because the controls only exist once it has
        ' created them; m_LinguaAttiva is read once, when the form is constructed.
        Me.Text = Traduci("legenda.macchine.text", m_LinguaAttiva)
        'MACCHINE
        Me.GMacchine.Text = Traduci("legenda.macchine.gmacchine", m_LinguaAttiva)
        Me.lblMVerde.Text = Traduci("legenda.macchine.mverde", m_LinguaAttiva)
        Me.lblMGiallo.Text = Traduci("legenda.macchine.mgiallo", m_LinguaAttiva)
        Me.lblMRosso.Text = Traduci("legenda.macchine.mrosso", m_LinguaAttiva)
        'SPAZIO
        Me.GSpazio.Text = Traduci("legenda.macchine.gspazio", m_LinguaAttiva)
        ' Each label key joins the group initial and a colour name, so sblu is the blue label in
        ' the space group.
        Me.lblSBlu.Text = Traduci("legenda.macchine.sblu", m_LinguaAttiva)
        Me.lblSVerde.Text = Traduci("legenda.macchine.sverde", m_LinguaAttiva)
        Me.lblSArancio.Text = Traduci("legenda.macchine.sarancio", m_LinguaAttiva)
        Me.lblSRosso.Text = Traduci("legenda.macchine.srosso", m_LinguaAttiva)
        'TEMPO
        Me.GTempo.Text = Traduci("legenda.macchine.gtempo", m_LinguaAttiva)
        Me.lbltBlu.Text = Traduci("legenda.macchine.tblu", m_LinguaAttiva)
        Me.lbltVerde.Text = Traduci("legenda.macchine.tverde", m_LinguaAttiva)
        Me.lblTGiallo.Text = Traduci("legenda.macchine.tgiallo", m_LinguaAttiva)
        Me.lblTArancio.Text = Traduci("legenda.macchine.tarancio", m_LinguaAttiva)
        Me.lblTRosso.Text = Traduci("legenda.macchine.trosso", m_LinguaAttiva)
        Me.lblTViola.Text = Traduci("legenda.macchine.tviola", m_LinguaAttiva)
    End Sub

    Private Sub LegendaMacchine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
