<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuCodes = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEntries = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuReports = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuTools = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuNewBusiness = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuParameters = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuQuantityCodes = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuPayments = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuReceipts = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuBudgets = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuProfitAndLoss = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSelectiveReports = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuCalculator = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuVerifyAnalysis = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuVerifyTransactions = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFile, Me.MenuCodes, Me.MenuEntries, Me.MenuReports, Me.MenuTools, Me.MenuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(580, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'MenuFile
        '
        Me.MenuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNewBusiness, Me.MenuParameters, Me.MenuExit})
        Me.MenuFile.Name = "MenuFile"
        Me.MenuFile.Text = "&File"
        '
        'MenuNewBusiness
        '
        Me.MenuNewBusiness.Name = "MenuNewBusiness"
        Me.MenuNewBusiness.Text = "&New Business..."
        '
        'MenuParameters
        '
        Me.MenuParameters.Name = "MenuParameters"
        Me.MenuParameters.Text = "Business &Parameters..."
        '
        'MenuExit
        '
        Me.MenuExit.Name = "MenuExit"
        Me.MenuExit.Text = "E&xit"
        '
        'MenuCodes
        '
        Me.MenuCodes.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuQuantityCodes})
        Me.MenuCodes.Name = "MenuCodes"
        Me.MenuCodes.Text = "&Codes"
        '
        'MenuQuantityCodes
        '
        Me.MenuQuantityCodes.Name = "MenuQuantityCodes"
        Me.MenuQuantityCodes.Text = "&Quantity Codes..."
        '
        'MenuEntries
        '
        Me.MenuEntries.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuPayments, Me.MenuReceipts, Me.MenuBudgets})
        Me.MenuEntries.Name = "MenuEntries"
        Me.MenuEntries.Text = "&Entries"
        '
        'MenuPayments
        '
        Me.MenuPayments.Name = "MenuPayments"
        Me.MenuPayments.Text = "&Payments..."
        '
        'MenuReceipts
        '
        Me.MenuReceipts.Name = "MenuReceipts"
        Me.MenuReceipts.Text = "&Receipts..."
        '
        'MenuBudgets
        '
        Me.MenuBudgets.Name = "MenuBudgets"
        Me.MenuBudgets.Text = "&Budgets..."
        '
        'MenuReports
        '
        Me.MenuReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuProfitAndLoss, Me.MenuSelectiveReports})
        Me.MenuReports.Name = "MenuReports"
        Me.MenuReports.Text = "&Reports"
        '
        'MenuProfitAndLoss
        '
        Me.MenuProfitAndLoss.Name = "MenuProfitAndLoss"
        Me.MenuProfitAndLoss.Text = "&Profit and Loss Comparison..."
        '
        'MenuSelectiveReports
        '
        Me.MenuSelectiveReports.Name = "MenuSelectiveReports"
        Me.MenuSelectiveReports.Text = "&Selective Report Layouts..."
        '
        'MenuTools
        '
        Me.MenuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCalculator, Me.MenuVerifyAnalysis, Me.MenuVerifyTransactions})
        Me.MenuTools.Name = "MenuTools"
        Me.MenuTools.Text = "&Tools"
        '
        'MenuCalculator
        '
        Me.MenuCalculator.Name = "MenuCalculator"
        Me.MenuCalculator.Text = "&Financial Calculator..."
        '
        'MenuVerifyAnalysis
        '
        Me.MenuVerifyAnalysis.Name = "MenuVerifyAnalysis"
        Me.MenuVerifyAnalysis.Text = "Verify &Analysis"
        '
        'MenuVerifyTransactions
        '
        Me.MenuVerifyTransactions.Name = "MenuVerifyTransactions"
        Me.MenuVerifyTransactions.Text = "Verify &Transactions"
        '
        'MenuHelp
        '
        Me.MenuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAbout})
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.Text = "&Help"
        '
        'MenuAbout
        '
        Me.MenuAbout.Name = "MenuAbout"
        Me.MenuAbout.Text = "&About..."
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 400)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCodes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEntries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNewBusiness As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuParameters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuQuantityCodes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPayments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuReceipts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuBudgets As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuProfitAndLoss As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSelectiveReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCalculator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVerifyAnalysis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVerifyTransactions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAbout As System.Windows.Forms.ToolStripMenuItem
End Class
