Partial Class frmParameters
    Inherits System.Windows.Forms.Form

    Public WithEvents ButtonSave As System.Windows.Forms.Button
    Public WithEvents ButtonHelp As System.Windows.Forms.Button
    Public WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxVatRegNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFax As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTelephone As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAddress4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBusinessName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonQuarterlyOffset3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonQuarterlyOffset2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonQuarterlyOffset1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNonChequePrefix As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNonChequeNumber As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxChequeNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxShowDescriptionsOnReports As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGenerateChequeNumber As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUniqueChequeNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonQuarterlyVat As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMonthlyVat As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
End Class
