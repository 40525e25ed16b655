<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectiveColumns
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectiveColumns))
        Me.ButtonValuationLimits = New System.Windows.Forms.Button()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.RadioButtonClosingValuations = New System.Windows.Forms.RadioButton()
        Me.RadioButtonOpeningValuations = New System.Windows.Forms.RadioButton()
        Me.ComboBoxValuationSet = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxValuationSet = New System.Windows.Forms.TextBox()
        Me.ButtonTransactionLimits = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBoxIncludeLastYear = New System.Windows.Forms.CheckBox()
        Me.TextBoxEndBudget = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxStartBudget = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBoxBudgetSet = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxEndPeriod = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxStartPeriod = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBoxReceiptOrPayment = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxBudgetSet = New System.Windows.Forms.TextBox()
        Me.TextBoxValue = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxFormula = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RadioButtonQuantity = New System.Windows.Forms.RadioButton()
        Me.RadioButtonValue = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxContent = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxDescription = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ComboBoxLimits = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel55.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonValuationLimits
        '
        Me.ButtonValuationLimits.Location = New System.Drawing.Point(394, 21)
        Me.ButtonValuationLimits.Name = "ButtonValuationLimits"
        Me.ButtonValuationLimits.Size = New System.Drawing.Size(64, 28)
        Me.ButtonValuationLimits.TabIndex = 43
        Me.ButtonValuationLimits.Text = "&Limits"
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.RadioButtonClosingValuations)
        Me.Panel55.Controls.Add(Me.RadioButtonOpeningValuations)
        Me.Panel55.Location = New System.Drawing.Point(158, 17)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(214, 27)
        Me.Panel55.TabIndex = 37
        '
        'RadioButtonClosingValuations
        '
        Me.RadioButtonClosingValuations.AutoSize = True
        Me.RadioButtonClosingValuations.Location = New System.Drawing.Point(108, 4)
        Me.RadioButtonClosingValuations.Name = "RadioButtonClosingValuations"
        Me.RadioButtonClosingValuations.Size = New System.Drawing.Size(62, 17)
        Me.RadioButtonClosingValuations.TabIndex = 39
        Me.RadioButtonClosingValuations.TabStop = True
        Me.RadioButtonClosingValuations.Text = "Closing:"
        Me.RadioButtonClosingValuations.UseVisualStyleBackColor = True
        '
        'RadioButtonOpeningValuations
        '
        Me.RadioButtonOpeningValuations.AutoSize = True
        Me.RadioButtonOpeningValuations.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonOpeningValuations.Name = "RadioButtonOpeningValuations"
        Me.RadioButtonOpeningValuations.Size = New System.Drawing.Size(68, 17)
        Me.RadioButtonOpeningValuations.TabIndex = 38
        Me.RadioButtonOpeningValuations.TabStop = True
        Me.RadioButtonOpeningValuations.Text = "Opening:"
        Me.RadioButtonOpeningValuations.UseVisualStyleBackColor = True
        '
        'ComboBoxValuationSet
        '
        Me.ComboBoxValuationSet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxValuationSet.FormattingEnabled = True
        Me.ComboBoxValuationSet.Items.AddRange(New Object() {"(None)"})
        Me.ComboBoxValuationSet.Location = New System.Drawing.Point(173, 50)
        Me.ComboBoxValuationSet.Name = "ComboBoxValuationSet"
        Me.ComboBoxValuationSet.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxValuationSet.TabIndex = 42
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(24, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 13)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Budget:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(24, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Type:"
        '
        'TextBoxValuationSet
        '
        Me.TextBoxValuationSet.Location = New System.Drawing.Point(173, 51)
        Me.TextBoxValuationSet.Name = "TextBoxValuationSet"
        Me.TextBoxValuationSet.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxValuationSet.TabIndex = 41
        Me.TextBoxValuationSet.Visible = False
        '
        'ButtonTransactionLimits
        '
        Me.ButtonTransactionLimits.Location = New System.Drawing.Point(394, 21)
        Me.ButtonTransactionLimits.Name = "ButtonTransactionLimits"
        Me.ButtonTransactionLimits.Size = New System.Drawing.Size(64, 28)
        Me.ButtonTransactionLimits.TabIndex = 25
        Me.ButtonTransactionLimits.Text = "&Limits"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(24, 102)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(445, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "                                                                                                                                                  "
        '
        'CheckBoxIncludeLastYear
        '
        Me.CheckBoxIncludeLastYear.AutoSize = True
        Me.CheckBoxIncludeLastYear.Location = New System.Drawing.Point(173, 79)
        Me.CheckBoxIncludeLastYear.Name = "CheckBoxIncludeLastYear"
        Me.CheckBoxIncludeLastYear.Size = New System.Drawing.Size(74, 17)
        Me.CheckBoxIncludeLastYear.TabIndex = 24
        Me.CheckBoxIncludeLastYear.Text = "Last Year:"
        Me.CheckBoxIncludeLastYear.UseVisualStyleBackColor = True
        '
        'TextBoxEndBudget
        '
        Me.TextBoxEndBudget.Enabled = False
        Me.TextBoxEndBudget.Location = New System.Drawing.Point(287, 150)
        Me.TextBoxEndBudget.Name = "TextBoxEndBudget"
        Me.TextBoxEndBudget.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxEndBudget.TabIndex = 34
        Me.TextBoxEndBudget.Tag = "End Period"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(249, 153)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "End:"
        '
        'TextBoxStartBudget
        '
        Me.TextBoxStartBudget.Enabled = False
        Me.TextBoxStartBudget.Location = New System.Drawing.Point(173, 150)
        Me.TextBoxStartBudget.Name = "TextBoxStartBudget"
        Me.TextBoxStartBudget.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxStartBudget.TabIndex = 32
        Me.TextBoxStartBudget.Tag = "Start Period"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(135, 153)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Start:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(24, 153)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Periods:"
        '
        'ComboBoxBudgetSet
        '
        Me.ComboBoxBudgetSet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBudgetSet.FormattingEnabled = True
        Me.ComboBoxBudgetSet.Items.AddRange(New Object() {"(None)"})
        Me.ComboBoxBudgetSet.Location = New System.Drawing.Point(173, 123)
        Me.ComboBoxBudgetSet.Name = "ComboBoxBudgetSet"
        Me.ComboBoxBudgetSet.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxBudgetSet.TabIndex = 29
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 126)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Budget:"
        '
        'TextBoxEndPeriod
        '
        Me.TextBoxEndPeriod.Location = New System.Drawing.Point(287, 50)
        Me.TextBoxEndPeriod.Name = "TextBoxEndPeriod"
        Me.TextBoxEndPeriod.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxEndPeriod.TabIndex = 22
        Me.TextBoxEndPeriod.Tag = "End Period"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(249, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "End:"
        '
        'TextBoxStartPeriod
        '
        Me.TextBoxStartPeriod.Location = New System.Drawing.Point(173, 50)
        Me.TextBoxStartPeriod.Name = "TextBoxStartPeriod"
        Me.TextBoxStartPeriod.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxStartPeriod.TabIndex = 20
        Me.TextBoxStartPeriod.Tag = "Start Period"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(135, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Start:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Periods:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Include:"
        '
        'ComboBoxReceiptOrPayment
        '
        Me.ComboBoxReceiptOrPayment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxReceiptOrPayment.FormattingEnabled = True
        Me.ComboBoxReceiptOrPayment.Items.AddRange(New Object() {"Payments", "Receipts"})
        Me.ComboBoxReceiptOrPayment.Location = New System.Drawing.Point(173, 21)
        Me.ComboBoxReceiptOrPayment.Name = "ComboBoxReceiptOrPayment"
        Me.ComboBoxReceiptOrPayment.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxReceiptOrPayment.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Type:"
        '
        'TextBoxBudgetSet
        '
        Me.TextBoxBudgetSet.Location = New System.Drawing.Point(173, 124)
        Me.TextBoxBudgetSet.Name = "TextBoxBudgetSet"
        Me.TextBoxBudgetSet.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxBudgetSet.TabIndex = 28
        Me.TextBoxBudgetSet.Visible = False
        '
        'TextBoxValue
        '
        Me.TextBoxValue.Location = New System.Drawing.Point(173, 21)
        Me.TextBoxValue.Name = "TextBoxValue"
        Me.TextBoxValue.Size = New System.Drawing.Size(115, 20)
        Me.TextBoxValue.TabIndex = 11
        Me.TextBoxValue.Tag = "Value"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Value:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Formula:"
        '
        'TextBoxFormula
        '
        Me.TextBoxFormula.Location = New System.Drawing.Point(173, 21)
        Me.TextBoxFormula.Name = "TextBoxFormula"
        Me.TextBoxFormula.Size = New System.Drawing.Size(115, 20)
        Me.TextBoxFormula.TabIndex = 14
        Me.TextBoxFormula.Tag = "Formula"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RadioButtonQuantity)
        Me.Panel6.Controls.Add(Me.RadioButtonValue)
        Me.Panel6.Location = New System.Drawing.Point(158, 73)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(214, 27)
        Me.Panel6.TabIndex = 6
        '
        'RadioButtonQuantity
        '
        Me.RadioButtonQuantity.AutoSize = True
        Me.RadioButtonQuantity.Location = New System.Drawing.Point(108, 4)
        Me.RadioButtonQuantity.Name = "RadioButtonQuantity"
        Me.RadioButtonQuantity.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonQuantity.TabIndex = 8
        Me.RadioButtonQuantity.TabStop = True
        Me.RadioButtonQuantity.Text = "Quantity"
        Me.RadioButtonQuantity.UseVisualStyleBackColor = True
        '
        'RadioButtonValue
        '
        Me.RadioButtonValue.AutoSize = True
        Me.RadioButtonValue.Location = New System.Drawing.Point(15, 4)
        Me.RadioButtonValue.Name = "RadioButtonValue"
        Me.RadioButtonValue.Size = New System.Drawing.Size(55, 17)
        Me.RadioButtonValue.TabIndex = 7
        Me.RadioButtonValue.TabStop = True
        Me.RadioButtonValue.Text = "Value:"
        Me.RadioButtonValue.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Content:"
        '
        'ComboBoxContent
        '
        Me.ComboBoxContent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxContent.FormattingEnabled = True
        Me.ComboBoxContent.Items.AddRange(New Object() {"Blank", "Constant", "Formula", "Transaction / Budgets", "Valuations"})
        Me.ComboBoxContent.Location = New System.Drawing.Point(173, 46)
        Me.ComboBoxContent.Name = "ComboBoxContent"
        Me.ComboBoxContent.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxContent.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Show:"
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.Location = New System.Drawing.Point(173, 21)
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.Size = New System.Drawing.Size(196, 20)
        Me.TextBoxDescription.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description:"
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonHelp.Location = New System.Drawing.Point(328, 387)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(64, 28)
        Me.ButtonHelp.TabIndex = 46
        Me.ButtonHelp.Text = "&Help"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(258, 386)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(64, 28)
        Me.ButtonCancel.TabIndex = 45
        Me.ButtonCancel.Text = "&Cancel"
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Enabled = False
        Me.ButtonOK.Location = New System.Drawing.Point(188, 387)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(64, 28)
        Me.ButtonOK.TabIndex = 44
        Me.ButtonOK.Text = "&OK"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ComboBoxLimits
        '
        Me.ComboBoxLimits.FormattingEnabled = True
        Me.ComboBoxLimits.Location = New System.Drawing.Point(473, 386)
        Me.ComboBoxLimits.Name = "ComboBoxLimits"
        Me.ComboBoxLimits.Size = New System.Drawing.Size(95, 21)
        Me.ComboBoxLimits.TabIndex = 47
        Me.ComboBoxLimits.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxDescription)
        Me.GroupBox1.Controls.Add(Me.ComboBoxContent)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(556, 110)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Column"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxValue)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 123)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(556, 257)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Value"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.TextBoxFormula)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 123)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(556, 257)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Formula"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBoxBudgetSet)
        Me.GroupBox4.Controls.Add(Me.ButtonTransactionLimits)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.ComboBoxReceiptOrPayment)
        Me.GroupBox4.Controls.Add(Me.CheckBoxIncludeLastYear)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.TextBoxEndBudget)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TextBoxStartBudget)
        Me.GroupBox4.Controls.Add(Me.TextBoxStartPeriod)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TextBoxEndPeriod)
        Me.GroupBox4.Controls.Add(Me.ComboBoxBudgetSet)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 123)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(556, 257)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Transactions / Budgets"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ButtonValuationLimits)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Panel55)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.ComboBoxValuationSet)
        Me.GroupBox5.Controls.Add(Me.TextBoxValuationSet)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 123)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(556, 257)
        Me.GroupBox5.TabIndex = 35
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Valuations"
        '
        'frmSelectiveColumns
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(580, 423)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBoxLimits)
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectiveColumns"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Columns"
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxContent As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxValue As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFormula As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxReceiptOrPayment As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEndBudget As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStartBudget As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBudgetSet As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEndPeriod As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStartPeriod As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxIncludeLastYear As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxValuationSet As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonClosingValuations As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonOpeningValuations As System.Windows.Forms.RadioButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonQuantity As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonValue As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxValuationSet As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBudgetSet As System.Windows.Forms.TextBox
    Friend WithEvents ButtonValuationLimits As System.Windows.Forms.Button
    Friend WithEvents ButtonTransactionLimits As System.Windows.Forms.Button
    Friend WithEvents ComboBoxLimits As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
