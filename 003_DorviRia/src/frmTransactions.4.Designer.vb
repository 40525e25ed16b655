Partial Class frmTransactions
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxMainToAnalyse As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMainAmount As System.Windows.Forms.TextBox
    Friend WithEvents MainAnalysisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetTransactions As DorviRia.DataSetTransactions
    Friend WithEvents Main_AnalysisTableAdapter As DorviRia.DataSetTransactionsTableAdapters.Main_AnalysisTableAdapter
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MainLastYearAnalysisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Main_Last_Year_AnalysisTableAdapter As DorviRia.DataSetTransactionsTableAdapters.Main_Last_Year_AnalysisTableAdapter
    Friend WithEvents AnalysisCodeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubCodeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainPrePaymentsAnalysisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Main_PrePayments_AnalysisTableAdapter As DorviRia.DataSetTransactionsTableAdapters.Main_PrePayments_AnalysisTableAdapter
    Friend WithEvents AnalysisCodeDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubCodeDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBoxContraToAnalyse As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBoxContraAmount As System.Windows.Forms.TextBox
    Friend WithEvents ContraAnalysisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Contra_AnalysisTableAdapter As DorviRia.DataSetTransactionsTableAdapters.Contra_AnalysisTableAdapter
    Friend WithEvents ContraLastYearAnalysisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Contra_Last_Year_AnalysisTableAdapter As DorviRia.DataSetTransactionsTableAdapters.Contra_Last_Year_AnalysisTableAdapter
    Friend WithEvents ContraPrePaymentsAnalysisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Contra_PrePayments_AnalysisTableAdapter As DorviRia.DataSetTransactionsTableAdapters.Contra_PrePayments_AnalysisTableAdapter
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ComboBoxTransactionKey As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxBankNumber As System.Windows.Forms.TextBox
    Friend WithEvents ClassDataGridView1 As DorviRia.classDataGridView
    Friend WithEvents ClassDataGridView2 As DorviRia.classDataGridView
    Friend WithEvents ClassDataGridView3 As DorviRia.classDataGridView
    Friend WithEvents ClassDataGridView6 As DorviRia.classDataGridView
    Friend WithEvents ClassDataGridView4 As DorviRia.classDataGridView
    Friend WithEvents ClassDataGridView5 As DorviRia.classDataGridView
    Friend WithEvents ComboBoxNameCode As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePickerDateReconcilled As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
