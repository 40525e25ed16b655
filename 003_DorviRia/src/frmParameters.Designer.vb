Partial Class frmParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParameters))
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBoxVatRegNo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxPassword = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxFax = New System.Windows.Forms.TextBox
        Me.TextBoxTelephone = New System.Windows.Forms.TextBox
        Me.TextBoxAddress4 = New System.Windows.Forms.TextBox
        Me.TextBoxAddress3 = New System.Windows.Forms.TextBox
        Me.TextBoxAddress2 = New System.Windows.Forms.TextBox
        Me.TextBoxAddress1 = New System.Windows.Forms.TextBox
        Me.TextBoxBusinessName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.CheckBoxOmitQuantitiesFromBudgets = New System.Windows.Forms.CheckBox
        Me.NumericBoxLastPeriod = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxYearEndMonth = New System.Windows.Forms.NumericUpDown
        Me.DateTimePickerYearEndDate = New System.Windows.Forms.DateTimePicker
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RadioButtonQuarterlyOffset3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonQuarterlyOffset2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonQuarterlyOffset1 = New System.Windows.Forms.RadioButton
        Me.TextBoxNonChequePrefix = New System.Windows.Forms.TextBox
        Me.TextBoxNonChequeNumber = New System.Windows.Forms.TextBox
        Me.TextBoxChequeNumber = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.CheckBoxShowDescriptionsOnReports = New System.Windows.Forms.CheckBox
        Me.CheckBoxGenerateChequeNumber = New System.Windows.Forms.CheckBox
        Me.CheckBoxUniqueChequeNumbers = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButtonQuarterlyVat = New System.Windows.Forms.RadioButton
        Me.RadioButtonMonthlyVat = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.NumericBoxInterestPaymentsPeriod = New System.Windows.Forms.NumericUpDown
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.RadioButtonBuildingsDepreciationValue = New System.Windows.Forms.RadioButton
        Me.RadioButtonBuildingsDepreciationPercentage = New System.Windows.Forms.RadioButton
        Me.TextBoxBuildingsDepreciation = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.RadioButtonMachineryDepreciationValue = New System.Windows.Forms.RadioButton
        Me.RadioButtonMachineryDepreciationPercentage = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButtonInterestPeriod3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonInterestPeriod2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonInterestPeriod1 = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBoxMachineryDepreciation = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.NumericBoxVatRate6 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxVatRate5 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxVatRate4 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxVatRate3 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxVatRate2 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxVatRate1 = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.NumericBoxInterestRate12 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate11 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate10 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate9 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate8 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate7 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate6 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate5 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate4 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate3 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate2 = New System.Windows.Forms.NumericUpDown
        Me.NumericBoxInterestRate1 = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericBoxLastPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxYearEndMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.NumericBoxInterestPaymentsPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.NumericBoxVatRate6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxVatRate5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxVatRate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxVatRate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxVatRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxVatRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.NumericBoxInterestRate12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericBoxInterestRate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonSave.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSave.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ButtonSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonSave.Location = New System.Drawing.Point(188, 387)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSave.Size = New System.Drawing.Size(64, 28)
        Me.ButtonSave.TabIndex = 96
        Me.ButtonSave.Text = "&Save"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonHelp.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonHelp.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ButtonHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHelp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonHelp.Location = New System.Drawing.Point(328, 387)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonHelp.Size = New System.Drawing.Size(64, 28)
        Me.ButtonHelp.TabIndex = 98
        Me.ButtonHelp.Text = "&Help"
        Me.ButtonHelp.UseVisualStyleBackColor = False
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonExit.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonExit.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ButtonExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonExit.Location = New System.Drawing.Point(258, 387)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonExit.Size = New System.Drawing.Size(64, 28)
        Me.ButtonExit.TabIndex = 97
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = False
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
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(556, 369)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.TextBoxVatRegNo)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBoxPassword)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBoxFax)
        Me.TabPage1.Controls.Add(Me.TextBoxTelephone)
        Me.TabPage1.Controls.Add(Me.TextBoxAddress4)
        Me.TabPage1.Controls.Add(Me.TextBoxAddress3)
        Me.TabPage1.Controls.Add(Me.TextBoxAddress2)
        Me.TabPage1.Controls.Add(Me.TextBoxAddress1)
        Me.TabPage1.Controls.Add(Me.TextBoxBusinessName)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(548, 343)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "&Business"
        '
        'TextBoxVatRegNo
        '
        Me.TextBoxVatRegNo.Location = New System.Drawing.Point(127, 210)
        Me.TextBoxVatRegNo.Name = "TextBoxVatRegNo"
        Me.TextBoxVatRegNo.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxVatRegNo.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(24, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Vat Reg No:"
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Location = New System.Drawing.Point(128, 237)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxPassword.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(24, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Password:"
        '
        'TextBoxFax
        '
        Me.TextBoxFax.Location = New System.Drawing.Point(127, 183)
        Me.TextBoxFax.Name = "TextBoxFax"
        Me.TextBoxFax.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxFax.TabIndex = 11
        '
        'TextBoxTelephone
        '
        Me.TextBoxTelephone.Location = New System.Drawing.Point(127, 156)
        Me.TextBoxTelephone.Name = "TextBoxTelephone"
        Me.TextBoxTelephone.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxTelephone.TabIndex = 9
        '
        'TextBoxAddress4
        '
        Me.TextBoxAddress4.Location = New System.Drawing.Point(127, 129)
        Me.TextBoxAddress4.Name = "TextBoxAddress4"
        Me.TextBoxAddress4.Size = New System.Drawing.Size(210, 20)
        Me.TextBoxAddress4.TabIndex = 7
        '
        'TextBoxAddress3
        '
        Me.TextBoxAddress3.Location = New System.Drawing.Point(127, 102)
        Me.TextBoxAddress3.Name = "TextBoxAddress3"
        Me.TextBoxAddress3.Size = New System.Drawing.Size(210, 20)
        Me.TextBoxAddress3.TabIndex = 6
        '
        'TextBoxAddress2
        '
        Me.TextBoxAddress2.Location = New System.Drawing.Point(127, 75)
        Me.TextBoxAddress2.Name = "TextBoxAddress2"
        Me.TextBoxAddress2.Size = New System.Drawing.Size(210, 20)
        Me.TextBoxAddress2.TabIndex = 5
        '
        'TextBoxAddress1
        '
        Me.TextBoxAddress1.Location = New System.Drawing.Point(127, 48)
        Me.TextBoxAddress1.Name = "TextBoxAddress1"
        Me.TextBoxAddress1.Size = New System.Drawing.Size(210, 20)
        Me.TextBoxAddress1.TabIndex = 4
        '
        'TextBoxBusinessName
        '
        Me.TextBoxBusinessName.Location = New System.Drawing.Point(128, 21)
        Me.TextBoxBusinessName.Name = "TextBoxBusinessName"
        Me.TextBoxBusinessName.Size = New System.Drawing.Size(210, 20)
        Me.TextBoxBusinessName.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(24, 186)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Fax:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(24, 159)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Telephone:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(24, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Address:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.CheckBoxOmitQuantitiesFromBudgets)
        Me.TabPage2.Controls.Add(Me.NumericBoxLastPeriod)
        Me.TabPage2.Controls.Add(Me.NumericBoxYearEndMonth)
        Me.TabPage2.Controls.Add(Me.DateTimePickerYearEndDate)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.TextBoxNonChequePrefix)
        Me.TabPage2.Controls.Add(Me.TextBoxNonChequeNumber)
        Me.TabPage2.Controls.Add(Me.TextBoxChequeNumber)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.CheckBoxShowDescriptionsOnReports)
        Me.TabPage2.Controls.Add(Me.CheckBoxGenerateChequeNumber)
        Me.TabPage2.Controls.Add(Me.CheckBoxUniqueChequeNumbers)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(548, 343)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "&Financial"
        '
        'CheckBoxOmitQuantitiesFromBudgets
        '
        Me.CheckBoxOmitQuantitiesFromBudgets.AutoSize = True
        Me.CheckBoxOmitQuantitiesFromBudgets.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxOmitQuantitiesFromBudgets.Location = New System.Drawing.Point(27, 275)
        Me.CheckBoxOmitQuantitiesFromBudgets.Name = "CheckBoxOmitQuantitiesFromBudgets"
        Me.CheckBoxOmitQuantitiesFromBudgets.Size = New System.Drawing.Size(165, 17)
        Me.CheckBoxOmitQuantitiesFromBudgets.TabIndex = 40
        Me.CheckBoxOmitQuantitiesFromBudgets.Text = "Omit Quantities from Budgets:"
        Me.CheckBoxOmitQuantitiesFromBudgets.UseVisualStyleBackColor = True
        '
        'NumericBoxLastPeriod
        '
        Me.NumericBoxLastPeriod.Location = New System.Drawing.Point(321, 49)
        Me.NumericBoxLastPeriod.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericBoxLastPeriod.Name = "NumericBoxLastPeriod"
        Me.NumericBoxLastPeriod.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxLastPeriod.TabIndex = 21
        Me.NumericBoxLastPeriod.Visible = False
        '
        'NumericBoxYearEndMonth
        '
        Me.NumericBoxYearEndMonth.Location = New System.Drawing.Point(128, 49)
        Me.NumericBoxYearEndMonth.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericBoxYearEndMonth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericBoxYearEndMonth.Name = "NumericBoxYearEndMonth"
        Me.NumericBoxYearEndMonth.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxYearEndMonth.TabIndex = 19
        Me.NumericBoxYearEndMonth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DateTimePickerYearEndDate
        '
        Me.DateTimePickerYearEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerYearEndDate.Location = New System.Drawing.Point(128, 20)
        Me.DateTimePickerYearEndDate.Name = "DateTimePickerYearEndDate"
        Me.DateTimePickerYearEndDate.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePickerYearEndDate.TabIndex = 17
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadioButtonQuarterlyOffset3)
        Me.Panel2.Controls.Add(Me.RadioButtonQuarterlyOffset2)
        Me.Panel2.Controls.Add(Me.RadioButtonQuarterlyOffset1)
        Me.Panel2.Location = New System.Drawing.Point(113, 105)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(298, 27)
        Me.Panel2.TabIndex = 27
        '
        'RadioButtonQuarterlyOffset3
        '
        Me.RadioButtonQuarterlyOffset3.AutoSize = True
        Me.RadioButtonQuarterlyOffset3.Enabled = False
        Me.RadioButtonQuarterlyOffset3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonQuarterlyOffset3.Location = New System.Drawing.Point(188, 4)
        Me.RadioButtonQuarterlyOffset3.Name = "RadioButtonQuarterlyOffset3"
        Me.RadioButtonQuarterlyOffset3.Size = New System.Drawing.Size(72, 17)
        Me.RadioButtonQuarterlyOffset3.TabIndex = 30
        Me.RadioButtonQuarterlyOffset3.TabStop = True
        Me.RadioButtonQuarterlyOffset3.Text = "3 Months:"
        Me.RadioButtonQuarterlyOffset3.UseVisualStyleBackColor = True
        '
        'RadioButtonQuarterlyOffset2
        '
        Me.RadioButtonQuarterlyOffset2.AutoSize = True
        Me.RadioButtonQuarterlyOffset2.Enabled = False
        Me.RadioButtonQuarterlyOffset2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonQuarterlyOffset2.Location = New System.Drawing.Point(93, 4)
        Me.RadioButtonQuarterlyOffset2.Name = "RadioButtonQuarterlyOffset2"
        Me.RadioButtonQuarterlyOffset2.Size = New System.Drawing.Size(72, 17)
        Me.RadioButtonQuarterlyOffset2.TabIndex = 29
        Me.RadioButtonQuarterlyOffset2.TabStop = True
        Me.RadioButtonQuarterlyOffset2.Text = "2 Months:"
        Me.RadioButtonQuarterlyOffset2.UseVisualStyleBackColor = True
        '
        'RadioButtonQuarterlyOffset1
        '
        Me.RadioButtonQuarterlyOffset1.AutoSize = True
        Me.RadioButtonQuarterlyOffset1.Enabled = False
        Me.RadioButtonQuarterlyOffset1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonQuarterlyOffset1.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonQuarterlyOffset1.Name = "RadioButtonQuarterlyOffset1"
        Me.RadioButtonQuarterlyOffset1.Size = New System.Drawing.Size(67, 17)
        Me.RadioButtonQuarterlyOffset1.TabIndex = 28
        Me.RadioButtonQuarterlyOffset1.TabStop = True
        Me.RadioButtonQuarterlyOffset1.Text = "1 Month:"
        Me.RadioButtonQuarterlyOffset1.UseVisualStyleBackColor = True
        '
        'TextBoxNonChequePrefix
        '
        Me.TextBoxNonChequePrefix.Location = New System.Drawing.Point(360, 138)
        Me.TextBoxNonChequePrefix.Name = "TextBoxNonChequePrefix"
        Me.TextBoxNonChequePrefix.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxNonChequePrefix.TabIndex = 34
        '
        'TextBoxNonChequeNumber
        '
        Me.TextBoxNonChequeNumber.Location = New System.Drawing.Point(206, 138)
        Me.TextBoxNonChequeNumber.Name = "TextBoxNonChequeNumber"
        Me.TextBoxNonChequeNumber.Size = New System.Drawing.Size(97, 20)
        Me.TextBoxNonChequeNumber.TabIndex = 32
        Me.TextBoxNonChequeNumber.Tag = "Last Non Cheque Number"
        '
        'TextBoxChequeNumber
        '
        Me.TextBoxChequeNumber.Location = New System.Drawing.Point(206, 220)
        Me.TextBoxChequeNumber.Name = "TextBoxChequeNumber"
        Me.TextBoxChequeNumber.Size = New System.Drawing.Size(97, 20)
        Me.TextBoxChequeNumber.TabIndex = 38
        Me.TextBoxChequeNumber.Tag = "Last Cheque Number"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(318, 141)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Prefix:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(24, 141)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(161, 13)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Last Non Cheque Number Used:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(44, 223)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(138, 13)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Last Cheque Number Used:"
        '
        'CheckBoxShowDescriptionsOnReports
        '
        Me.CheckBoxShowDescriptionsOnReports.AutoSize = True
        Me.CheckBoxShowDescriptionsOnReports.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxShowDescriptionsOnReports.Location = New System.Drawing.Point(27, 247)
        Me.CheckBoxShowDescriptionsOnReports.Name = "CheckBoxShowDescriptionsOnReports"
        Me.CheckBoxShowDescriptionsOnReports.Size = New System.Drawing.Size(259, 17)
        Me.CheckBoxShowDescriptionsOnReports.TabIndex = 39
        Me.CheckBoxShowDescriptionsOnReports.Text = "Show Descriptions from Transactions on Reports:"
        Me.CheckBoxShowDescriptionsOnReports.UseVisualStyleBackColor = True
        '
        'CheckBoxGenerateChequeNumber
        '
        Me.CheckBoxGenerateChequeNumber.AutoSize = True
        Me.CheckBoxGenerateChequeNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxGenerateChequeNumber.Location = New System.Drawing.Point(27, 196)
        Me.CheckBoxGenerateChequeNumber.Name = "CheckBoxGenerateChequeNumber"
        Me.CheckBoxGenerateChequeNumber.Size = New System.Drawing.Size(358, 17)
        Me.CheckBoxGenerateChequeNumber.TabIndex = 36
        Me.CheckBoxGenerateChequeNumber.Text = "Automatically Generate the Next Cheque Number in Transaction Entry:"
        Me.CheckBoxGenerateChequeNumber.UseVisualStyleBackColor = True
        '
        'CheckBoxUniqueChequeNumbers
        '
        Me.CheckBoxUniqueChequeNumbers.AutoSize = True
        Me.CheckBoxUniqueChequeNumbers.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxUniqueChequeNumbers.Location = New System.Drawing.Point(27, 168)
        Me.CheckBoxUniqueChequeNumbers.Name = "CheckBoxUniqueChequeNumbers"
        Me.CheckBoxUniqueChequeNumbers.Size = New System.Drawing.Size(302, 17)
        Me.CheckBoxUniqueChequeNumbers.TabIndex = 35
        Me.CheckBoxUniqueChequeNumbers.Text = "Force Cheque Numbers to be Unique in Transaction Entry:"
        Me.CheckBoxUniqueChequeNumbers.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(24, 111)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Quarterly Offset:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButtonQuarterlyVat)
        Me.Panel1.Controls.Add(Me.RadioButtonMonthlyVat)
        Me.Panel1.Location = New System.Drawing.Point(113, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(185, 27)
        Me.Panel1.TabIndex = 23
        '
        'RadioButtonQuarterlyVat
        '
        Me.RadioButtonQuarterlyVat.AutoSize = True
        Me.RadioButtonQuarterlyVat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonQuarterlyVat.Location = New System.Drawing.Point(93, 4)
        Me.RadioButtonQuarterlyVat.Name = "RadioButtonQuarterlyVat"
        Me.RadioButtonQuarterlyVat.Size = New System.Drawing.Size(70, 17)
        Me.RadioButtonQuarterlyVat.TabIndex = 25
        Me.RadioButtonQuarterlyVat.TabStop = True
        Me.RadioButtonQuarterlyVat.Text = "Quarterly:"
        Me.RadioButtonQuarterlyVat.UseVisualStyleBackColor = True
        '
        'RadioButtonMonthlyVat
        '
        Me.RadioButtonMonthlyVat.AutoSize = True
        Me.RadioButtonMonthlyVat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonMonthlyVat.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonMonthlyVat.Name = "RadioButtonMonthlyVat"
        Me.RadioButtonMonthlyVat.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonMonthlyVat.TabIndex = 24
        Me.RadioButtonMonthlyVat.TabStop = True
        Me.RadioButtonMonthlyVat.Text = "Monthly:"
        Me.RadioButtonMonthlyVat.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(223, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Last Period:"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(24, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Vat Frequency:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(24, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Year End Month:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(24, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Last Year End:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.NumericBoxInterestPaymentsPeriod)
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Controls.Add(Me.TextBoxBuildingsDepreciation)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.TextBoxMachineryDepreciation)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(548, 343)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "&Depreciation Rates"
        '
        'NumericBoxInterestPaymentsPeriod
        '
        Me.NumericBoxInterestPaymentsPeriod.Location = New System.Drawing.Point(210, 22)
        Me.NumericBoxInterestPaymentsPeriod.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericBoxInterestPaymentsPeriod.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericBoxInterestPaymentsPeriod.Name = "NumericBoxInterestPaymentsPeriod"
        Me.NumericBoxInterestPaymentsPeriod.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestPaymentsPeriod.TabIndex = 42
        Me.NumericBoxInterestPaymentsPeriod.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RadioButtonBuildingsDepreciationValue)
        Me.Panel5.Controls.Add(Me.RadioButtonBuildingsDepreciationPercentage)
        Me.Panel5.Location = New System.Drawing.Point(195, 130)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(170, 27)
        Me.Panel5.TabIndex = 55
        '
        'RadioButtonBuildingsDepreciationValue
        '
        Me.RadioButtonBuildingsDepreciationValue.AutoSize = True
        Me.RadioButtonBuildingsDepreciationValue.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonBuildingsDepreciationValue.Location = New System.Drawing.Point(104, 3)
        Me.RadioButtonBuildingsDepreciationValue.Name = "RadioButtonBuildingsDepreciationValue"
        Me.RadioButtonBuildingsDepreciationValue.Size = New System.Drawing.Size(55, 17)
        Me.RadioButtonBuildingsDepreciationValue.TabIndex = 57
        Me.RadioButtonBuildingsDepreciationValue.TabStop = True
        Me.RadioButtonBuildingsDepreciationValue.Text = "Value:"
        Me.RadioButtonBuildingsDepreciationValue.UseVisualStyleBackColor = True
        '
        'RadioButtonBuildingsDepreciationPercentage
        '
        Me.RadioButtonBuildingsDepreciationPercentage.AutoSize = True
        Me.RadioButtonBuildingsDepreciationPercentage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonBuildingsDepreciationPercentage.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonBuildingsDepreciationPercentage.Name = "RadioButtonBuildingsDepreciationPercentage"
        Me.RadioButtonBuildingsDepreciationPercentage.Size = New System.Drawing.Size(83, 17)
        Me.RadioButtonBuildingsDepreciationPercentage.TabIndex = 56
        Me.RadioButtonBuildingsDepreciationPercentage.TabStop = True
        Me.RadioButtonBuildingsDepreciationPercentage.Text = "Percentage:"
        Me.RadioButtonBuildingsDepreciationPercentage.UseVisualStyleBackColor = True
        '
        'TextBoxBuildingsDepreciation
        '
        Me.TextBoxBuildingsDepreciation.Location = New System.Drawing.Point(210, 161)
        Me.TextBoxBuildingsDepreciation.Name = "TextBoxBuildingsDepreciation"
        Me.TextBoxBuildingsDepreciation.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxBuildingsDepreciation.TabIndex = 59
        Me.TextBoxBuildingsDepreciation.Tag = "Depreciation Value"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(24, 164)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 13)
        Me.Label20.TabIndex = 58
        Me.Label20.Text = "Buildings Depreciation:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(24, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(142, 13)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Buildings Depreciation Type:"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadioButtonMachineryDepreciationValue)
        Me.Panel4.Controls.Add(Me.RadioButtonMachineryDepreciationPercentage)
        Me.Panel4.Location = New System.Drawing.Point(195, 75)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(170, 27)
        Me.Panel4.TabIndex = 49
        '
        'RadioButtonMachineryDepreciationValue
        '
        Me.RadioButtonMachineryDepreciationValue.AutoSize = True
        Me.RadioButtonMachineryDepreciationValue.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonMachineryDepreciationValue.Location = New System.Drawing.Point(104, 3)
        Me.RadioButtonMachineryDepreciationValue.Name = "RadioButtonMachineryDepreciationValue"
        Me.RadioButtonMachineryDepreciationValue.Size = New System.Drawing.Size(55, 17)
        Me.RadioButtonMachineryDepreciationValue.TabIndex = 51
        Me.RadioButtonMachineryDepreciationValue.TabStop = True
        Me.RadioButtonMachineryDepreciationValue.Text = "Value:"
        Me.RadioButtonMachineryDepreciationValue.UseVisualStyleBackColor = True
        '
        'RadioButtonMachineryDepreciationPercentage
        '
        Me.RadioButtonMachineryDepreciationPercentage.AutoSize = True
        Me.RadioButtonMachineryDepreciationPercentage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonMachineryDepreciationPercentage.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonMachineryDepreciationPercentage.Name = "RadioButtonMachineryDepreciationPercentage"
        Me.RadioButtonMachineryDepreciationPercentage.Size = New System.Drawing.Size(83, 17)
        Me.RadioButtonMachineryDepreciationPercentage.TabIndex = 50
        Me.RadioButtonMachineryDepreciationPercentage.TabStop = True
        Me.RadioButtonMachineryDepreciationPercentage.Text = "Percentage:"
        Me.RadioButtonMachineryDepreciationPercentage.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButtonInterestPeriod3)
        Me.Panel3.Controls.Add(Me.RadioButtonInterestPeriod2)
        Me.Panel3.Controls.Add(Me.RadioButtonInterestPeriod1)
        Me.Panel3.Location = New System.Drawing.Point(195, 45)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(247, 27)
        Me.Panel3.TabIndex = 44
        '
        'RadioButtonInterestPeriod3
        '
        Me.RadioButtonInterestPeriod3.AutoSize = True
        Me.RadioButtonInterestPeriod3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonInterestPeriod3.Location = New System.Drawing.Point(166, 4)
        Me.RadioButtonInterestPeriod3.Name = "RadioButtonInterestPeriod3"
        Me.RadioButtonInterestPeriod3.Size = New System.Drawing.Size(72, 17)
        Me.RadioButtonInterestPeriod3.TabIndex = 47
        Me.RadioButtonInterestPeriod3.TabStop = True
        Me.RadioButtonInterestPeriod3.Text = "3 Months:"
        Me.RadioButtonInterestPeriod3.UseVisualStyleBackColor = True
        '
        'RadioButtonInterestPeriod2
        '
        Me.RadioButtonInterestPeriod2.AutoSize = True
        Me.RadioButtonInterestPeriod2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonInterestPeriod2.Location = New System.Drawing.Point(88, 4)
        Me.RadioButtonInterestPeriod2.Name = "RadioButtonInterestPeriod2"
        Me.RadioButtonInterestPeriod2.Size = New System.Drawing.Size(72, 17)
        Me.RadioButtonInterestPeriod2.TabIndex = 46
        Me.RadioButtonInterestPeriod2.TabStop = True
        Me.RadioButtonInterestPeriod2.Text = "2 Months:"
        Me.RadioButtonInterestPeriod2.UseVisualStyleBackColor = True
        '
        'RadioButtonInterestPeriod1
        '
        Me.RadioButtonInterestPeriod1.AutoSize = True
        Me.RadioButtonInterestPeriod1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButtonInterestPeriod1.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonInterestPeriod1.Name = "RadioButtonInterestPeriod1"
        Me.RadioButtonInterestPeriod1.Size = New System.Drawing.Size(67, 17)
        Me.RadioButtonInterestPeriod1.TabIndex = 45
        Me.RadioButtonInterestPeriod1.TabStop = True
        Me.RadioButtonInterestPeriod1.Text = "1 Month:"
        Me.RadioButtonInterestPeriod1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(24, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(133, 13)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "Period between Payments:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(24, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 13)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "First Interest Payment Period:"
        '
        'TextBoxMachineryDepreciation
        '
        Me.TextBoxMachineryDepreciation.Location = New System.Drawing.Point(210, 106)
        Me.TextBoxMachineryDepreciation.Name = "TextBoxMachineryDepreciation"
        Me.TextBoxMachineryDepreciation.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMachineryDepreciation.TabIndex = 53
        Me.TextBoxMachineryDepreciation.Tag = "Depreciation Value"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(24, 109)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 13)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Machinery Depreciation:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(24, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(149, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "Machinery Depreciation Type:"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.NumericBoxVatRate6)
        Me.TabPage4.Controls.Add(Me.NumericBoxVatRate5)
        Me.TabPage4.Controls.Add(Me.NumericBoxVatRate4)
        Me.TabPage4.Controls.Add(Me.NumericBoxVatRate3)
        Me.TabPage4.Controls.Add(Me.NumericBoxVatRate2)
        Me.TabPage4.Controls.Add(Me.NumericBoxVatRate1)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(548, 343)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "&Vat Rates"
        '
        'NumericBoxVatRate6
        '
        Me.NumericBoxVatRate6.DecimalPlaces = 1
        Me.NumericBoxVatRate6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxVatRate6.Location = New System.Drawing.Point(128, 157)
        Me.NumericBoxVatRate6.Name = "NumericBoxVatRate6"
        Me.NumericBoxVatRate6.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxVatRate6.TabIndex = 71
        '
        'NumericBoxVatRate5
        '
        Me.NumericBoxVatRate5.DecimalPlaces = 1
        Me.NumericBoxVatRate5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxVatRate5.Location = New System.Drawing.Point(128, 130)
        Me.NumericBoxVatRate5.Name = "NumericBoxVatRate5"
        Me.NumericBoxVatRate5.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxVatRate5.TabIndex = 69
        '
        'NumericBoxVatRate4
        '
        Me.NumericBoxVatRate4.DecimalPlaces = 1
        Me.NumericBoxVatRate4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxVatRate4.Location = New System.Drawing.Point(128, 103)
        Me.NumericBoxVatRate4.Name = "NumericBoxVatRate4"
        Me.NumericBoxVatRate4.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxVatRate4.TabIndex = 67
        '
        'NumericBoxVatRate3
        '
        Me.NumericBoxVatRate3.DecimalPlaces = 1
        Me.NumericBoxVatRate3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxVatRate3.Location = New System.Drawing.Point(128, 76)
        Me.NumericBoxVatRate3.Name = "NumericBoxVatRate3"
        Me.NumericBoxVatRate3.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxVatRate3.TabIndex = 65
        '
        'NumericBoxVatRate2
        '
        Me.NumericBoxVatRate2.DecimalPlaces = 1
        Me.NumericBoxVatRate2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxVatRate2.Location = New System.Drawing.Point(128, 49)
        Me.NumericBoxVatRate2.Name = "NumericBoxVatRate2"
        Me.NumericBoxVatRate2.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxVatRate2.TabIndex = 63
        '
        'NumericBoxVatRate1
        '
        Me.NumericBoxVatRate1.DecimalPlaces = 1
        Me.NumericBoxVatRate1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxVatRate1.Location = New System.Drawing.Point(128, 22)
        Me.NumericBoxVatRate1.Name = "NumericBoxVatRate1"
        Me.NumericBoxVatRate1.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxVatRate1.TabIndex = 61
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(24, 159)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 13)
        Me.Label26.TabIndex = 70
        Me.Label26.Text = "6:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(24, 132)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 13)
        Me.Label25.TabIndex = 68
        Me.Label25.Text = "5:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(24, 105)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 13)
        Me.Label24.TabIndex = 66
        Me.Label24.Text = "4:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(24, 78)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 13)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "3:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(24, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 13)
        Me.Label22.TabIndex = 62
        Me.Label22.Text = "2:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(24, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 13)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "1:"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate12)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate11)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate10)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate9)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate8)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate7)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate6)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate5)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate4)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate3)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate2)
        Me.TabPage5.Controls.Add(Me.NumericBoxInterestRate1)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(548, 343)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "&Interest Rates"
        '
        'NumericBoxInterestRate12
        '
        Me.NumericBoxInterestRate12.DecimalPlaces = 1
        Me.NumericBoxInterestRate12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate12.Location = New System.Drawing.Point(357, 159)
        Me.NumericBoxInterestRate12.Name = "NumericBoxInterestRate12"
        Me.NumericBoxInterestRate12.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate12.TabIndex = 95
        '
        'NumericBoxInterestRate11
        '
        Me.NumericBoxInterestRate11.DecimalPlaces = 1
        Me.NumericBoxInterestRate11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate11.Location = New System.Drawing.Point(357, 130)
        Me.NumericBoxInterestRate11.Name = "NumericBoxInterestRate11"
        Me.NumericBoxInterestRate11.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate11.TabIndex = 93
        '
        'NumericBoxInterestRate10
        '
        Me.NumericBoxInterestRate10.DecimalPlaces = 1
        Me.NumericBoxInterestRate10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate10.Location = New System.Drawing.Point(357, 103)
        Me.NumericBoxInterestRate10.Name = "NumericBoxInterestRate10"
        Me.NumericBoxInterestRate10.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate10.TabIndex = 91
        '
        'NumericBoxInterestRate9
        '
        Me.NumericBoxInterestRate9.DecimalPlaces = 1
        Me.NumericBoxInterestRate9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate9.Location = New System.Drawing.Point(357, 76)
        Me.NumericBoxInterestRate9.Name = "NumericBoxInterestRate9"
        Me.NumericBoxInterestRate9.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate9.TabIndex = 89
        '
        'NumericBoxInterestRate8
        '
        Me.NumericBoxInterestRate8.DecimalPlaces = 1
        Me.NumericBoxInterestRate8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate8.Location = New System.Drawing.Point(357, 49)
        Me.NumericBoxInterestRate8.Name = "NumericBoxInterestRate8"
        Me.NumericBoxInterestRate8.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate8.TabIndex = 87
        '
        'NumericBoxInterestRate7
        '
        Me.NumericBoxInterestRate7.DecimalPlaces = 1
        Me.NumericBoxInterestRate7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate7.Location = New System.Drawing.Point(357, 22)
        Me.NumericBoxInterestRate7.Name = "NumericBoxInterestRate7"
        Me.NumericBoxInterestRate7.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate7.TabIndex = 85
        '
        'NumericBoxInterestRate6
        '
        Me.NumericBoxInterestRate6.DecimalPlaces = 1
        Me.NumericBoxInterestRate6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate6.Location = New System.Drawing.Point(128, 157)
        Me.NumericBoxInterestRate6.Name = "NumericBoxInterestRate6"
        Me.NumericBoxInterestRate6.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate6.TabIndex = 83
        '
        'NumericBoxInterestRate5
        '
        Me.NumericBoxInterestRate5.DecimalPlaces = 1
        Me.NumericBoxInterestRate5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate5.Location = New System.Drawing.Point(128, 130)
        Me.NumericBoxInterestRate5.Name = "NumericBoxInterestRate5"
        Me.NumericBoxInterestRate5.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate5.TabIndex = 81
        '
        'NumericBoxInterestRate4
        '
        Me.NumericBoxInterestRate4.DecimalPlaces = 1
        Me.NumericBoxInterestRate4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate4.Location = New System.Drawing.Point(128, 103)
        Me.NumericBoxInterestRate4.Name = "NumericBoxInterestRate4"
        Me.NumericBoxInterestRate4.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate4.TabIndex = 79
        '
        'NumericBoxInterestRate3
        '
        Me.NumericBoxInterestRate3.DecimalPlaces = 1
        Me.NumericBoxInterestRate3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate3.Location = New System.Drawing.Point(128, 76)
        Me.NumericBoxInterestRate3.Name = "NumericBoxInterestRate3"
        Me.NumericBoxInterestRate3.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate3.TabIndex = 77
        '
        'NumericBoxInterestRate2
        '
        Me.NumericBoxInterestRate2.DecimalPlaces = 1
        Me.NumericBoxInterestRate2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate2.Location = New System.Drawing.Point(128, 49)
        Me.NumericBoxInterestRate2.Name = "NumericBoxInterestRate2"
        Me.NumericBoxInterestRate2.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate2.TabIndex = 75
        '
        'NumericBoxInterestRate1
        '
        Me.NumericBoxInterestRate1.DecimalPlaces = 1
        Me.NumericBoxInterestRate1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericBoxInterestRate1.Location = New System.Drawing.Point(128, 22)
        Me.NumericBoxInterestRate1.Name = "NumericBoxInterestRate1"
        Me.NumericBoxInterestRate1.Size = New System.Drawing.Size(63, 20)
        Me.NumericBoxInterestRate1.TabIndex = 73
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(253, 159)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 13)
        Me.Label38.TabIndex = 94
        Me.Label38.Text = "12:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(253, 132)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 13)
        Me.Label37.TabIndex = 92
        Me.Label37.Text = "11:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(253, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(22, 13)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "10:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(253, 78)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 13)
        Me.Label35.TabIndex = 88
        Me.Label35.Text = "9:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(253, 51)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 13)
        Me.Label34.TabIndex = 86
        Me.Label34.Text = "8:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(253, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 13)
        Me.Label33.TabIndex = 84
        Me.Label33.Text = "7:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(24, 159)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 13)
        Me.Label32.TabIndex = 82
        Me.Label32.Text = "6:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(24, 132)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 13)
        Me.Label31.TabIndex = 80
        Me.Label31.Text = "5:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(24, 105)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 13)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "4:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(24, 78)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 13)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "3:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(24, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 13)
        Me.Label28.TabIndex = 74
        Me.Label28.Text = "2:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(24, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 13)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "1:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmParameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 423)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmParameters"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Business Parameters"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericBoxLastPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxYearEndMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericBoxInterestPaymentsPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.NumericBoxVatRate6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxVatRate5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxVatRate4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxVatRate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxVatRate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxVatRate1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.NumericBoxInterestRate12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericBoxInterestRate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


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


    Friend WithEvents RadioButtonBuildingsDepreciationValue As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBuildingsDepreciationPercentage As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxBuildingsDepreciation As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonMachineryDepreciationValue As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMachineryDepreciationPercentage As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonInterestPeriod3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonInterestPeriod2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonInterestPeriod1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMachineryDepreciation As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents DateTimePickerYearEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents NumericBoxYearEndMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxLastPeriod As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxVatRate6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxVatRate5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxVatRate4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxVatRate3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxVatRate2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxVatRate1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate9 As System.Windows.Forms.NumericUpDown
End Class
