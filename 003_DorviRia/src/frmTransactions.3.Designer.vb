Partial Class frmTransactions
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxPeriod9 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod8 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod7 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod6 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScheduledNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxAnalysisNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxContraNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonMainPrePayment As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMainLastYear As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMainAnalysis As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonContraPrePayment As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonContraLastYear As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonContraAnalysis As System.Windows.Forms.RadioButton

End Class
