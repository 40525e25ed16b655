Partial Class frmTransactions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransactions))
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonNew = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonPrevious = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DateTimePickerDateReconcilled = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxBankNumber = New System.Windows.Forms.TextBox()
        Me.ComboBoxTransactionKey = New System.Windows.Forms.ComboBox()
        Me.TextBoxPeriod = New System.Windows.Forms.TextBox()
        Me.ButtonAddName = New System.Windows.Forms.Button()
        Me.ComboBoxStatus = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxChequeNumber = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxName = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPeriod = New System.Windows.Forms.ComboBox()
        Me.DateTimePickerDate = New System.Windows.Forms.DateTimePicker()
        Me.ComboBoxTransactionNumber = New System.Windows.Forms.ComboBox()
        Me.TextBoxCashValue = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxBankValue = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxContraValue = New System.Windows.Forms.TextBox()
        Me.TextBoxDescription = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxNameCode = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBoxSuspended = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated12 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod12 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod12 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated11 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod11 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod11 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated10 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod10 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod10 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated9 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod9 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod9 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated8 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod8 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod8 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated7 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod7 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod7 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated6 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod6 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod6 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated5 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod5 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod5 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated4 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod4 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod4 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated3 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod3 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod3 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod2 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxActivated1 = New System.Windows.Forms.TextBox()
        Me.TextBoxPeriod1 = New System.Windows.Forms.TextBox()
        Me.CheckBoxPeriod1 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DateTimePickerEndDate = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimePickerStartDate = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxScheduledNumber = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ClassDataGridView1 = New DorviRia.classDataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainAnalysisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetTransactions = New DorviRia.DataSetTransactions()
        Me.ClassDataGridView2 = New DorviRia.classDataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainLastYearAnalysisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxMainToAnalyse = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxMainAmount = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButtonMainPrePayment = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMainLastYear = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMainAnalysis = New System.Windows.Forms.RadioButton()
        Me.TextBoxAnalysisNumber = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ClassDataGridView3 = New DorviRia.classDataGridView()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainPrePaymentsAnalysisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ClassDataGridView4 = New DorviRia.classDataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContraAnalysisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxContraToAnalyse = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxContraAmount = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButtonContraPrePayment = New System.Windows.Forms.RadioButton()
        Me.RadioButtonContraLastYear = New System.Windows.Forms.RadioButton()
        Me.RadioButtonContraAnalysis = New System.Windows.Forms.RadioButton()
        Me.TextBoxContraNumber = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ClassDataGridView5 = New DorviRia.classDataGridView()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContraLastYearAnalysisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClassDataGridView6 = New DorviRia.classDataGridView()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContraPrePaymentsAnalysisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Main_AnalysisTableAdapter = New DorviRia.DataSetTransactionsTableAdapters.Main_AnalysisTableAdapter()
        Me.Main_Last_Year_AnalysisTableAdapter = New DorviRia.DataSetTransactionsTableAdapters.Main_Last_Year_AnalysisTableAdapter()
        Me.Main_PrePayments_AnalysisTableAdapter = New DorviRia.DataSetTransactionsTableAdapters.Main_PrePayments_AnalysisTableAdapter()
        Me.Contra_AnalysisTableAdapter = New DorviRia.DataSetTransactionsTableAdapters.Contra_AnalysisTableAdapter()
        Me.Contra_Last_Year_AnalysisTableAdapter = New DorviRia.DataSetTransactionsTableAdapters.Contra_Last_Year_AnalysisTableAdapter()
        Me.Contra_PrePayments_AnalysisTableAdapter = New DorviRia.DataSetTransactionsTableAdapters.Contra_PrePayments_AnalysisTableAdapter()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.ClassDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainAnalysisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainLastYearAnalysisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.ClassDataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPrePaymentsAnalysisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.ClassDataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContraAnalysisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ClassDataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContraLastYearAnalysisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassDataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContraPrePaymentsAnalysisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonExit.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonExit.Location = New System.Drawing.Point(415, 387)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonExit.Size = New System.Drawing.Size(56, 28)
        Me.ButtonExit.TabIndex = 106
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'ButtonNext
        '
        Me.ButtonNext.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonNext.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonNext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonNext.Location = New System.Drawing.Point(291, 387)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonNext.Size = New System.Drawing.Size(56, 28)
        Me.ButtonNext.TabIndex = 104
        Me.ButtonNext.Text = "N&ext"
        Me.ButtonNext.UseVisualStyleBackColor = False
        '
        'ButtonFind
        '
        Me.ButtonFind.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonFind.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonFind.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonFind.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFind.Location = New System.Drawing.Point(231, 387)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonFind.Size = New System.Drawing.Size(56, 28)
        Me.ButtonFind.TabIndex = 103
        Me.ButtonFind.Text = "&Find"
        Me.ButtonFind.UseVisualStyleBackColor = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonDelete.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDelete.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDelete.Location = New System.Drawing.Point(171, 387)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDelete.Size = New System.Drawing.Size(56, 28)
        Me.ButtonDelete.TabIndex = 102
        Me.ButtonDelete.Text = "&Delete"
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'ButtonNew
        '
        Me.ButtonNew.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonNew.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonNew.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonNew.Location = New System.Drawing.Point(111, 387)
        Me.ButtonNew.Name = "ButtonNew"
        Me.ButtonNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonNew.Size = New System.Drawing.Size(56, 28)
        Me.ButtonNew.TabIndex = 101
        Me.ButtonNew.Text = "&New"
        Me.ButtonNew.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonSave.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSave.Location = New System.Drawing.Point(52, 387)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSave.Size = New System.Drawing.Size(56, 28)
        Me.ButtonSave.TabIndex = 100
        Me.ButtonSave.Text = "&Save"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonHelp.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHelp.Location = New System.Drawing.Point(476, 387)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHelp.Size = New System.Drawing.Size(56, 28)
        Me.ButtonHelp.TabIndex = 107
        Me.ButtonHelp.Text = "&Help"
        Me.ButtonHelp.UseVisualStyleBackColor = False
        '
        'ButtonPrevious
        '
        Me.ButtonPrevious.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonPrevious.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPrevious.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPrevious.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrevious.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPrevious.Location = New System.Drawing.Point(351, 387)
        Me.ButtonPrevious.Name = "ButtonPrevious"
        Me.ButtonPrevious.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPrevious.Size = New System.Drawing.Size(60, 28)
        Me.ButtonPrevious.TabIndex = 105
        Me.ButtonPrevious.Text = "Pre&vious"
        Me.ButtonPrevious.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(556, 369)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.DateTimePickerDateReconcilled)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.TextBoxBankNumber)
        Me.TabPage1.Controls.Add(Me.ComboBoxTransactionKey)
        Me.TabPage1.Controls.Add(Me.TextBoxPeriod)
        Me.TabPage1.Controls.Add(Me.ButtonAddName)
        Me.TabPage1.Controls.Add(Me.ComboBoxStatus)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.TextBoxChequeNumber)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.ComboBoxName)
        Me.TabPage1.Controls.Add(Me.ComboBoxPeriod)
        Me.TabPage1.Controls.Add(Me.DateTimePickerDate)
        Me.TabPage1.Controls.Add(Me.ComboBoxTransactionNumber)
        Me.TabPage1.Controls.Add(Me.TextBoxCashValue)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBoxBankValue)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBoxContraValue)
        Me.TabPage1.Controls.Add(Me.TextBoxDescription)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ComboBoxNameCode)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(548, 343)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "&Transaction"
        '
        'DateTimePickerDateReconcilled
        '
        Me.DateTimePickerDateReconcilled.CustomFormat = ""
        Me.DateTimePickerDateReconcilled.Enabled = False
        Me.DateTimePickerDateReconcilled.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerDateReconcilled.Location = New System.Drawing.Point(127, 280)
        Me.DateTimePickerDateReconcilled.Name = "DateTimePickerDateReconcilled"
        Me.DateTimePickerDateReconcilled.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerDateReconcilled.TabIndex = 27
        Me.DateTimePickerDateReconcilled.Value = New Date(2006, 3, 9, 0, 0, 0, 0)
        Me.DateTimePickerDateReconcilled.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Enabled = False
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(24, 284)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 13)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "Reconcilled:"
        Me.Label23.Visible = False
        '
        'TextBoxBankNumber
        '
        Me.TextBoxBankNumber.Location = New System.Drawing.Point(239, 46)
        Me.TextBoxBankNumber.Name = "TextBoxBankNumber"
        Me.TextBoxBankNumber.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxBankNumber.TabIndex = 6
        Me.TextBoxBankNumber.Visible = False
        '
        'ComboBoxTransactionKey
        '
        Me.ComboBoxTransactionKey.FormattingEnabled = True
        Me.ComboBoxTransactionKey.Location = New System.Drawing.Point(239, 21)
        Me.ComboBoxTransactionKey.Name = "ComboBoxTransactionKey"
        Me.ComboBoxTransactionKey.Size = New System.Drawing.Size(85, 21)
        Me.ComboBoxTransactionKey.TabIndex = 3
        Me.ComboBoxTransactionKey.Visible = False
        '
        'TextBoxPeriod
        '
        Me.TextBoxPeriod.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxPeriod.Enabled = False
        Me.TextBoxPeriod.Location = New System.Drawing.Point(127, 72)
        Me.TextBoxPeriod.Name = "TextBoxPeriod"
        Me.TextBoxPeriod.Size = New System.Drawing.Size(134, 20)
        Me.TextBoxPeriod.TabIndex = 8
        Me.TextBoxPeriod.Text = "As per scheduling:"
        Me.TextBoxPeriod.Visible = False
        '
        'ButtonAddName
        '
        Me.ButtonAddName.Location = New System.Drawing.Point(355, 99)
        Me.ButtonAddName.Name = "ButtonAddName"
        Me.ButtonAddName.Size = New System.Drawing.Size(39, 21)
        Me.ButtonAddName.TabIndex = 13
        Me.ButtonAddName.Text = "Add:"
        Me.ButtonAddName.UseVisualStyleBackColor = True
        '
        'ComboBoxStatus
        '
        Me.ComboBoxStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStatus.Enabled = False
        Me.ComboBoxStatus.FormattingEnabled = True
        Me.ComboBoxStatus.Items.AddRange(New Object() {"UnReconciled", "Reconciled", "Vatted", "Both"})
        Me.ComboBoxStatus.Location = New System.Drawing.Point(127, 253)
        Me.ComboBoxStatus.Name = "ComboBoxStatus"
        Me.ComboBoxStatus.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxStatus.TabIndex = 25
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(24, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Status:"
        '
        'TextBoxChequeNumber
        '
        Me.TextBoxChequeNumber.Location = New System.Drawing.Point(127, 227)
        Me.TextBoxChequeNumber.Name = "TextBoxChequeNumber"
        Me.TextBoxChequeNumber.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxChequeNumber.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(24, 230)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Cheque/Ref No:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(24, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Bank:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(24, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Cash:"
        '
        'ComboBoxName
        '
        Me.ComboBoxName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxName.FormattingEnabled = True
        Me.ComboBoxName.Items.AddRange(New Object() {"(None)"})
        Me.ComboBoxName.Location = New System.Drawing.Point(127, 99)
        Me.ComboBoxName.Name = "ComboBoxName"
        Me.ComboBoxName.Size = New System.Drawing.Size(224, 21)
        Me.ComboBoxName.Sorted = True
        Me.ComboBoxName.TabIndex = 12
        '
        'ComboBoxPeriod
        '
        Me.ComboBoxPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPeriod.FormattingEnabled = True
        Me.ComboBoxPeriod.Location = New System.Drawing.Point(127, 72)
        Me.ComboBoxPeriod.Name = "ComboBoxPeriod"
        Me.ComboBoxPeriod.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxPeriod.TabIndex = 9
        '
        'DateTimePickerDate
        '
        Me.DateTimePickerDate.CustomFormat = ""
        Me.DateTimePickerDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerDate.Location = New System.Drawing.Point(127, 46)
        Me.DateTimePickerDate.Name = "DateTimePickerDate"
        Me.DateTimePickerDate.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerDate.TabIndex = 5
        Me.DateTimePickerDate.Value = New Date(2006, 3, 9, 0, 0, 0, 0)
        '
        'ComboBoxTransactionNumber
        '
        Me.ComboBoxTransactionNumber.FormattingEnabled = True
        Me.ComboBoxTransactionNumber.Location = New System.Drawing.Point(127, 21)
        Me.ComboBoxTransactionNumber.Name = "ComboBoxTransactionNumber"
        Me.ComboBoxTransactionNumber.Size = New System.Drawing.Size(85, 21)
        Me.ComboBoxTransactionNumber.TabIndex = 2
        '
        'TextBoxCashValue
        '
        Me.TextBoxCashValue.Location = New System.Drawing.Point(127, 177)
        Me.TextBoxCashValue.Name = "TextBoxCashValue"
        Me.TextBoxCashValue.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxCashValue.TabIndex = 19
        Me.TextBoxCashValue.Tag = "Cash Value"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(24, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Description:"
        '
        'TextBoxBankValue
        '
        Me.TextBoxBankValue.Location = New System.Drawing.Point(127, 201)
        Me.TextBoxBankValue.Name = "TextBoxBankValue"
        Me.TextBoxBankValue.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxBankValue.TabIndex = 21
        Me.TextBoxBankValue.Tag = "Bank Value"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(24, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Contra:"
        '
        'TextBoxContraValue
        '
        Me.TextBoxContraValue.Location = New System.Drawing.Point(127, 152)
        Me.TextBoxContraValue.Name = "TextBoxContraValue"
        Me.TextBoxContraValue.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxContraValue.TabIndex = 17
        Me.TextBoxContraValue.Tag = "Contra Value"
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.Location = New System.Drawing.Point(127, 126)
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.Size = New System.Drawing.Size(224, 20)
        Me.TextBoxDescription.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(24, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(24, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Period:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(24, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Date:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Number:"
        '
        'ComboBoxNameCode
        '
        Me.ComboBoxNameCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNameCode.FormattingEnabled = True
        Me.ComboBoxNameCode.Items.AddRange(New Object() {"0"})
        Me.ComboBoxNameCode.Location = New System.Drawing.Point(127, 99)
        Me.ComboBoxNameCode.Name = "ComboBoxNameCode"
        Me.ComboBoxNameCode.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxNameCode.TabIndex = 11
        Me.ComboBoxNameCode.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.CheckBoxSuspended)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated12)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod12)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod12)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated11)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod11)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod11)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated10)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod10)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod10)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated9)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod9)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod9)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated8)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod8)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod8)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated7)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod7)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod7)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated6)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod6)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod6)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated5)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod5)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod5)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated4)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod4)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod4)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated3)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod3)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod3)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated2)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod2)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod2)
        Me.TabPage2.Controls.Add(Me.TextBoxActivated1)
        Me.TabPage2.Controls.Add(Me.TextBoxPeriod1)
        Me.TabPage2.Controls.Add(Me.CheckBoxPeriod1)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.DateTimePickerEndDate)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.DateTimePickerStartDate)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.TextBoxScheduledNumber)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(548, 343)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Sched&uling"
        '
        'CheckBoxSuspended
        '
        Me.CheckBoxSuspended.AutoSize = True
        Me.CheckBoxSuspended.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxSuspended.Location = New System.Drawing.Point(27, 186)
        Me.CheckBoxSuspended.Name = "CheckBoxSuspended"
        Me.CheckBoxSuspended.Size = New System.Drawing.Size(113, 17)
        Me.CheckBoxSuspended.TabIndex = 71
        Me.CheckBoxSuspended.Text = "Suspended:          "
        Me.CheckBoxSuspended.UseVisualStyleBackColor = True
        '
        'TextBoxActivated12
        '
        Me.TextBoxActivated12.Location = New System.Drawing.Point(427, 156)
        Me.TextBoxActivated12.Name = "TextBoxActivated12"
        Me.TextBoxActivated12.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated12.TabIndex = 70
        Me.TextBoxActivated12.Visible = False
        '
        'TextBoxPeriod12
        '
        Me.TextBoxPeriod12.Enabled = False
        Me.TextBoxPeriod12.Location = New System.Drawing.Point(390, 156)
        Me.TextBoxPeriod12.Name = "TextBoxPeriod12"
        Me.TextBoxPeriod12.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod12.TabIndex = 69
        Me.TextBoxPeriod12.Tag = "Day"
        '
        'CheckBoxPeriod12
        '
        Me.CheckBoxPeriod12.AutoSize = True
        Me.CheckBoxPeriod12.Location = New System.Drawing.Point(343, 158)
        Me.CheckBoxPeriod12.Name = "CheckBoxPeriod12"
        Me.CheckBoxPeriod12.Size = New System.Drawing.Size(49, 17)
        Me.CheckBoxPeriod12.TabIndex = 68
        Me.CheckBoxPeriod12.Text = "Dec:"
        Me.CheckBoxPeriod12.UseVisualStyleBackColor = True
        '
        'TextBoxActivated11
        '
        Me.TextBoxActivated11.Location = New System.Drawing.Point(319, 156)
        Me.TextBoxActivated11.Name = "TextBoxActivated11"
        Me.TextBoxActivated11.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated11.TabIndex = 67
        Me.TextBoxActivated11.Visible = False
        '
        'TextBoxPeriod11
        '
        Me.TextBoxPeriod11.Enabled = False
        Me.TextBoxPeriod11.Location = New System.Drawing.Point(282, 156)
        Me.TextBoxPeriod11.Name = "TextBoxPeriod11"
        Me.TextBoxPeriod11.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod11.TabIndex = 66
        Me.TextBoxPeriod11.Tag = "Day"
        '
        'CheckBoxPeriod11
        '
        Me.CheckBoxPeriod11.AutoSize = True
        Me.CheckBoxPeriod11.Location = New System.Drawing.Point(234, 158)
        Me.CheckBoxPeriod11.Name = "CheckBoxPeriod11"
        Me.CheckBoxPeriod11.Size = New System.Drawing.Size(49, 17)
        Me.CheckBoxPeriod11.TabIndex = 65
        Me.CheckBoxPeriod11.Text = "Nov:"
        Me.CheckBoxPeriod11.UseVisualStyleBackColor = True
        '
        'TextBoxActivated10
        '
        Me.TextBoxActivated10.Location = New System.Drawing.Point(211, 156)
        Me.TextBoxActivated10.Name = "TextBoxActivated10"
        Me.TextBoxActivated10.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated10.TabIndex = 64
        Me.TextBoxActivated10.Visible = False
        '
        'TextBoxPeriod10
        '
        Me.TextBoxPeriod10.Enabled = False
        Me.TextBoxPeriod10.Location = New System.Drawing.Point(174, 156)
        Me.TextBoxPeriod10.Name = "TextBoxPeriod10"
        Me.TextBoxPeriod10.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod10.TabIndex = 63
        Me.TextBoxPeriod10.Tag = "Day"
        '
        'CheckBoxPeriod10
        '
        Me.CheckBoxPeriod10.AutoSize = True
        Me.CheckBoxPeriod10.Location = New System.Drawing.Point(127, 158)
        Me.CheckBoxPeriod10.Name = "CheckBoxPeriod10"
        Me.CheckBoxPeriod10.Size = New System.Drawing.Size(46, 17)
        Me.CheckBoxPeriod10.TabIndex = 62
        Me.CheckBoxPeriod10.Text = "Oct:"
        Me.CheckBoxPeriod10.UseVisualStyleBackColor = True
        '
        'TextBoxActivated9
        '
        Me.TextBoxActivated9.Location = New System.Drawing.Point(427, 129)
        Me.TextBoxActivated9.Name = "TextBoxActivated9"
        Me.TextBoxActivated9.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated9.TabIndex = 61
        Me.TextBoxActivated9.Visible = False
        '
        'TextBoxPeriod9
        '
        Me.TextBoxPeriod9.Enabled = False
        Me.TextBoxPeriod9.Location = New System.Drawing.Point(390, 129)
        Me.TextBoxPeriod9.Name = "TextBoxPeriod9"
        Me.TextBoxPeriod9.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod9.TabIndex = 60
        Me.TextBoxPeriod9.Tag = "Day"
        '
        'CheckBoxPeriod9
        '
        Me.CheckBoxPeriod9.AutoSize = True
        Me.CheckBoxPeriod9.Location = New System.Drawing.Point(343, 130)
        Me.CheckBoxPeriod9.Name = "CheckBoxPeriod9"
        Me.CheckBoxPeriod9.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxPeriod9.TabIndex = 59
        Me.CheckBoxPeriod9.Text = "Sep:"
        Me.CheckBoxPeriod9.UseVisualStyleBackColor = True
        '
        'TextBoxActivated8
        '
        Me.TextBoxActivated8.Location = New System.Drawing.Point(319, 129)
        Me.TextBoxActivated8.Name = "TextBoxActivated8"
        Me.TextBoxActivated8.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated8.TabIndex = 58
        Me.TextBoxActivated8.Visible = False
        '
        'TextBoxPeriod8
        '
        Me.TextBoxPeriod8.Enabled = False
        Me.TextBoxPeriod8.Location = New System.Drawing.Point(282, 128)
        Me.TextBoxPeriod8.Name = "TextBoxPeriod8"
        Me.TextBoxPeriod8.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod8.TabIndex = 57
        Me.TextBoxPeriod8.Tag = "Day"
        '
        'CheckBoxPeriod8
        '
        Me.CheckBoxPeriod8.AutoSize = True
        Me.CheckBoxPeriod8.Location = New System.Drawing.Point(234, 130)
        Me.CheckBoxPeriod8.Name = "CheckBoxPeriod8"
        Me.CheckBoxPeriod8.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxPeriod8.TabIndex = 56
        Me.CheckBoxPeriod8.Text = "Aug:"
        Me.CheckBoxPeriod8.UseVisualStyleBackColor = True
        '
        'TextBoxActivated7
        '
        Me.TextBoxActivated7.Location = New System.Drawing.Point(211, 129)
        Me.TextBoxActivated7.Name = "TextBoxActivated7"
        Me.TextBoxActivated7.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated7.TabIndex = 55
        Me.TextBoxActivated7.Visible = False
        '
        'TextBoxPeriod7
        '
        Me.TextBoxPeriod7.Enabled = False
        Me.TextBoxPeriod7.Location = New System.Drawing.Point(174, 128)
        Me.TextBoxPeriod7.Name = "TextBoxPeriod7"
        Me.TextBoxPeriod7.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod7.TabIndex = 54
        Me.TextBoxPeriod7.Tag = "Day"
        '
        'CheckBoxPeriod7
        '
        Me.CheckBoxPeriod7.AutoSize = True
        Me.CheckBoxPeriod7.Location = New System.Drawing.Point(127, 130)
        Me.CheckBoxPeriod7.Name = "CheckBoxPeriod7"
        Me.CheckBoxPeriod7.Size = New System.Drawing.Size(42, 17)
        Me.CheckBoxPeriod7.TabIndex = 53
        Me.CheckBoxPeriod7.Text = "Jul:"
        Me.CheckBoxPeriod7.UseVisualStyleBackColor = True
        '
        'TextBoxActivated6
        '
        Me.TextBoxActivated6.Location = New System.Drawing.Point(427, 99)
        Me.TextBoxActivated6.Name = "TextBoxActivated6"
        Me.TextBoxActivated6.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated6.TabIndex = 52
        Me.TextBoxActivated6.Visible = False
        '
        'TextBoxPeriod6
        '
        Me.TextBoxPeriod6.Enabled = False
        Me.TextBoxPeriod6.Location = New System.Drawing.Point(390, 99)
        Me.TextBoxPeriod6.Name = "TextBoxPeriod6"
        Me.TextBoxPeriod6.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod6.TabIndex = 51
        Me.TextBoxPeriod6.Tag = "Day"
        '
        'CheckBoxPeriod6
        '
        Me.CheckBoxPeriod6.AutoSize = True
        Me.CheckBoxPeriod6.Location = New System.Drawing.Point(343, 101)
        Me.CheckBoxPeriod6.Name = "CheckBoxPeriod6"
        Me.CheckBoxPeriod6.Size = New System.Drawing.Size(46, 17)
        Me.CheckBoxPeriod6.TabIndex = 50
        Me.CheckBoxPeriod6.Text = "Jun:"
        Me.CheckBoxPeriod6.UseVisualStyleBackColor = True
        '
        'TextBoxActivated5
        '
        Me.TextBoxActivated5.Location = New System.Drawing.Point(319, 99)
        Me.TextBoxActivated5.Name = "TextBoxActivated5"
        Me.TextBoxActivated5.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated5.TabIndex = 49
        Me.TextBoxActivated5.Visible = False
        '
        'TextBoxPeriod5
        '
        Me.TextBoxPeriod5.Enabled = False
        Me.TextBoxPeriod5.Location = New System.Drawing.Point(282, 100)
        Me.TextBoxPeriod5.Name = "TextBoxPeriod5"
        Me.TextBoxPeriod5.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod5.TabIndex = 48
        Me.TextBoxPeriod5.Tag = "Day"
        '
        'CheckBoxPeriod5
        '
        Me.CheckBoxPeriod5.AutoSize = True
        Me.CheckBoxPeriod5.Location = New System.Drawing.Point(235, 102)
        Me.CheckBoxPeriod5.Name = "CheckBoxPeriod5"
        Me.CheckBoxPeriod5.Size = New System.Drawing.Size(49, 17)
        Me.CheckBoxPeriod5.TabIndex = 47
        Me.CheckBoxPeriod5.Text = "May:"
        Me.CheckBoxPeriod5.UseVisualStyleBackColor = True
        '
        'TextBoxActivated4
        '
        Me.TextBoxActivated4.Location = New System.Drawing.Point(211, 99)
        Me.TextBoxActivated4.Name = "TextBoxActivated4"
        Me.TextBoxActivated4.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated4.TabIndex = 46
        Me.TextBoxActivated4.Visible = False
        '
        'TextBoxPeriod4
        '
        Me.TextBoxPeriod4.Enabled = False
        Me.TextBoxPeriod4.Location = New System.Drawing.Point(174, 100)
        Me.TextBoxPeriod4.Name = "TextBoxPeriod4"
        Me.TextBoxPeriod4.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod4.TabIndex = 45
        Me.TextBoxPeriod4.Tag = "Day"
        '
        'CheckBoxPeriod4
        '
        Me.CheckBoxPeriod4.AutoSize = True
        Me.CheckBoxPeriod4.Location = New System.Drawing.Point(127, 102)
        Me.CheckBoxPeriod4.Name = "CheckBoxPeriod4"
        Me.CheckBoxPeriod4.Size = New System.Drawing.Size(45, 17)
        Me.CheckBoxPeriod4.TabIndex = 44
        Me.CheckBoxPeriod4.Text = "Apr:"
        Me.CheckBoxPeriod4.UseVisualStyleBackColor = True
        '
        'TextBoxActivated3
        '
        Me.TextBoxActivated3.Location = New System.Drawing.Point(427, 71)
        Me.TextBoxActivated3.Name = "TextBoxActivated3"
        Me.TextBoxActivated3.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated3.TabIndex = 43
        Me.TextBoxActivated3.Visible = False
        '
        'TextBoxPeriod3
        '
        Me.TextBoxPeriod3.Enabled = False
        Me.TextBoxPeriod3.Location = New System.Drawing.Point(390, 71)
        Me.TextBoxPeriod3.Name = "TextBoxPeriod3"
        Me.TextBoxPeriod3.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod3.TabIndex = 42
        Me.TextBoxPeriod3.Tag = "Day"
        '
        'CheckBoxPeriod3
        '
        Me.CheckBoxPeriod3.AutoSize = True
        Me.CheckBoxPeriod3.Location = New System.Drawing.Point(343, 74)
        Me.CheckBoxPeriod3.Name = "CheckBoxPeriod3"
        Me.CheckBoxPeriod3.Size = New System.Drawing.Size(47, 17)
        Me.CheckBoxPeriod3.TabIndex = 41
        Me.CheckBoxPeriod3.Text = "Mar:"
        Me.CheckBoxPeriod3.UseVisualStyleBackColor = True
        '
        'TextBoxActivated2
        '
        Me.TextBoxActivated2.Location = New System.Drawing.Point(319, 71)
        Me.TextBoxActivated2.Name = "TextBoxActivated2"
        Me.TextBoxActivated2.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated2.TabIndex = 40
        Me.TextBoxActivated2.Visible = False
        '
        'TextBoxPeriod2
        '
        Me.TextBoxPeriod2.Enabled = False
        Me.TextBoxPeriod2.Location = New System.Drawing.Point(282, 71)
        Me.TextBoxPeriod2.Name = "TextBoxPeriod2"
        Me.TextBoxPeriod2.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod2.TabIndex = 39
        Me.TextBoxPeriod2.Tag = "Day"
        '
        'CheckBoxPeriod2
        '
        Me.CheckBoxPeriod2.AutoSize = True
        Me.CheckBoxPeriod2.Location = New System.Drawing.Point(235, 74)
        Me.CheckBoxPeriod2.Name = "CheckBoxPeriod2"
        Me.CheckBoxPeriod2.Size = New System.Drawing.Size(47, 17)
        Me.CheckBoxPeriod2.TabIndex = 38
        Me.CheckBoxPeriod2.Text = "Feb:"
        Me.CheckBoxPeriod2.UseVisualStyleBackColor = True
        '
        'TextBoxActivated1
        '
        Me.TextBoxActivated1.Location = New System.Drawing.Point(211, 71)
        Me.TextBoxActivated1.Name = "TextBoxActivated1"
        Me.TextBoxActivated1.Size = New System.Drawing.Size(11, 20)
        Me.TextBoxActivated1.TabIndex = 37
        Me.TextBoxActivated1.Visible = False
        '
        'TextBoxPeriod1
        '
        Me.TextBoxPeriod1.Enabled = False
        Me.TextBoxPeriod1.Location = New System.Drawing.Point(174, 71)
        Me.TextBoxPeriod1.Name = "TextBoxPeriod1"
        Me.TextBoxPeriod1.Size = New System.Drawing.Size(31, 20)
        Me.TextBoxPeriod1.TabIndex = 36
        Me.TextBoxPeriod1.Tag = "Day"
        '
        'CheckBoxPeriod1
        '
        Me.CheckBoxPeriod1.AutoSize = True
        Me.CheckBoxPeriod1.Location = New System.Drawing.Point(127, 74)
        Me.CheckBoxPeriod1.Name = "CheckBoxPeriod1"
        Me.CheckBoxPeriod1.Size = New System.Drawing.Size(46, 17)
        Me.CheckBoxPeriod1.TabIndex = 35
        Me.CheckBoxPeriod1.Text = "Jan:"
        Me.CheckBoxPeriod1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(24, 74)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Periods:"
        '
        'DateTimePickerEndDate
        '
        Me.DateTimePickerEndDate.CustomFormat = ""
        Me.DateTimePickerEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEndDate.Location = New System.Drawing.Point(343, 46)
        Me.DateTimePickerEndDate.Name = "DateTimePickerEndDate"
        Me.DateTimePickerEndDate.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerEndDate.TabIndex = 33
        Me.DateTimePickerEndDate.Value = New Date(2006, 3, 9, 0, 0, 0, 0)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(258, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "End Date:"
        '
        'DateTimePickerStartDate
        '
        Me.DateTimePickerStartDate.CustomFormat = ""
        Me.DateTimePickerStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerStartDate.Location = New System.Drawing.Point(127, 46)
        Me.DateTimePickerStartDate.Name = "DateTimePickerStartDate"
        Me.DateTimePickerStartDate.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerStartDate.TabIndex = 31
        Me.DateTimePickerStartDate.Value = New Date(2006, 3, 9, 0, 0, 0, 0)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(24, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Start Date:"
        '
        'TextBoxScheduledNumber
        '
        Me.TextBoxScheduledNumber.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxScheduledNumber.Enabled = False
        Me.TextBoxScheduledNumber.Location = New System.Drawing.Point(127, 21)
        Me.TextBoxScheduledNumber.Name = "TextBoxScheduledNumber"
        Me.TextBoxScheduledNumber.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxScheduledNumber.TabIndex = 29
        Me.TextBoxScheduledNumber.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(24, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Number:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.ClassDataGridView1)
        Me.TabPage3.Controls.Add(Me.ClassDataGridView2)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.TextBoxMainToAnalyse)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.TextBoxMainAmount)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.TextBoxAnalysisNumber)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.ClassDataGridView3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(548, 343)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "&Analysis"
        '
        'ClassDataGridView1
        '
        Me.ClassDataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClassDataGridView1.AutoGenerateColumns = False
        Me.ClassDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClassDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.ClassDataGridView1.DataSource = Me.MainAnalysisBindingSource
        Me.ClassDataGridView1.Location = New System.Drawing.Point(14, 104)
        Me.ClassDataGridView1.Name = "ClassDataGridView1"
        Me.ClassDataGridView1.RowHeadersWidth = 25
        Me.ClassDataGridView1.Size = New System.Drawing.Size(517, 222)
        Me.ClassDataGridView1.TabIndex = 83
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Analysis Code"
        DataGridViewCellStyle22.NullValue = " "
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Sub Code"
        DataGridViewCellStyle23.NullValue = " "
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn2.HeaderText = "Sub"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Desc"
        DataGridViewCellStyle24.NullValue = " "
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 32
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Transaction Number"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Transaction Number"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Sub Type"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Sub Type"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Sequence"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Sequence"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Action Year"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Quantity"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "####.000"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn10.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Value"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "####.00"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn11.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'MainAnalysisBindingSource
        '
        Me.MainAnalysisBindingSource.DataMember = "Main Analysis"
        Me.MainAnalysisBindingSource.DataSource = Me.DataSetTransactions
        '
        'DataSetTransactions
        '
        Me.DataSetTransactions.DataSetName = "DataSetTransactions"
        Me.DataSetTransactions.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClassDataGridView2
        '
        Me.ClassDataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClassDataGridView2.AutoGenerateColumns = False
        Me.ClassDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClassDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.ClassDataGridView2.DataSource = Me.MainLastYearAnalysisBindingSource
        Me.ClassDataGridView2.Location = New System.Drawing.Point(14, 104)
        Me.ClassDataGridView2.Name = "ClassDataGridView2"
        Me.ClassDataGridView2.RowHeadersWidth = 25
        Me.ClassDataGridView2.Size = New System.Drawing.Size(517, 222)
        Me.ClassDataGridView2.TabIndex = 84
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Analysis Code"
        DataGridViewCellStyle27.NullValue = " "
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn12.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 60
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Sub Code"
        DataGridViewCellStyle1.NullValue = " "
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn13.HeaderText = "Sub"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 60
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Desc"
        DataGridViewCellStyle2.NullValue = " "
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn14.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 32
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 200
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Transaction Number"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Transaction Number"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Sub Type"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Sub Type"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Sequence"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Sequence"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Action Year"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 60
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Quantity"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "####.000"
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn21.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 60
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Value"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "####.00"
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn22.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'MainLastYearAnalysisBindingSource
        '
        Me.MainLastYearAnalysisBindingSource.DataMember = "Main Last Year Analysis"
        Me.MainLastYearAnalysisBindingSource.DataSource = Me.DataSetTransactions
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(274, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 13)
        Me.Label18.TabIndex = 81
        Me.Label18.Text = "To Analyse:"
        '
        'TextBoxMainToAnalyse
        '
        Me.TextBoxMainToAnalyse.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMainToAnalyse.Location = New System.Drawing.Point(376, 74)
        Me.TextBoxMainToAnalyse.Name = "TextBoxMainToAnalyse"
        Me.TextBoxMainToAnalyse.ReadOnly = True
        Me.TextBoxMainToAnalyse.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxMainToAnalyse.TabIndex = 82
        Me.TextBoxMainToAnalyse.TabStop = False
        Me.TextBoxMainToAnalyse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(24, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 79
        Me.Label17.Text = "Amount:"
        '
        'TextBoxMainAmount
        '
        Me.TextBoxMainAmount.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMainAmount.Location = New System.Drawing.Point(127, 74)
        Me.TextBoxMainAmount.Name = "TextBoxMainAmount"
        Me.TextBoxMainAmount.ReadOnly = True
        Me.TextBoxMainAmount.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxMainAmount.TabIndex = 80
        Me.TextBoxMainAmount.TabStop = False
        Me.TextBoxMainAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(24, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "Type:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadioButtonMainPrePayment)
        Me.Panel2.Controls.Add(Me.RadioButtonMainLastYear)
        Me.Panel2.Controls.Add(Me.RadioButtonMainAnalysis)
        Me.Panel2.Location = New System.Drawing.Point(110, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(298, 27)
        Me.Panel2.TabIndex = 75
        '
        'RadioButtonMainPrePayment
        '
        Me.RadioButtonMainPrePayment.AutoSize = True
        Me.RadioButtonMainPrePayment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonMainPrePayment.Location = New System.Drawing.Point(188, 4)
        Me.RadioButtonMainPrePayment.Name = "RadioButtonMainPrePayment"
        Me.RadioButtonMainPrePayment.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonMainPrePayment.TabIndex = 78
        Me.RadioButtonMainPrePayment.Text = "Pre-Payment:"
        Me.RadioButtonMainPrePayment.UseVisualStyleBackColor = True
        '
        'RadioButtonMainLastYear
        '
        Me.RadioButtonMainLastYear.AutoSize = True
        Me.RadioButtonMainLastYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonMainLastYear.Location = New System.Drawing.Point(93, 4)
        Me.RadioButtonMainLastYear.Name = "RadioButtonMainLastYear"
        Me.RadioButtonMainLastYear.Size = New System.Drawing.Size(73, 17)
        Me.RadioButtonMainLastYear.TabIndex = 77
        Me.RadioButtonMainLastYear.Text = "Last Year:"
        Me.RadioButtonMainLastYear.UseVisualStyleBackColor = True
        '
        'RadioButtonMainAnalysis
        '
        Me.RadioButtonMainAnalysis.AutoSize = True
        Me.RadioButtonMainAnalysis.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonMainAnalysis.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonMainAnalysis.Name = "RadioButtonMainAnalysis"
        Me.RadioButtonMainAnalysis.Size = New System.Drawing.Size(66, 17)
        Me.RadioButtonMainAnalysis.TabIndex = 76
        Me.RadioButtonMainAnalysis.Text = "Analysis:"
        Me.RadioButtonMainAnalysis.UseVisualStyleBackColor = True
        '
        'TextBoxAnalysisNumber
        '
        Me.TextBoxAnalysisNumber.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxAnalysisNumber.Enabled = False
        Me.TextBoxAnalysisNumber.Location = New System.Drawing.Point(127, 21)
        Me.TextBoxAnalysisNumber.Name = "TextBoxAnalysisNumber"
        Me.TextBoxAnalysisNumber.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxAnalysisNumber.TabIndex = 73
        Me.TextBoxAnalysisNumber.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(24, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 72
        Me.Label15.Text = "Number:"
        '
        'ClassDataGridView3
        '
        Me.ClassDataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClassDataGridView3.AutoGenerateColumns = False
        Me.ClassDataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClassDataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33})
        Me.ClassDataGridView3.DataSource = Me.MainPrePaymentsAnalysisBindingSource
        Me.ClassDataGridView3.Location = New System.Drawing.Point(14, 104)
        Me.ClassDataGridView3.Name = "ClassDataGridView3"
        Me.ClassDataGridView3.RowHeadersWidth = 25
        Me.ClassDataGridView3.Size = New System.Drawing.Size(517, 222)
        Me.ClassDataGridView3.TabIndex = 85
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Analysis Code"
        DataGridViewCellStyle28.NullValue = " "
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn23.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn23.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 60
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Sub Code"
        DataGridViewCellStyle29.NullValue = " "
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn24.HeaderText = "Sub"
        Me.DataGridViewTextBoxColumn24.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 60
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Desc"
        DataGridViewCellStyle30.NullValue = " "
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn25.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn25.MaxInputLength = 32
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 200
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Transaction Number"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Transaction Number"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Sub Type"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Sub Type"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Sequence"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Sequence"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Action Year"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 60
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Quantity"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "####.000"
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn32.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 60
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Value"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "####.00"
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn33.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'MainPrePaymentsAnalysisBindingSource
        '
        Me.MainPrePaymentsAnalysisBindingSource.DataMember = "Main PrePayments Analysis"
        Me.MainPrePaymentsAnalysisBindingSource.DataSource = Me.DataSetTransactions
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.ClassDataGridView4)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.TextBoxContraToAnalyse)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.TextBoxContraAmount)
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Controls.Add(Me.TextBoxContraNumber)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.ClassDataGridView5)
        Me.TabPage4.Controls.Add(Me.ClassDataGridView6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(548, 343)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "&Contra"
        '
        'ClassDataGridView4
        '
        Me.ClassDataGridView4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClassDataGridView4.AutoGenerateColumns = False
        Me.ClassDataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClassDataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44})
        Me.ClassDataGridView4.DataSource = Me.ContraAnalysisBindingSource
        Me.ClassDataGridView4.Location = New System.Drawing.Point(14, 104)
        Me.ClassDataGridView4.Name = "ClassDataGridView4"
        Me.ClassDataGridView4.RowHeadersWidth = 25
        Me.ClassDataGridView4.Size = New System.Drawing.Size(517, 222)
        Me.ClassDataGridView4.TabIndex = 97
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Analysis Code"
        DataGridViewCellStyle40.NullValue = " "
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn34.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn34.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 60
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Sub Code"
        DataGridViewCellStyle41.NullValue = " "
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn35.HeaderText = "Sub"
        Me.DataGridViewTextBoxColumn35.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 60
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Desc"
        DataGridViewCellStyle42.NullValue = " "
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn36.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn36.MaxInputLength = 32
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 200
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Transaction Number"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Transaction Number"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Sub Type"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Sub Type"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Sequence"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Sequence"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Visible = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Action Year"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Visible = False
        Me.DataGridViewTextBoxColumn42.Width = 60
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Quantity"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "####.000"
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn43.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 60
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Value"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "####.00"
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn44.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 80
        '
        'ContraAnalysisBindingSource
        '
        Me.ContraAnalysisBindingSource.DataMember = "Contra Analysis"
        Me.ContraAnalysisBindingSource.DataSource = Me.DataSetTransactions
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(24, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 88
        Me.Label20.Text = "Type:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(274, 77)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "To Analyse:"
        '
        'TextBoxContraToAnalyse
        '
        Me.TextBoxContraToAnalyse.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxContraToAnalyse.Location = New System.Drawing.Point(376, 74)
        Me.TextBoxContraToAnalyse.Name = "TextBoxContraToAnalyse"
        Me.TextBoxContraToAnalyse.ReadOnly = True
        Me.TextBoxContraToAnalyse.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxContraToAnalyse.TabIndex = 96
        Me.TextBoxContraToAnalyse.TabStop = False
        Me.TextBoxContraToAnalyse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(24, 77)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 93
        Me.Label21.Text = "Amount:"
        '
        'TextBoxContraAmount
        '
        Me.TextBoxContraAmount.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxContraAmount.Location = New System.Drawing.Point(127, 74)
        Me.TextBoxContraAmount.Name = "TextBoxContraAmount"
        Me.TextBoxContraAmount.ReadOnly = True
        Me.TextBoxContraAmount.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxContraAmount.TabIndex = 94
        Me.TextBoxContraAmount.TabStop = False
        Me.TextBoxContraAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButtonContraPrePayment)
        Me.Panel1.Controls.Add(Me.RadioButtonContraLastYear)
        Me.Panel1.Controls.Add(Me.RadioButtonContraAnalysis)
        Me.Panel1.Location = New System.Drawing.Point(110, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(298, 27)
        Me.Panel1.TabIndex = 89
        '
        'RadioButtonContraPrePayment
        '
        Me.RadioButtonContraPrePayment.AutoSize = True
        Me.RadioButtonContraPrePayment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonContraPrePayment.Location = New System.Drawing.Point(188, 4)
        Me.RadioButtonContraPrePayment.Name = "RadioButtonContraPrePayment"
        Me.RadioButtonContraPrePayment.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonContraPrePayment.TabIndex = 92
        Me.RadioButtonContraPrePayment.Text = "Pre-Payment:"
        Me.RadioButtonContraPrePayment.UseVisualStyleBackColor = True
        '
        'RadioButtonContraLastYear
        '
        Me.RadioButtonContraLastYear.AutoSize = True
        Me.RadioButtonContraLastYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonContraLastYear.Location = New System.Drawing.Point(93, 4)
        Me.RadioButtonContraLastYear.Name = "RadioButtonContraLastYear"
        Me.RadioButtonContraLastYear.Size = New System.Drawing.Size(73, 17)
        Me.RadioButtonContraLastYear.TabIndex = 91
        Me.RadioButtonContraLastYear.Text = "Last Year:"
        Me.RadioButtonContraLastYear.UseVisualStyleBackColor = True
        '
        'RadioButtonContraAnalysis
        '
        Me.RadioButtonContraAnalysis.AutoSize = True
        Me.RadioButtonContraAnalysis.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonContraAnalysis.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonContraAnalysis.Name = "RadioButtonContraAnalysis"
        Me.RadioButtonContraAnalysis.Size = New System.Drawing.Size(66, 17)
        Me.RadioButtonContraAnalysis.TabIndex = 90
        Me.RadioButtonContraAnalysis.Text = "Analysis:"
        Me.RadioButtonContraAnalysis.UseVisualStyleBackColor = True
        '
        'TextBoxContraNumber
        '
        Me.TextBoxContraNumber.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxContraNumber.Enabled = False
        Me.TextBoxContraNumber.Location = New System.Drawing.Point(127, 21)
        Me.TextBoxContraNumber.Name = "TextBoxContraNumber"
        Me.TextBoxContraNumber.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxContraNumber.TabIndex = 87
        Me.TextBoxContraNumber.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(24, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 86
        Me.Label19.Text = "Number:"
        '
        'ClassDataGridView5
        '
        Me.ClassDataGridView5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClassDataGridView5.AutoGenerateColumns = False
        Me.ClassDataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClassDataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55})
        Me.ClassDataGridView5.DataSource = Me.ContraLastYearAnalysisBindingSource
        Me.ClassDataGridView5.Location = New System.Drawing.Point(14, 104)
        Me.ClassDataGridView5.Name = "ClassDataGridView5"
        Me.ClassDataGridView5.RowHeadersWidth = 25
        Me.ClassDataGridView5.Size = New System.Drawing.Size(517, 222)
        Me.ClassDataGridView5.TabIndex = 98
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Analysis Code"
        DataGridViewCellStyle45.NullValue = " "
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn45.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn45.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 60
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Sub Code"
        DataGridViewCellStyle46.NullValue = " "
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn46.HeaderText = "Sub"
        Me.DataGridViewTextBoxColumn46.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 60
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Desc"
        DataGridViewCellStyle47.NullValue = " "
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn47.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn47.MaxInputLength = 32
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 200
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Transaction Number"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Transaction Number"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Sub Type"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Sub Type"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Visible = False
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Sequence"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Sequence"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Visible = False
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Action Year"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Visible = False
        Me.DataGridViewTextBoxColumn53.Width = 60
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Quantity"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Format = "####.000"
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn54.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 60
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Value"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Format = "####.00"
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn55.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 80
        '
        'ContraLastYearAnalysisBindingSource
        '
        Me.ContraLastYearAnalysisBindingSource.DataMember = "Contra Last Year Analysis"
        Me.ContraLastYearAnalysisBindingSource.DataSource = Me.DataSetTransactions
        '
        'ClassDataGridView6
        '
        Me.ClassDataGridView6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClassDataGridView6.AutoGenerateColumns = False
        Me.ClassDataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClassDataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66})
        Me.ClassDataGridView6.DataSource = Me.ContraPrePaymentsAnalysisBindingSource
        Me.ClassDataGridView6.Location = New System.Drawing.Point(14, 104)
        Me.ClassDataGridView6.Name = "ClassDataGridView6"
        Me.ClassDataGridView6.RowHeadersWidth = 25
        Me.ClassDataGridView6.Size = New System.Drawing.Size(517, 222)
        Me.ClassDataGridView6.TabIndex = 99
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Analysis Code"
        DataGridViewCellStyle50.NullValue = " "
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn56.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn56.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 60
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Sub Code"
        DataGridViewCellStyle51.NullValue = " "
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn57.HeaderText = "Sub"
        Me.DataGridViewTextBoxColumn57.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 60
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Desc"
        DataGridViewCellStyle52.NullValue = " "
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn58.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn58.MaxInputLength = 32
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 200
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Visible = False
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Visible = False
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Transaction Number"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Transaction Number"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Visible = False
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Sub Type"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Sub Type"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Visible = False
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Sequence"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Sequence"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "Action Year"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 60
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Quantity"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.Format = "####.000"
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn65.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 60
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Value"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Format = "####.00"
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridViewTextBoxColumn66.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 80
        '
        'ContraPrePaymentsAnalysisBindingSource
        '
        Me.ContraPrePaymentsAnalysisBindingSource.DataMember = "Contra PrePayments Analysis"
        Me.ContraPrePaymentsAnalysisBindingSource.DataSource = Me.DataSetTransactions
        '
        'Main_AnalysisTableAdapter
        '
        Me.Main_AnalysisTableAdapter.ClearBeforeFill = True
        '
        'Main_Last_Year_AnalysisTableAdapter
        '
        Me.Main_Last_Year_AnalysisTableAdapter.ClearBeforeFill = True
        '
        'Main_PrePayments_AnalysisTableAdapter
        '
        Me.Main_PrePayments_AnalysisTableAdapter.ClearBeforeFill = True
        '
        'Contra_AnalysisTableAdapter
        '
        Me.Contra_AnalysisTableAdapter.ClearBeforeFill = True
        '
        'Contra_Last_Year_AnalysisTableAdapter
        '
        Me.Contra_Last_Year_AnalysisTableAdapter.ClearBeforeFill = True
        '
        'Contra_PrePayments_AnalysisTableAdapter
        '
        Me.Contra_PrePayments_AnalysisTableAdapter.ClearBeforeFill = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmTransactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 423)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonNew)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.ButtonPrevious)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTransactions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transactions"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.ClassDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainAnalysisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainLastYearAnalysisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ClassDataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPrePaymentsAnalysisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.ClassDataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContraAnalysisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ClassDataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContraLastYearAnalysisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassDataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContraPrePaymentsAnalysisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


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
    Friend WithEvents TextBoxPeriod As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAddName As System.Windows.Forms.Button
    Friend WithEvents ComboBoxStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxChequeNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxName As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePickerDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBoxTransactionNumber As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxCashValue As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBankValue As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxContraValue As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxSuspended As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod12 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod12 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod11 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod11 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod10 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPeriod10 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxActivated9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPeriod9 As System.Windows.Forms.TextBox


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


    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
