Partial Class frmBudgets
    Inherits System.Windows.Forms.Form


    Public WithEvents ButtonExit As System.Windows.Forms.Button
    Public WithEvents ButtonNext As System.Windows.Forms.Button
    Public WithEvents ButtonFind As System.Windows.Forms.Button
    Public WithEvents ButtonDelete As System.Windows.Forms.Button
    Public WithEvents ButtonNew As System.Windows.Forms.Button
    Public WithEvents ButtonSave As System.Windows.Forms.Button
    Public WithEvents ButtonHelp As System.Windows.Forms.Button
    Public WithEvents ButtonPrevious As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxDepreciation As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxValuations As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOpeningBalances As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxCode As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxSetNumberPayments As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxSetNumberReceipts As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxSetNumberOpeningBalances As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxSetNumberValuations As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxSetNumberCreditors As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxSetNumberDebtors As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetBudgets As DorviRia.DataSetBudgets
    Friend WithEvents ReceiptsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentsTableAdapter As DorviRia.DataSetBudgetsTableAdapters.PaymentsTableAdapter
    Friend WithEvents ReceiptsTableAdapter As DorviRia.DataSetBudgetsTableAdapters.ReceiptsTableAdapter
    Friend WithEvents OpeningBalancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ValuationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Opening_BalancesTableAdapter As DorviRia.DataSetBudgetsTableAdapters.Opening_BalancesTableAdapter
    Friend WithEvents ValuationsTableAdapter As DorviRia.DataSetBudgetsTableAdapters.ValuationsTableAdapter
    Friend WithEvents ClosingCreditorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Closing_CreditorsTableAdapter As DorviRia.DataSetBudgetsTableAdapters.Closing_CreditorsTableAdapter
    Friend WithEvents ClosingDebtorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Closing_DebtorsTableAdapter As DorviRia.DataSetBudgetsTableAdapters.Closing_DebtorsTableAdapter
    Friend WithEvents ClassDataGridView1 As DorviRia.classDataGridView
    Friend WithEvents ClassDataGridView2 As DorviRia.classDataGridView
End Class
