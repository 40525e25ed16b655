<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmParameters
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NumericBoxInterestRate8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestPaymentsPeriod As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxOmitQuantitiesFromBudgets As System.Windows.Forms.CheckBox

    'Variable Declarations

    ''' <summary>
    ''' A Boolean field starts as False, so no save is wanted until code sets this flag; nothing
    ''' here resets it between saves.
    ''' </summary>
    Dim Save_Flag As Boolean 'Flags to show that the user wants to save an entry

End Class
