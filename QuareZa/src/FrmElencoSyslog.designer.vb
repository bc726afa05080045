Partial Class FrmElencoSysLog
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmElencoSysLog))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue6 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue7 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue8 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue9 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule10 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue10 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule11 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue11 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule12 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue12 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule13 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue13 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule14 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue14 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule15 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue15 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule16 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue16 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule17 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue17 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule18 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue18 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule19 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue19 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule20 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue20 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule21 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue21 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule22 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue22 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule23 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue23 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule24 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue24 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule25 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue25 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule26 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue26 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule27 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue27 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule28 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue28 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule29 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue29 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule30 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue30 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule31 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue31 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule32 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue32 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule33 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue33 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule34 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue34 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule35 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue35 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule36 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue36 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule37 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue37 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule38 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue38 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule39 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue39 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule40 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue40 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule41 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue41 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule42 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue42 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule43 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue43 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule44 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue44 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule45 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue45 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule46 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue46 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule47 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue47 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule48 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue48 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule49 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue49 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule50 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue50 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule51 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue51 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule52 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue52 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule53 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue53 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule54 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue54 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule55 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue55 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule56 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue56 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule57 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue57 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule58 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue58 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule59 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue59 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule60 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue60 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule61 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue61 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule62 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue62 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule63 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue63 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule64 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue64 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule65 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue65 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule66 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue66 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule67 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue67 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule68 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue68 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule69 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue69 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule70 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue70 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule71 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue71 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule72 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue72 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule73 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue73 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule74 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue74 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule75 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue75 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule76 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue76 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule77 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue77 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule78 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue78 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule79 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue79 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule80 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue80 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule81 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue81 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule82 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue82 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule83 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue83 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule84 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue84 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule85 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue85 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule86 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue86 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule87 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue87 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule88 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue88 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule89 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue89 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule90 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue90 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule91 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue91 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule92 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue92 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule93 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue93 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule94 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue94 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule95 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue95 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule96 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue96 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule97 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue97 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule98 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue98 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule99 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue99 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule100 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue100 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colorigine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colutente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldataora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmessaggio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colISLOGIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rislogin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colisadmin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RisAdmin = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colnomeadmin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidaccesso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colisallarme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ckAllarme = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colCODESTAMP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUPPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colML = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImgML = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.SvgImg = New DevExpress.Utils.SvgImageCollection(Me.components)
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarMan = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarEsci = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEsporta = New DevExpress.XtraBars.BarSubItem()
        Me.BarExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHtml = New DevExpress.XtraBars.BarButtonItem()
        Me.BarPdf = New DevExpress.XtraBars.BarButtonItem()
        Me.BarTesto = New DevExpress.XtraBars.BarButtonItem()
        Me.BarRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.BarApriFiltro = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCaricamento = New DevExpress.XtraBars.BarStaticItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarMessaggio = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarCancella = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSalva = New DevExpress.XtraBars.BarButtonItem()
        Me.BarApri = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCompattaDB = New DevExpress.XtraBars.BarButtonItem()
        Me.BarNuovoDB = New DevExpress.XtraBars.BarButtonItem()
        Me.BarVisualizzaDB = New DevExpress.XtraBars.BarButtonItem()
        Me.sBarra = New DevExpress.XtraBars.BarEditItem()
        Me.xBarra = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarAllarmi = New DevExpress.XtraBars.BarButtonItem()
        Me.tBarra = New DevExpress.XtraBars.BarStaticItem()
        Me.xOFD = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        Me.xSFD = New DevExpress.XtraEditors.XtraSaveFileDialog(Me.components)
        Me.BW = New System.ComponentModel.BackgroundWorker()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rislogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RisAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllarme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SvgImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xBarra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID_EVENTO"
        Me.colID.ImageOptions.SvgImage = CType(resources.GetObject("colID.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colID.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowShowHide = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.OptionsColumn.ShowInCustomizationForm = False
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 2
        Me.colID.Width = 79
        '
        'colnome
        '
        Me.colnome.Caption = "Area"
        Me.colnome.FieldName = "NOME"
        Me.colnome.ImageOptions.SvgImage = CType(resources.GetObject("colnome.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colnome.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.ReadOnly = True
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 81
        '
        'GC
        '
        Me.GC.Cursor = System.Windows.Forms.Cursors.Default
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.EmbeddedNavigator.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GC.EmbeddedNavigator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GC.EmbeddedNavigator.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GC.Location = New System.Drawing.Point(0, 39)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemMemoExEdit1, Me.Rislogin, Me.RisAdmin, Me.ckAllarme, Me.ImgML})
        Me.GC.Size = New System.Drawing.Size(1107, 512)
        Me.GC.TabIndex = 38
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV})
        '
        'GV
        '
        Me.GV.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GV.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.BackColor = System.Drawing.Color.Transparent
        Me.GV.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GV.Appearance.Row.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GV.Appearance.Row.Options.UseForeColor = True
        Me.GV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colcategoria, Me.coltipo, Me.colorigine, Me.colPC, Me.colutente, Me.coldataora, Me.colmessaggio, Me.colnome, Me.colISLOGIN, Me.colisadmin, Me.colnomeadmin, Me.colidaccesso, Me.colisallarme, Me.colCODESTAMP, Me.colGRUPPO, Me.colML})
        Me.GV.CustomizationFormBounds = New System.Drawing.Rectangle(896, -707, 259, 354)
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colID
        GridFormatRule1.Name = "528"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "528"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colID
        GridFormatRule2.Name = "538"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = "538"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = Me.colID
        GridFormatRule3.Name = "540"
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = "540"
        GridFormatRule3.Rule = FormatConditionRuleValue3
        GridFormatRule4.ApplyToRow = True
        GridFormatRule4.Column = Me.colID
        GridFormatRule4.Name = "551"
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue4.Value1 = "551"
        GridFormatRule4.Rule = FormatConditionRuleValue4
        GridFormatRule5.ApplyToRow = True
        GridFormatRule5.Column = Me.colID
        GridFormatRule5.Name = "552"
        FormatConditionRuleValue5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue5.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue5.Value1 = "552"
        GridFormatRule5.Rule = FormatConditionRuleValue5
        GridFormatRule6.ApplyToRow = True
        GridFormatRule6.Column = Me.colID
        GridFormatRule6.Name = "567"
        FormatConditionRuleValue6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue6.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue6.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue6.Value1 = "567"
        GridFormatRule6.Rule = FormatConditionRuleValue6
        GridFormatRule7.ApplyToRow = True
        GridFormatRule7.Column = Me.colID
        GridFormatRule7.Name = "1002"
        FormatConditionRuleValue7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue7.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue7.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue7.Value1 = "1002"
        GridFormatRule7.Rule = FormatConditionRuleValue7
        GridFormatRule8.ApplyToRow = True
        GridFormatRule8.Column = Me.colID
        GridFormatRule8.Name = "1004"
        FormatConditionRuleValue8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue8.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue8.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue8.Value1 = "1004"
        GridFormatRule8.Rule = FormatConditionRuleValue8
        GridFormatRule9.ApplyToRow = True
        GridFormatRule9.Column = Me.colID
        GridFormatRule9.Name = "1005"
        FormatConditionRuleValue9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue9.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue9.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue9.Value1 = "1005"
        GridFormatRule9.Rule = FormatConditionRuleValue9
        GridFormatRule10.ApplyToRow = True
        GridFormatRule10.Column = Me.colID
        GridFormatRule10.Name = "1001"
        FormatConditionRuleValue10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue10.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue10.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue10.Value1 = "1001"
        GridFormatRule10.Rule = FormatConditionRuleValue10
        GridFormatRule11.ApplyToRow = True
        GridFormatRule11.Column = Me.colID
        GridFormatRule11.Name = "1003"
        FormatConditionRuleValue11.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        FormatConditionRuleValue11.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue11.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue11.Value1 = "1003"
        GridFormatRule11.Rule = FormatConditionRuleValue11
        GridFormatRule12.ApplyToRow = True
        GridFormatRule12.Column = Me.colID
        GridFormatRule12.Name = "1101S"
        FormatConditionRuleValue12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue12.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue12.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue12.Value1 = "1101S"
        GridFormatRule12.Rule = FormatConditionRuleValue12
        GridFormatRule13.ApplyToRow = True
        GridFormatRule13.Column = Me.colID
        GridFormatRule13.Name = "1102S"
        FormatConditionRuleValue13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue13.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue13.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue13.Value1 = "1102S"
        GridFormatRule13.Rule = FormatConditionRuleValue13
        GridFormatRule14.ApplyToRow = True
        GridFormatRule14.Column = Me.colID
        GridFormatRule14.Name = "1201"
        FormatConditionRuleValue14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue14.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue14.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue14.Value1 = "1201"
        GridFormatRule14.Rule = FormatConditionRuleValue14
        GridFormatRule15.ApplyToRow = True
        GridFormatRule15.Column = Me.colID
        GridFormatRule15.Name = "1202"
        FormatConditionRuleValue15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue15.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue15.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue15.Value1 = "1202"
        GridFormatRule15.Rule = FormatConditionRuleValue15
        GridFormatRule16.ApplyToRow = True
        GridFormatRule16.Column = Me.colID
        GridFormatRule16.Name = "1203"
        FormatConditionRuleValue16.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        FormatConditionRuleValue16.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue16.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue16.Value1 = "1203"
        GridFormatRule16.Rule = FormatConditionRuleValue16
        GridFormatRule17.ApplyToRow = True
        GridFormatRule17.Column = Me.colID
        GridFormatRule17.Name = "1204"
        FormatConditionRuleValue17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue17.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue17.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue17.Value1 = "1204"
        GridFormatRule17.Rule = FormatConditionRuleValue17
        GridFormatRule18.ApplyToRow = True
        GridFormatRule18.Column = Me.colID
        GridFormatRule18.Name = "1205"
        FormatConditionRuleValue18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue18.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue18.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue18.Value1 = "1205"
        GridFormatRule18.Rule = FormatConditionRuleValue18
        GridFormatRule19.ApplyToRow = True
        GridFormatRule19.Column = Me.colID
        GridFormatRule19.Name = "1206"
        FormatConditionRuleValue19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue19.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue19.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue19.Value1 = "1206"
        GridFormatRule19.Rule = FormatConditionRuleValue19
        GridFormatRule20.ApplyToRow = True
        GridFormatRule20.Column = Me.colID
        GridFormatRule20.Name = "1207"
        FormatConditionRuleValue20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue20.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue20.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue20.Value1 = "1207"
        GridFormatRule20.Rule = FormatConditionRuleValue20
        GridFormatRule21.ApplyToRow = True
        GridFormatRule21.Column = Me.colID
        GridFormatRule21.Name = "1251"
        FormatConditionRuleValue21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue21.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue21.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue21.Value1 = "1251"
        GridFormatRule21.Rule = FormatConditionRuleValue21
        GridFormatRule22.ApplyToRow = True
        GridFormatRule22.Column = Me.colID
        GridFormatRule22.Name = "1252"
        FormatConditionRuleValue22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue22.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue22.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue22.Value1 = "1252"
        GridFormatRule22.Rule = FormatConditionRuleValue22
        GridFormatRule23.ApplyToRow = True
        GridFormatRule23.Column = Me.colID
        GridFormatRule23.Name = "1253"
        FormatConditionRuleValue23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue23.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue23.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue23.Value1 = "1253"
        GridFormatRule23.Rule = FormatConditionRuleValue23
        GridFormatRule24.ApplyToRow = True
        GridFormatRule24.Column = Me.colID
        GridFormatRule24.Name = "1254"
        FormatConditionRuleValue24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue24.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue24.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue24.Value1 = "1254"
        GridFormatRule24.Rule = FormatConditionRuleValue24
        GridFormatRule25.ApplyToRow = True
        GridFormatRule25.Column = Me.colID
        GridFormatRule25.Name = "1281"
        FormatConditionRuleValue25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue25.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue25.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue25.Value1 = "1281"
        GridFormatRule25.Rule = FormatConditionRuleValue25
        GridFormatRule26.ApplyToRow = True
        GridFormatRule26.Column = Me.colID
        GridFormatRule26.Name = "1282"
        FormatConditionRuleValue26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue26.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue26.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue26.Value1 = "1282"
        GridFormatRule26.Rule = FormatConditionRuleValue26
        GridFormatRule27.ApplyToRow = True
        GridFormatRule27.Column = Me.colID
        GridFormatRule27.Name = "1301"
        FormatConditionRuleValue27.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue27.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue27.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue27.Value1 = "1301"
        GridFormatRule27.Rule = FormatConditionRuleValue27
        GridFormatRule28.ApplyToRow = True
        GridFormatRule28.Column = Me.colID
        GridFormatRule28.Name = "1302"
        FormatConditionRuleValue28.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue28.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue28.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue28.Value1 = "1302"
        GridFormatRule28.Rule = FormatConditionRuleValue28
        GridFormatRule29.ApplyToRow = True
        GridFormatRule29.Column = Me.colID
        GridFormatRule29.Name = "1303"
        FormatConditionRuleValue29.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue29.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue29.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue29.Value1 = "1303"
        GridFormatRule29.Rule = FormatConditionRuleValue29
        GridFormatRule30.ApplyToRow = True
        GridFormatRule30.Column = Me.colID
        GridFormatRule30.Name = "1304"
        FormatConditionRuleValue30.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue30.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue30.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue30.Value1 = "1304"
        GridFormatRule30.Rule = FormatConditionRuleValue30
        GridFormatRule31.ApplyToRow = True
        GridFormatRule31.Column = Me.colID
        GridFormatRule31.Name = "1305"
        FormatConditionRuleValue31.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue31.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue31.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue31.Value1 = "1305"
        GridFormatRule31.Rule = FormatConditionRuleValue31
        GridFormatRule32.ApplyToRow = True
        GridFormatRule32.Column = Me.colID
        GridFormatRule32.Name = "1306"
        FormatConditionRuleValue32.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue32.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue32.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue32.Value1 = "1306"
        GridFormatRule32.Rule = FormatConditionRuleValue32
        GridFormatRule33.ApplyToRow = True
        GridFormatRule33.Column = Me.colID
        GridFormatRule33.Name = "1340"
        FormatConditionRuleValue33.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue33.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue33.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue33.Value1 = "1340"
        GridFormatRule33.Rule = FormatConditionRuleValue33
        GridFormatRule34.ApplyToRow = True
        GridFormatRule34.Column = Me.colID
        GridFormatRule34.Name = "1341"
        FormatConditionRuleValue34.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue34.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue34.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue34.Value1 = "1341"
        GridFormatRule34.Rule = FormatConditionRuleValue34
        GridFormatRule35.ApplyToRow = True
        GridFormatRule35.Column = Me.colID
        GridFormatRule35.Name = "1342"
        FormatConditionRuleValue35.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue35.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue35.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue35.Value1 = "1342"
        GridFormatRule35.Rule = FormatConditionRuleValue35
        GridFormatRule36.ApplyToRow = True
        GridFormatRule36.Column = Me.colID
        GridFormatRule36.Name = "1380"
        FormatConditionRuleValue36.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue36.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue36.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue36.Value1 = "1380"
        GridFormatRule36.Rule = FormatConditionRuleValue36
        GridFormatRule37.ApplyToRow = True
        GridFormatRule37.Column = Me.colID
        GridFormatRule37.Name = "1381"
        FormatConditionRuleValue37.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue37.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue37.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue37.Value1 = "1381"
        GridFormatRule37.Rule = FormatConditionRuleValue37
        GridFormatRule38.ApplyToRow = True
        GridFormatRule38.Column = Me.colID
        GridFormatRule38.Name = "1390"
        FormatConditionRuleValue38.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue38.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue38.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue38.Value1 = "1390"
        GridFormatRule38.Rule = FormatConditionRuleValue38
        GridFormatRule39.ApplyToRow = True
        GridFormatRule39.Column = Me.colID
        GridFormatRule39.Name = "1391"
        FormatConditionRuleValue39.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue39.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue39.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue39.Value1 = "1391"
        GridFormatRule39.Rule = FormatConditionRuleValue39
        GridFormatRule40.ApplyToRow = True
        GridFormatRule40.Column = Me.colID
        GridFormatRule40.Name = "1392"
        FormatConditionRuleValue40.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue40.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue40.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue40.Value1 = "1392"
        GridFormatRule40.Rule = FormatConditionRuleValue40
        GridFormatRule41.ApplyToRow = True
        GridFormatRule41.Column = Me.colID
        GridFormatRule41.Name = "1401"
        FormatConditionRuleValue41.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue41.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue41.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue41.Value1 = "1401"
        GridFormatRule41.Rule = FormatConditionRuleValue41
        GridFormatRule42.ApplyToRow = True
        GridFormatRule42.Column = Me.colID
        GridFormatRule42.Name = "1402"
        FormatConditionRuleValue42.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue42.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue42.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue42.Value1 = "1402"
        GridFormatRule42.Rule = FormatConditionRuleValue42
        GridFormatRule43.ApplyToRow = True
        GridFormatRule43.Column = Me.colID
        GridFormatRule43.Name = "1403"
        FormatConditionRuleValue43.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue43.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue43.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue43.Value1 = "1403"
        GridFormatRule43.Rule = FormatConditionRuleValue43
        GridFormatRule44.ApplyToRow = True
        GridFormatRule44.Column = Me.colID
        GridFormatRule44.Name = "1410"
        FormatConditionRuleValue44.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue44.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue44.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue44.Value1 = "1410"
        GridFormatRule44.Rule = FormatConditionRuleValue44
        GridFormatRule45.ApplyToRow = True
        GridFormatRule45.Column = Me.colID
        GridFormatRule45.Name = "1411"
        FormatConditionRuleValue45.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue45.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue45.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue45.Value1 = "1411"
        GridFormatRule45.Rule = FormatConditionRuleValue45
        GridFormatRule46.ApplyToRow = True
        GridFormatRule46.Column = Me.colID
        GridFormatRule46.Name = "1421"
        FormatConditionRuleValue46.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue46.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue46.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue46.Value1 = "1421"
        GridFormatRule46.Rule = FormatConditionRuleValue46
        GridFormatRule47.ApplyToRow = True
        GridFormatRule47.Column = Me.colID
        GridFormatRule47.Name = "1422"
        FormatConditionRuleValue47.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue47.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue47.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue47.Value1 = "1422"
        GridFormatRule47.Rule = FormatConditionRuleValue47
        GridFormatRule48.ApplyToRow = True
        GridFormatRule48.Column = Me.colID
        GridFormatRule48.Name = "1430"
        FormatConditionRuleValue48.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue48.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue48.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue48.Value1 = "1430"
        GridFormatRule48.Rule = FormatConditionRuleValue48
        GridFormatRule49.ApplyToRow = True
        GridFormatRule49.Column = Me.colID
        GridFormatRule49.Name = "1431"
        FormatConditionRuleValue49.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue49.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue49.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue49.Value1 = "1431"
        GridFormatRule49.Rule = FormatConditionRuleValue49
        GridFormatRule50.ApplyToRow = True
        GridFormatRule50.Column = Me.colID
        GridFormatRule50.Name = "1441"
        FormatConditionRuleValue50.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue50.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue50.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue50.Value1 = "1441"
        GridFormatRule50.Rule = FormatConditionRuleValue50
        GridFormatRule51.ApplyToRow = True
        GridFormatRule51.Column = Me.colID
        GridFormatRule51.Name = "1442"
        FormatConditionRuleValue51.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue51.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue51.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue51.Value1 = "1442"
        GridFormatRule51.Rule = FormatConditionRuleValue51
        GridFormatRule52.ApplyToRow = True
        GridFormatRule52.Column = Me.colID
        GridFormatRule52.Name = "1451"
        FormatConditionRuleValue52.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue52.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue52.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue52.Value1 = "1451"
        GridFormatRule52.Rule = FormatConditionRuleValue52
        GridFormatRule53.ApplyToRow = True
        GridFormatRule53.Column = Me.colID
        GridFormatRule53.Name = "1452"
        FormatConditionRuleValue53.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue53.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue53.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue53.Value1 = "1452"
        GridFormatRule53.Rule = FormatConditionRuleValue53
        GridFormatRule54.ApplyToRow = True
        GridFormatRule54.Column = Me.colID
        GridFormatRule54.Name = "1470"
        FormatConditionRuleValue54.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue54.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue54.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue54.Value1 = "1470"
        GridFormatRule54.Rule = FormatConditionRuleValue54
        GridFormatRule55.ApplyToRow = True
        GridFormatRule55.Column = Me.colID
        GridFormatRule55.Name = "1471"
        FormatConditionRuleValue55.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue55.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue55.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue55.Value1 = "1471"
        GridFormatRule55.Rule = FormatConditionRuleValue55
        GridFormatRule56.ApplyToRow = True
        GridFormatRule56.Column = Me.colID
        GridFormatRule56.Name = "1480"
        FormatConditionRuleValue56.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue56.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue56.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue56.Value1 = "1480"
        GridFormatRule56.Rule = FormatConditionRuleValue56
        GridFormatRule57.ApplyToRow = True
        GridFormatRule57.Column = Me.colID
        GridFormatRule57.Name = "1481"
        FormatConditionRuleValue57.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue57.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue57.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue57.Value1 = "1481"
        GridFormatRule57.Rule = FormatConditionRuleValue57
        GridFormatRule58.ApplyToRow = True
        GridFormatRule58.Column = Me.colID
        GridFormatRule58.Name = "1490"
        FormatConditionRuleValue58.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue58.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue58.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue58.Value1 = "1490"
        GridFormatRule58.Rule = FormatConditionRuleValue58
        GridFormatRule59.ApplyToRow = True
        GridFormatRule59.Column = Me.colID
        GridFormatRule59.Name = "1491"
        FormatConditionRuleValue59.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue59.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue59.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue59.Value1 = "1491"
        GridFormatRule59.Rule = FormatConditionRuleValue59
        GridFormatRule60.ApplyToRow = True
        GridFormatRule60.Column = Me.colID
        GridFormatRule60.Name = "1502"
        FormatConditionRuleValue60.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue60.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue60.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue60.Value1 = "1502"
        GridFormatRule60.Rule = FormatConditionRuleValue60
        GridFormatRule61.ApplyToRow = True
        GridFormatRule61.Column = Me.colID
        GridFormatRule61.Name = "1504"
        FormatConditionRuleValue61.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue61.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue61.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue61.Value1 = "1504"
        GridFormatRule61.Rule = FormatConditionRuleValue61
        GridFormatRule62.ApplyToRow = True
        GridFormatRule62.Column = Me.colID
        GridFormatRule62.Name = "1505"
        FormatConditionRuleValue62.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue62.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue62.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue62.Value1 = "1505"
        GridFormatRule62.Rule = FormatConditionRuleValue62
        GridFormatRule63.ApplyToRow = True
        GridFormatRule63.Column = Me.colID
        GridFormatRule63.Name = "1501"
        FormatConditionRuleValue63.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue63.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue63.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue63.Value1 = "1501"
        GridFormatRule63.Rule = FormatConditionRuleValue63
        GridFormatRule64.ApplyToRow = True
        GridFormatRule64.Column = Me.colID
        GridFormatRule64.Name = "1503"
        FormatConditionRuleValue64.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        FormatConditionRuleValue64.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue64.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue64.Value1 = "1503"
        GridFormatRule64.Rule = FormatConditionRuleValue64
        GridFormatRule65.ApplyToRow = True
        GridFormatRule65.Column = Me.colID
        GridFormatRule65.Name = "800"
        FormatConditionRuleValue65.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue65.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue65.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue65.Value1 = "800"
        GridFormatRule65.Rule = FormatConditionRuleValue65
        GridFormatRule66.ApplyToRow = True
        GridFormatRule66.Column = Me.colID
        GridFormatRule66.Name = "801"
        FormatConditionRuleValue66.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        FormatConditionRuleValue66.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue66.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue66.Value1 = "801"
        GridFormatRule66.Rule = FormatConditionRuleValue66
        GridFormatRule67.ApplyToRow = True
        GridFormatRule67.Column = Me.colID
        GridFormatRule67.Name = "802"
        FormatConditionRuleValue67.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        FormatConditionRuleValue67.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue67.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue67.Value1 = "802"
        GridFormatRule67.Rule = FormatConditionRuleValue67
        GridFormatRule68.ApplyToRow = True
        GridFormatRule68.Column = Me.colID
        GridFormatRule68.Name = "1506"
        FormatConditionRuleValue68.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue68.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue68.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue68.Value1 = "1506"
        GridFormatRule68.Rule = FormatConditionRuleValue68
        GridFormatRule69.ApplyToRow = True
        GridFormatRule69.Column = Me.colID
        GridFormatRule69.Name = "1600"
        FormatConditionRuleValue69.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue69.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue69.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue69.Value1 = "1600"
        GridFormatRule69.Rule = FormatConditionRuleValue69
        GridFormatRule70.ApplyToRow = True
        GridFormatRule70.Column = Me.colID
        GridFormatRule70.Name = "1601"
        FormatConditionRuleValue70.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue70.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue70.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue70.Value1 = "1601"
        GridFormatRule70.Rule = FormatConditionRuleValue70
        GridFormatRule71.ApplyToRow = True
        GridFormatRule71.Column = Me.colID
        GridFormatRule71.Name = "1602"
        FormatConditionRuleValue71.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue71.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue71.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue71.Value1 = "1602"
        GridFormatRule71.Rule = FormatConditionRuleValue71
        GridFormatRule72.ApplyToRow = True
        GridFormatRule72.Column = Me.colID
        GridFormatRule72.Name = "1603"
        FormatConditionRuleValue72.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        FormatConditionRuleValue72.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue72.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue72.Value1 = "1603"
        GridFormatRule72.Rule = FormatConditionRuleValue72
        GridFormatRule73.ApplyToRow = True
        GridFormatRule73.Column = Me.colID
        GridFormatRule73.Name = "1320"
        FormatConditionRuleValue73.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue73.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue73.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue73.Value1 = "1320"
        GridFormatRule73.Rule = FormatConditionRuleValue73
        GridFormatRule74.ApplyToRow = True
        GridFormatRule74.Column = Me.colID
        GridFormatRule74.Name = "1321"
        FormatConditionRuleValue74.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue74.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue74.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue74.Value1 = "1321"
        GridFormatRule74.Rule = FormatConditionRuleValue74
        GridFormatRule75.ApplyToRow = True
        GridFormatRule75.Column = Me.colID
        GridFormatRule75.Name = "1322"
        FormatConditionRuleValue75.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue75.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue75.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue75.Value1 = "1322"
        GridFormatRule75.Rule = FormatConditionRuleValue75
        GridFormatRule76.ApplyToRow = True
        GridFormatRule76.Column = Me.colID
        GridFormatRule76.Name = "1701"
        FormatConditionRuleValue76.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue76.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue76.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue76.Value1 = "1701"
        GridFormatRule76.Rule = FormatConditionRuleValue76
        GridFormatRule77.ApplyToRow = True
        GridFormatRule77.Column = Me.colID
        GridFormatRule77.Name = "1702"
        FormatConditionRuleValue77.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue77.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue77.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue77.Value1 = "1702"
        GridFormatRule77.Rule = FormatConditionRuleValue77
        GridFormatRule78.ApplyToRow = True
        GridFormatRule78.Column = Me.colID
        GridFormatRule78.Name = "1711"
        FormatConditionRuleValue78.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue78.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue78.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue78.Value1 = "1711"
        GridFormatRule78.Rule = FormatConditionRuleValue78
        GridFormatRule79.ApplyToRow = True
        GridFormatRule79.Column = Me.colID
        GridFormatRule79.Name = "1703"
        FormatConditionRuleValue79.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue79.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue79.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue79.Value1 = "1703"
        GridFormatRule79.Rule = FormatConditionRuleValue79
        GridFormatRule80.ApplyToRow = True
        GridFormatRule80.Column = Me.colID
        GridFormatRule80.Name = "1712"
        FormatConditionRuleValue80.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue80.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue80.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue80.Value1 = "1712"
        GridFormatRule80.Rule = FormatConditionRuleValue80
        GridFormatRule81.ApplyToRow = True
        GridFormatRule81.Column = Me.colID
        GridFormatRule81.Name = "1704"
        FormatConditionRuleValue81.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue81.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue81.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue81.Value1 = "1704"
        GridFormatRule81.Rule = FormatConditionRuleValue81
        GridFormatRule82.ApplyToRow = True
        GridFormatRule82.Column = Me.colID
        GridFormatRule82.Name = "1705"
        FormatConditionRuleValue82.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue82.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue82.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue82.Value1 = "1705"
        GridFormatRule82.Rule = FormatConditionRuleValue82
        GridFormatRule83.ApplyToRow = True
        GridFormatRule83.Column = Me.colID
        GridFormatRule83.Name = "1715"
        FormatConditionRuleValue83.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue83.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue83.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue83.Value1 = "1715"
        GridFormatRule83.Rule = FormatConditionRuleValue83
        GridFormatRule84.ApplyToRow = True
        GridFormatRule84.Column = Me.colID
        GridFormatRule84.Name = "1720"
        FormatConditionRuleValue84.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue84.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue84.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue84.Value1 = "1720"
        GridFormatRule84.Rule = FormatConditionRuleValue84
        GridFormatRule85.ApplyToRow = True
        GridFormatRule85.Column = Me.colID
        GridFormatRule85.Name = "1721"
        FormatConditionRuleValue85.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue85.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue85.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue85.Value1 = "1721"
        GridFormatRule85.Rule = FormatConditionRuleValue85
        GridFormatRule86.ApplyToRow = True
        GridFormatRule86.Column = Me.colID
        GridFormatRule86.Name = "1722"
        FormatConditionRuleValue86.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue86.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue86.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue86.Value1 = "1722"
        GridFormatRule86.Rule = FormatConditionRuleValue86
        GridFormatRule87.ApplyToRow = True
        GridFormatRule87.Column = Me.colID
        GridFormatRule87.Name = "822"
        FormatConditionRuleValue87.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue87.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue87.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue87.Value1 = "822"
        GridFormatRule87.Rule = FormatConditionRuleValue87
        GridFormatRule88.ApplyToRow = True
        GridFormatRule88.Column = Me.colID
        GridFormatRule88.Name = "821"
        FormatConditionRuleValue88.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue88.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue88.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue88.Value1 = "821"
        GridFormatRule88.Rule = FormatConditionRuleValue88
        GridFormatRule89.ApplyToRow = True
        GridFormatRule89.Column = Me.colID
        GridFormatRule89.Name = "820"
        FormatConditionRuleValue89.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue89.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue89.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue89.Value1 = "820"
        GridFormatRule89.Rule = FormatConditionRuleValue89
        GridFormatRule90.ApplyToRow = True
        GridFormatRule90.Column = Me.colID
        GridFormatRule90.Name = "810"
        FormatConditionRuleValue90.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue90.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue90.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue90.Value1 = "810"
        GridFormatRule90.Rule = FormatConditionRuleValue90
        GridFormatRule91.ApplyToRow = True
        GridFormatRule91.Column = Me.colID
        GridFormatRule91.Name = "811"
        FormatConditionRuleValue91.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue91.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue91.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue91.Value1 = "811"
        GridFormatRule91.Rule = FormatConditionRuleValue91
        GridFormatRule92.ApplyToRow = True
        GridFormatRule92.Column = Me.colID
        GridFormatRule92.Name = "1412"
        FormatConditionRuleValue92.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue92.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue92.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue92.Value1 = "1412"
        GridFormatRule92.Rule = FormatConditionRuleValue92
        GridFormatRule93.ApplyToRow = True
        GridFormatRule93.Column = Me.colID
        GridFormatRule93.Name = "S101"
        FormatConditionRuleValue93.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue93.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue93.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue93.Value1 = "S101"
        GridFormatRule93.Rule = FormatConditionRuleValue93
        GridFormatRule94.ApplyToRow = True
        GridFormatRule94.Column = Me.colID
        GridFormatRule94.Name = "S102"
        FormatConditionRuleValue94.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue94.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue94.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue94.Value1 = "S102"
        GridFormatRule94.Rule = FormatConditionRuleValue94
        GridFormatRule95.ApplyToRow = True
        GridFormatRule95.Column = Me.colID
        GridFormatRule95.Name = "1280"
        FormatConditionRuleValue95.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue95.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue95.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue95.Value1 = "1280"
        GridFormatRule95.Rule = FormatConditionRuleValue95
        GridFormatRule96.ApplyToRow = True
        GridFormatRule96.Column = Me.colID
        GridFormatRule96.Name = "1283"
        FormatConditionRuleValue96.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue96.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue96.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue96.Value1 = "1283"
        GridFormatRule96.Rule = FormatConditionRuleValue96
        GridFormatRule97.ApplyToRow = True
        GridFormatRule97.Column = Me.colID
        GridFormatRule97.Name = "1284"
        FormatConditionRuleValue97.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue97.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue97.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue97.Value1 = "1284"
        GridFormatRule97.Rule = FormatConditionRuleValue97
        GridFormatRule98.ApplyToRow = True
        GridFormatRule98.Column = Me.colID
        GridFormatRule98.Name = "1285"
        FormatConditionRuleValue98.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue98.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue98.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue98.Value1 = "1285"
        GridFormatRule98.Rule = FormatConditionRuleValue98
        GridFormatRule99.ApplyToRow = True
        GridFormatRule99.Column = Me.colID
        GridFormatRule99.Name = "5209"
        FormatConditionRuleValue99.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue99.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue99.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue99.Value1 = "5209"
        GridFormatRule99.Rule = FormatConditionRuleValue99
        GridFormatRule100.ApplyToRow = True
        GridFormatRule100.Column = Me.colID
        GridFormatRule100.Name = "5211"
        FormatConditionRuleValue100.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue100.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue100.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue100.Value1 = "5211"
        GridFormatRule100.Rule = FormatConditionRuleValue100
        Me.GV.FormatRules.Add(GridFormatRule1)
        Me.GV.FormatRules.Add(GridFormatRule2)
        Me.GV.FormatRules.Add(GridFormatRule3)
        Me.GV.FormatRules.Add(GridFormatRule4)
        Me.GV.FormatRules.Add(GridFormatRule5)
        Me.GV.FormatRules.Add(GridFormatRule6)
        Me.GV.FormatRules.Add(GridFormatRule7)
        Me.GV.FormatRules.Add(GridFormatRule8)
        Me.GV.FormatRules.Add(GridFormatRule9)
        Me.GV.FormatRules.Add(GridFormatRule10)
        Me.GV.FormatRules.Add(GridFormatRule11)
        Me.GV.FormatRules.Add(GridFormatRule12)
        Me.GV.FormatRules.Add(GridFormatRule13)
        Me.GV.FormatRules.Add(GridFormatRule14)
        Me.GV.FormatRules.Add(GridFormatRule15)
        Me.GV.FormatRules.Add(GridFormatRule16)
        Me.GV.FormatRules.Add(GridFormatRule17)
        Me.GV.FormatRules.Add(GridFormatRule18)
        Me.GV.FormatRules.Add(GridFormatRule19)
        Me.GV.FormatRules.Add(GridFormatRule20)
        Me.GV.FormatRules.Add(GridFormatRule21)
        Me.GV.FormatRules.Add(GridFormatRule22)
        Me.GV.FormatRules.Add(GridFormatRule23)
        Me.GV.FormatRules.Add(GridFormatRule24)
        Me.GV.FormatRules.Add(GridFormatRule25)
        Me.GV.FormatRules.Add(GridFormatRule26)
        Me.GV.FormatRules.Add(GridFormatRule27)
        Me.GV.FormatRules.Add(GridFormatRule28)
        Me.GV.FormatRules.Add(GridFormatRule29)
        Me.GV.FormatRules.Add(GridFormatRule30)
        Me.GV.FormatRules.Add(GridFormatRule31)
        Me.GV.FormatRules.Add(GridFormatRule32)
        Me.GV.FormatRules.Add(GridFormatRule33)
        Me.GV.FormatRules.Add(GridFormatRule34)
        Me.GV.FormatRules.Add(GridFormatRule35)
        Me.GV.FormatRules.Add(GridFormatRule36)
        Me.GV.FormatRules.Add(GridFormatRule37)
        Me.GV.FormatRules.Add(GridFormatRule38)
        Me.GV.FormatRules.Add(GridFormatRule39)
        Me.GV.FormatRules.Add(GridFormatRule40)
        Me.GV.FormatRules.Add(GridFormatRule41)
        Me.GV.FormatRules.Add(GridFormatRule42)
        Me.GV.FormatRules.Add(GridFormatRule43)
        Me.GV.FormatRules.Add(GridFormatRule44)
        Me.GV.FormatRules.Add(GridFormatRule45)
        Me.GV.FormatRules.Add(GridFormatRule46)
        Me.GV.FormatRules.Add(GridFormatRule47)
        Me.GV.FormatRules.Add(GridFormatRule48)
        Me.GV.FormatRules.Add(GridFormatRule49)
        Me.GV.FormatRules.Add(GridFormatRule50)
        Me.GV.FormatRules.Add(GridFormatRule51)
        Me.GV.FormatRules.Add(GridFormatRule52)
        Me.GV.FormatRules.Add(GridFormatRule53)
        Me.GV.FormatRules.Add(GridFormatRule54)
        Me.GV.FormatRules.Add(GridFormatRule55)
        Me.GV.FormatRules.Add(GridFormatRule56)
        Me.GV.FormatRules.Add(GridFormatRule57)
        Me.GV.FormatRules.Add(GridFormatRule58)
        Me.GV.FormatRules.Add(GridFormatRule59)
        Me.GV.FormatRules.Add(GridFormatRule60)
        Me.GV.FormatRules.Add(GridFormatRule61)
        Me.GV.FormatRules.Add(GridFormatRule62)
        Me.GV.FormatRules.Add(GridFormatRule63)
        Me.GV.FormatRules.Add(GridFormatRule64)
        Me.GV.FormatRules.Add(GridFormatRule65)
        Me.GV.FormatRules.Add(GridFormatRule66)
        Me.GV.FormatRules.Add(GridFormatRule67)
        Me.GV.FormatRules.Add(GridFormatRule68)
        Me.GV.FormatRules.Add(GridFormatRule69)
        Me.GV.FormatRules.Add(GridFormatRule70)
        Me.GV.FormatRules.Add(GridFormatRule71)
        Me.GV.FormatRules.Add(GridFormatRule72)
        Me.GV.FormatRules.Add(GridFormatRule73)
        Me.GV.FormatRules.Add(GridFormatRule74)
        Me.GV.FormatRules.Add(GridFormatRule75)
        Me.GV.FormatRules.Add(GridFormatRule76)
        Me.GV.FormatRules.Add(GridFormatRule77)
        Me.GV.FormatRules.Add(GridFormatRule78)
        Me.GV.FormatRules.Add(GridFormatRule79)
        Me.GV.FormatRules.Add(GridFormatRule80)
        Me.GV.FormatRules.Add(GridFormatRule81)
        Me.GV.FormatRules.Add(GridFormatRule82)
        Me.GV.FormatRules.Add(GridFormatRule83)
        Me.GV.FormatRules.Add(GridFormatRule84)
        Me.GV.FormatRules.Add(GridFormatRule85)
        Me.GV.FormatRules.Add(GridFormatRule86)
        Me.GV.FormatRules.Add(GridFormatRule87)
        Me.GV.FormatRules.Add(GridFormatRule88)
        Me.GV.FormatRules.Add(GridFormatRule89)
        Me.GV.FormatRules.Add(GridFormatRule90)
        Me.GV.FormatRules.Add(GridFormatRule91)
        Me.GV.FormatRules.Add(GridFormatRule92)
        Me.GV.FormatRules.Add(GridFormatRule93)
        Me.GV.FormatRules.Add(GridFormatRule94)
        Me.GV.FormatRules.Add(GridFormatRule95)
        Me.GV.FormatRules.Add(GridFormatRule96)
        Me.GV.FormatRules.Add(GridFormatRule97)
        Me.GV.FormatRules.Add(GridFormatRule98)
        Me.GV.FormatRules.Add(GridFormatRule99)
        Me.GV.FormatRules.Add(GridFormatRule100)
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsLayout.Columns.StoreAllOptions = True
        Me.GV.OptionsLayout.StoreAllOptions = True
        Me.GV.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GV.OptionsView.AutoCalcPreviewLineCount = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Indicator
        Me.GV.PreviewFieldName = "MESSAGGIO"
        '
        'colcategoria
        '
        Me.colcategoria.Caption = "Categoria"
        Me.colcategoria.FieldName = "CATEGORIA"
        Me.colcategoria.ImageOptions.SvgImage = CType(resources.GetObject("colcategoria.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colcategoria.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colcategoria.Name = "colcategoria"
        Me.colcategoria.OptionsColumn.AllowEdit = False
        Me.colcategoria.OptionsColumn.ReadOnly = True
        Me.colcategoria.Visible = True
        Me.colcategoria.VisibleIndex = 3
        Me.colcategoria.Width = 79
        '
        'coltipo
        '
        Me.coltipo.Caption = "Tipo"
        Me.coltipo.FieldName = "TIPO"
        Me.coltipo.Name = "coltipo"
        Me.coltipo.OptionsColumn.AllowEdit = False
        Me.coltipo.OptionsColumn.ReadOnly = True
        Me.coltipo.Width = 73
        '
        'colorigine
        '
        Me.colorigine.Caption = "Origine"
        Me.colorigine.FieldName = "ORIGINE"
        Me.colorigine.ImageOptions.SvgImage = CType(resources.GetObject("colorigine.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colorigine.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colorigine.Name = "colorigine"
        Me.colorigine.OptionsColumn.AllowEdit = False
        Me.colorigine.OptionsColumn.ReadOnly = True
        Me.colorigine.Visible = True
        Me.colorigine.VisibleIndex = 4
        Me.colorigine.Width = 79
        '
        'colPC
        '
        Me.colPC.Caption = "PC"
        Me.colPC.FieldName = "PC"
        Me.colPC.ImageOptions.SvgImage = CType(resources.GetObject("colPC.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colPC.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colPC.Name = "colPC"
        Me.colPC.OptionsColumn.AllowEdit = False
        Me.colPC.OptionsColumn.ReadOnly = True
        Me.colPC.Visible = True
        Me.colPC.VisibleIndex = 5
        Me.colPC.Width = 79
        '
        'colutente
        '
        Me.colutente.Caption = "Utente"
        Me.colutente.FieldName = "UTENTE"
        Me.colutente.ImageOptions.SvgImage = CType(resources.GetObject("colutente.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colutente.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colutente.Name = "colutente"
        Me.colutente.OptionsColumn.AllowEdit = False
        Me.colutente.OptionsColumn.ReadOnly = True
        Me.colutente.Visible = True
        Me.colutente.VisibleIndex = 6
        Me.colutente.Width = 79
        '
        'coldataora
        '
        Me.coldataora.Caption = "Data Ora"
        Me.coldataora.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.coldataora.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.coldataora.FieldName = "DATAORA"
        Me.coldataora.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Value
        Me.coldataora.ImageOptions.SvgImage = CType(resources.GetObject("coldataora.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.coldataora.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.coldataora.Name = "coldataora"
        Me.coldataora.OptionsColumn.AllowEdit = False
        Me.coldataora.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldataora.OptionsColumn.ReadOnly = True
        Me.coldataora.OptionsFilter.AllowAutoFilter = False
        Me.coldataora.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldataora.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldataora.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.coldataora.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[True]
        Me.coldataora.Visible = True
        Me.coldataora.VisibleIndex = 1
        Me.coldataora.Width = 97
        '
        'colmessaggio
        '
        Me.colmessaggio.Caption = "Messaggio"
        Me.colmessaggio.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colmessaggio.FieldName = "MESSAGGIO"
        Me.colmessaggio.ImageOptions.SvgImage = CType(resources.GetObject("colmessaggio.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colmessaggio.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colmessaggio.Name = "colmessaggio"
        Me.colmessaggio.Visible = True
        Me.colmessaggio.VisibleIndex = 8
        Me.colmessaggio.Width = 83
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        Me.RepositoryItemMemoExEdit1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'colISLOGIN
        '
        Me.colISLOGIN.Caption = "Login"
        Me.colISLOGIN.ColumnEdit = Me.Rislogin
        Me.colISLOGIN.FieldName = "ISLOGIN"
        Me.colISLOGIN.Name = "colISLOGIN"
        Me.colISLOGIN.OptionsColumn.AllowEdit = False
        Me.colISLOGIN.OptionsColumn.ReadOnly = True
        '
        'Rislogin
        '
        Me.Rislogin.AutoHeight = False
        Me.Rislogin.Caption = "Check"
        Me.Rislogin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.Rislogin.Name = "Rislogin"
        '
        'colisadmin
        '
        Me.colisadmin.Caption = "Admin"
        Me.colisadmin.ColumnEdit = Me.RisAdmin
        Me.colisadmin.FieldName = "ISADMIN"
        Me.colisadmin.ImageOptions.SvgImage = CType(resources.GetObject("colisadmin.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colisadmin.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colisadmin.Name = "colisadmin"
        Me.colisadmin.OptionsColumn.AllowEdit = False
        Me.colisadmin.OptionsColumn.ReadOnly = True
        Me.colisadmin.Visible = True
        Me.colisadmin.VisibleIndex = 9
        Me.colisadmin.Width = 83
        '
        'RisAdmin
        '
        Me.RisAdmin.AutoHeight = False
        Me.RisAdmin.Caption = "Check"
        Me.RisAdmin.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.RisAdmin.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.RisAdmin.ImageOptions.SvgImageChecked = My.Resources.Resources.bo_user
        Me.RisAdmin.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.RisAdmin.Name = "RisAdmin"
        '
        'colnomeadmin
        '
        Me.colnomeadmin.Caption = "Nome Admin"
        Me.colnomeadmin.FieldName = "NOME_ADMIN"
        Me.colnomeadmin.ImageOptions.SvgImage = CType(resources.GetObject("colnomeadmin.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colnomeadmin.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colnomeadmin.Name = "colnomeadmin"
        Me.colnomeadmin.OptionsColumn.AllowEdit = False
        Me.colnomeadmin.OptionsColumn.ReadOnly = True
        Me.colnomeadmin.Visible = True
        Me.colnomeadmin.VisibleIndex = 10
        Me.colnomeadmin.Width = 83
        '
        'colidaccesso
        '
        Me.colidaccesso.Caption = "ID Accesso"
        Me.colidaccesso.FieldName = "IDACCESSO"
        Me.colidaccesso.ImageOptions.SvgImage = CType(resources.GetObject("colidaccesso.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colidaccesso.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colidaccesso.Name = "colidaccesso"
        Me.colidaccesso.OptionsColumn.AllowEdit = False
        Me.colidaccesso.OptionsColumn.ReadOnly = True
        Me.colidaccesso.Visible = True
        Me.colidaccesso.VisibleIndex = 11
        Me.colidaccesso.Width = 83
        '
        'colisallarme
        '
        Me.colisallarme.Caption = "Allarme"
        Me.colisallarme.ColumnEdit = Me.ckAllarme
        Me.colisallarme.FieldName = "ISALLARME"
        Me.colisallarme.ImageOptions.SvgImage = CType(resources.GetObject("colisallarme.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.colisallarme.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colisallarme.Name = "colisallarme"
        Me.colisallarme.OptionsColumn.AllowEdit = False
        Me.colisallarme.OptionsColumn.ReadOnly = True
        Me.colisallarme.Visible = True
        Me.colisallarme.VisibleIndex = 12
        Me.colisallarme.Width = 113
        '
        'ckAllarme
        '
        Me.ckAllarme.AutoHeight = False
        Me.ckAllarme.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.ckAllarme.CheckBoxOptions.SvgColorChecked = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ckAllarme.ImageOptions.SvgImageChecked = My.Resources.Resources.actions_bell
        Me.ckAllarme.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.ckAllarme.Name = "ckAllarme"
        '
        'colCODESTAMP
        '
        Me.colCODESTAMP.Caption = "CodeStamp"
        Me.colCODESTAMP.FieldName = "CODESTAMP"
        Me.colCODESTAMP.Name = "colCODESTAMP"
        Me.colCODESTAMP.OptionsColumn.AllowEdit = False
        Me.colCODESTAMP.OptionsColumn.AllowShowHide = False
        Me.colCODESTAMP.OptionsColumn.ReadOnly = True
        Me.colCODESTAMP.OptionsColumn.ShowInCustomizationForm = False
        '
        'colGRUPPO
        '
        Me.colGRUPPO.Caption = "Gruppo"
        Me.colGRUPPO.FieldName = "PC"
        Me.colGRUPPO.Name = "colGRUPPO"
        Me.colGRUPPO.OptionsColumn.AllowEdit = False
        Me.colGRUPPO.OptionsColumn.ReadOnly = True
        Me.colGRUPPO.OptionsFilter.ShowBlanksFilterItems = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colML
        '
        Me.colML.Caption = "ML"
        Me.colML.ColumnEdit = Me.ImgML
        Me.colML.FieldName = "ML_UTENTE"
        Me.colML.ImageOptions.SvgImage = My.Resources.Resources.scatterchartlabeloptions
        Me.colML.ImageOptions.SvgImageSize = New System.Drawing.Size(16, 16)
        Me.colML.Name = "colML"
        Me.colML.Visible = True
        Me.colML.VisibleIndex = 7
        Me.colML.Width = 57
        '
        'ImgML
        '
        Me.ImgML.AutoHeight = False
        Me.ImgML.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImgML.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "9", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "1", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "0", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "2", 3)})
        Me.ImgML.LargeImages = Me.SvgImg
        Me.ImgML.Name = "ImgML"
        Me.ImgML.SmallImages = Me.SvgImg
        '
        'SvgImg
        '
        Me.SvgImg.Add("StatusCircleOuter.svg", CType(resources.GetObject("SvgImg.StatusCircleOuter.svg"), DevExpress.Utils.Svg.SvgImage))
        Me.SvgImg.Add("StatusCircleOuter.svg", CType(resources.GetObject("SvgImg.StatusCircleOuter.svg1"), DevExpress.Utils.Svg.SvgImage))
        Me.SvgImg.Add("StatusCircleOuter.svg", CType(resources.GetObject("SvgImg.StatusCircleOuter.svg2"), DevExpress.Utils.Svg.SvgImage))
        Me.SvgImg.Add("StatusCircleOuter.svg", CType(resources.GetObject("SvgImg.StatusCircleOuter.svg3"), DevExpress.Utils.Svg.SvgImage))
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.AutoHeight = False
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.MaskSettings.Set("mask", Nothing)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.MaskSettings.Set("showPlaceholders", False)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.MaskSettings.Set("ignoreMaskBlank", False)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.MaskSettings.Set("saveLiterals", False)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.NullValuePrompt = Nothing
        Me.RepositoryItemDateEdit1.MaskSettings.Set("mask", Nothing)
        Me.RepositoryItemDateEdit1.MaskSettings.Set("showPlaceholders", False)
        Me.RepositoryItemDateEdit1.MaskSettings.Set("ignoreMaskBlank", False)
        Me.RepositoryItemDateEdit1.MaskSettings.Set("saveLiterals", False)
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'BarMan
        '
        Me.BarMan.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarMan.DockControls.Add(Me.barDockControlTop)
        Me.BarMan.DockControls.Add(Me.barDockControlBottom)
        Me.BarMan.DockControls.Add(Me.barDockControlLeft)
        Me.BarMan.DockControls.Add(Me.barDockControlRight)
        Me.BarMan.Form = Me
        Me.BarMan.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEsci, Me.BarCancella, Me.BarEsporta, Me.BarExcel, Me.BarHtml, Me.BarPdf, Me.BarTesto, Me.BarRefresh, Me.BarMessaggio, Me.BarButtonItem2, Me.BarSalva, Me.BarApri, Me.BarCompattaDB, Me.BarNuovoDB, Me.BarVisualizzaDB, Me.sBarra, Me.BarAllarmi, Me.tBarra, Me.BarApriFiltro, Me.BarCaricamento})
        Me.BarMan.MaxItemId = 20
        Me.BarMan.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xBarra})
        Me.BarMan.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsci, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarEsporta, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarRefresh, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarApriFiltro, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCaricamento, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarEsci
        '
        Me.BarEsci.Caption = "Esci"
        Me.BarEsci.Hint = "Esci dalla lista corrente"
        Me.BarEsci.Id = 0
        Me.BarEsci.ImageOptions.SvgImage = My.Resources.Resources.ErrorBadge
        Me.BarEsci.Name = "BarEsci"
        '
        'BarEsporta
        '
        Me.BarEsporta.Caption = "Esporta"
        Me.BarEsporta.Hint = "Esporta in vari formati, clicca per visualizzare le opzioni."
        Me.BarEsporta.Id = 2
        Me.BarEsporta.ImageOptions.SvgImage = My.Resources.Resources.exportfile1
        Me.BarEsporta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.BarHtml), New DevExpress.XtraBars.LinkPersistInfo(Me.BarPdf), New DevExpress.XtraBars.LinkPersistInfo(Me.BarTesto)})
        Me.BarEsporta.Name = "BarEsporta"
        '
        'BarExcel
        '
        Me.BarExcel.Caption = "Excel"
        Me.BarExcel.Id = 3
        Me.BarExcel.ImageOptions.SvgImage = CType(resources.GetObject("BarExcel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarExcel.Name = "BarExcel"
        '
        'BarHtml
        '
        Me.BarHtml.Caption = "Html"
        Me.BarHtml.Id = 4
        Me.BarHtml.ImageOptions.SvgImage = CType(resources.GetObject("BarHtml.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarHtml.Name = "BarHtml"
        '
        'BarPdf
        '
        Me.BarPdf.Caption = "Pdf"
        Me.BarPdf.Id = 5
        Me.BarPdf.ImageOptions.SvgImage = CType(resources.GetObject("BarPdf.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarPdf.Name = "BarPdf"
        '
        'BarTesto
        '
        Me.BarTesto.Caption = "Testo"
        Me.BarTesto.Id = 6
        Me.BarTesto.ImageOptions.SvgImage = CType(resources.GetObject("BarTesto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarTesto.Name = "BarTesto"
        '
        'BarRefresh
        '
        Me.BarRefresh.Caption = "Refresh"
        Me.BarRefresh.Hint = "Aggiorna il contenuto della lista"
        Me.BarRefresh.Id = 7
        Me.BarRefresh.ImageOptions.SvgImage = My.Resources.Resources.SyncBadge12
        Me.BarRefresh.Name = "BarRefresh"
        '
        'BarApriFiltro
        '
        Me.BarApriFiltro.Caption = "Filtro"
        Me.BarApriFiltro.Id = 18
        Me.BarApriFiltro.ImageOptions.SvgImage = My.Resources.Resources.OpenFolderHorizontal
        Me.BarApriFiltro.Name = "BarApriFiltro"
        '
        'BarCaricamento
        '
        Me.BarCaricamento.Caption = "Caricamento"
        Me.BarCaricamento.Id = 19
        Me.BarCaricamento.ImageOptions.SvgImage = My.Resources.Resources.SyncBadge12
        Me.BarCaricamento.Name = "BarCaricamento"
        Me.BarCaricamento.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarMessaggio, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'BarMessaggio
        '
        Me.BarMessaggio.Caption = "L'elenco riguarda SOLO i syslog registrati dal listener con accesso corretto. Gl" &
    "i accessi falliti sono nell'elenco Fails"
        Me.BarMessaggio.Id = 8
        Me.BarMessaggio.Name = "BarMessaggio"
        Me.BarMessaggio.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarMan
        Me.barDockControlTop.Size = New System.Drawing.Size(1107, 39)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 551)
        Me.barDockControlBottom.Manager = Me.BarMan
        Me.barDockControlBottom.Size = New System.Drawing.Size(1107, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 39)
        Me.barDockControlLeft.Manager = Me.BarMan
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 512)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1107, 39)
        Me.barDockControlRight.Manager = Me.BarMan
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 512)
        '
        'BarCancella
        '
        Me.BarCancella.Caption = "Cancella"
        Me.BarCancella.Id = 1
        Me.BarCancella.ImageOptions.Image = CType(resources.GetObject("BarCancella.ImageOptions.Image"), System.Drawing.Image)
        Me.BarCancella.Name = "BarCancella"
        ToolTipTitleItem1.Text = "Cancella"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Elimina il nominativo specificato"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BarCancella.SuperTip = SuperToolTip1
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 9
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarSalva
        '
        Me.BarSalva.Caption = "Salva"
        Me.BarSalva.Id = 10
        Me.BarSalva.ImageOptions.Image = CType(resources.GetObject("BarSalva.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSalva.Name = "BarSalva"
        '
        'BarApri
        '
        Me.BarApri.Caption = "Apri"
        Me.BarApri.Id = 11
        Me.BarApri.ImageOptions.Image = CType(resources.GetObject("BarApri.ImageOptions.Image"), System.Drawing.Image)
        Me.BarApri.Name = "BarApri"
        '
        'BarCompattaDB
        '
        Me.BarCompattaDB.Caption = "CompattaDB"
        Me.BarCompattaDB.Id = 12
        Me.BarCompattaDB.Name = "BarCompattaDB"
        Me.BarCompattaDB.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarNuovoDB
        '
        Me.BarNuovoDB.Caption = "Backup DB"
        Me.BarNuovoDB.Id = 13
        Me.BarNuovoDB.Name = "BarNuovoDB"
        Me.BarNuovoDB.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarVisualizzaDB
        '
        Me.BarVisualizzaDB.Caption = "Visualizza DB Archivio"
        Me.BarVisualizzaDB.Id = 14
        Me.BarVisualizzaDB.Name = "BarVisualizzaDB"
        Me.BarVisualizzaDB.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'sBarra
        '
        Me.sBarra.Caption = "Occupazione DB:"
        Me.sBarra.Edit = Me.xBarra
        Me.sBarra.EditWidth = 200
        Me.sBarra.Id = 15
        Me.sBarra.Name = "sBarra"
        '
        'xBarra
        '
        Me.xBarra.Name = "xBarra"
        '
        'BarAllarmi
        '
        Me.BarAllarmi.Caption = "Allarmi"
        Me.BarAllarmi.Id = 16
        Me.BarAllarmi.ImageOptions.Image = CType(resources.GetObject("BarAllarmi.ImageOptions.Image"), System.Drawing.Image)
        Me.BarAllarmi.ImageOptions.LargeImage = CType(resources.GetObject("BarAllarmi.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarAllarmi.Name = "BarAllarmi"
        '
        'tBarra
        '
        Me.tBarra.Caption = "Occupazione DB"
        Me.tBarra.Id = 17
        Me.tBarra.Name = "tBarra"
        '
        'xOFD
        '
        Me.xOFD.FileName = Nothing
        '
        'FrmElencoSysLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1107, 586)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmElencoSysLog"
        Me.ShowInTaskbar = False
        Me.Text = "SysLog"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rislogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RisAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllarme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SvgImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarMan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xBarra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcategoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colorigine As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colutente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldataora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmessaggio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISLOGIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rislogin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colisadmin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RisAdmin As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colnomeadmin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidaccesso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colisallarme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCODESTAMP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarMan As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarEsci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEsporta As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHtml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarTesto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarMessaggio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents tBarra As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarCancella As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSalva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarApri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCompattaDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarNuovoDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarVisualizzaDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents sBarra As DevExpress.XtraBars.BarEditItem
    Friend WithEvents xBarra As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarAllarmi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xOFD As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents xSFD As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents ckAllarme As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colGRUPPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colML As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarApriFiltro As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BW As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarCaricamento As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ImgML As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents SvgImg As DevExpress.Utils.SvgImageCollection
End Class
