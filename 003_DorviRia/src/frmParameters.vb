Imports vb = Microsoft.VisualBasic
Imports ADODB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmParameters
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Interest_Boxes lists these eight boxes with boxes 9 to 12 so that array index I - 1 matches
    ''' interest code I; load and save both depend on that order.
    ''' </summary>
    Friend WithEvents NumericBoxInterestRate8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericBoxInterestRate1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Saved to the Interest Month column and clamped to 1..12 on load, while the interest period
    ''' radio buttons go to Interest Period.
    ''' </summary>
    Friend WithEvents NumericBoxInterestPaymentsPeriod As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxOmitQuantitiesFromBudgets As System.Windows.Forms.CheckBox

    'Variable Declarations

    ''' <summary>
    ''' A Boolean field starts as False, so no save is wanted until code sets this flag; a save
    ''' resets it.
    ''' </summary>
    Dim Save_Flag As Boolean 'Flags to show that the user wants to save an entry

    ''' <summary>
    ''' Closing raises FormClosing, which asks about unsaved changes before the form goes.
    ''' </summary>
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Close()
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Show_Help(Me, 2001)
    End Sub

    ''' <summary>
    ''' Writes every setting in a fixed order: the business parameters, the other parameters,
    ''' interest codes 1 to 12, VAT codes 1 to 6, and then the names file. Save_Flag is cleared only
    ''' after all of these have run, so an early exit or a thrown error leaves the form marked
    ''' unsaved, and FormClosing relies on that.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Count is an Object because Execute fills it by reference with the number of rows
        ' affected, which the VAT loop tests.
        Dim Cmd As New ADODB.Command, I As Short, Count As Object = 0, FileNo As Short
        Dim Interest_Rates() As NumericUpDown = Interest_Boxes(), Vat_Rates() As NumericUpDown = Vat_Boxes()

        ' the number boxes must hold numbers before anything is written
        If Not ValidateChildren() Then Exit Sub
        ' One command object is reused for every statement, and its ? placeholders are bound by
        ' position to the array passed to Execute, so the column list and the value array must
        ' stay in the same order.
        Cmd.ActiveConnection = cn
        Cmd.CommandText = "UPDATE [Business Parameters] SET [Business Name] = ?, [Address 1] = ?, [Address 2] = ?" _
            & ", [Address 3] = ?, [Address 4] = ?, [Tel Number] = ?, [Fax Number] = ?, [Vat Reg Number] = ?, [Password] = ?" _
            & ", [Year End Date] = ?, [Year End Month] = ?, [Last Period] = ?, [Vat Type] = ?, [Vat Month] = ?" _
            & ", [Interest Month] = ?, [Interest Period] = ?, [Verify Cheque Numbers] = ?, [Generate Cheque Numbers] = ?" _
            & ", [Last Cheque Number] = ?, [Other Descriptions on Reports] = ?, [Plant and Machinery Dep Type] = ?" _
            & ", [Plant and Machinery Dep Value] = ?, [Buildings Dep Type] = ?, [Buildings Dep Value] = ?"
        ' LSet pads or cuts text to the column width, so "Acme" becomes Acme plus 28 spaces at
        ' width 32. A checked Boolean is -1 in VB, and Abs turns it into 1 (unchecked gives 0).
        ' The nested IIf gives 3 or 2 for the matching radio button and 1 otherwise. CInt and CDec
        ' rely on ValidateChildren having passed.
        Cmd.Execute(, New Object() {LSet(TextBoxBusinessName.Text, 32), LSet(TextBoxAddress1.Text, 32), LSet(TextBoxAddress2.Text, 32) _
            , LSet(TextBoxAddress3.Text, 32), LSet(TextBoxAddress4.Text, 32), LSet(TextBoxTelephone.Text, 20), LSet(TextBoxFax.Text, 20) _
            , LSet(TextBoxVatRegNo.Text, 20), LSet(TextBoxPassword.Text, 10), DateTimePickerYearEndDate.Value.Date _
            , NumericBoxYearEndMonth.Value, NumericBoxLastPeriod.Value, Abs(RadioButtonQuarterlyVat.Checked) _
            , IIf(RadioButtonQuarterlyOffset3.Checked, 3, IIf(RadioButtonQuarterlyOffset2.Checked, 2, 1)) _
            , NumericBoxInterestPaymentsPeriod.Value, IIf(RadioButtonInterestPeriod3.Checked, 3, IIf(RadioButtonInterestPeriod2.Checked, 2, 1)) _
            , Abs(CheckBoxUniqueChequeNumbers.Checked), Abs(CheckBoxGenerateChequeNumber.Checked), CInt(TextBoxChequeNumber.Text) _
            , Abs(CheckBoxShowDescriptionsOnReports.Checked), Abs(RadioButtonMachineryDepreciationValue.Checked) _
            , CDec(TextBoxMachineryDepreciation.Text), Abs(RadioButtonBuildingsDepreciationValue.Checked), CDec(TextBoxBuildingsDepreciation.Text)})
        ' Like the statement above, this has no WHERE clause, so it sets every row. Load reads
        ' only the row it finds first.
        Cmd.CommandText = "UPDATE [Other Parameters] SET [Last Non Cheque Number] = ?, [Non Cheque Prefix] = ?"
        Cmd.Execute(, New Object() {CInt(TextBoxNonChequeNumber.Text), LSet(TextBoxNonChequePrefix.Text, 10)})
        ' rates are kept as text, read back with Val
        For I = 1 To 12
            ' Rates are updated by code only, so a code row that does not exist stays absent here,
            ' unlike the VAT codes below. Str writes a leading space for a positive number, such
            ' as " 15.5", and Trim removes it. Str always uses a point as the decimal separator,
            ' which matches the Val call in Load.
            Cmd.CommandText = "UPDATE [Interest Codes] SET [Desc] = ? WHERE [Code] = ?"
            Cmd.Execute(, New Object() {Trim(Str(Interest_Rates(I - 1).Value)), I})
        Next I
        For I = 1 To 6
            Cmd.CommandText = "UPDATE [Vat Codes] SET [Desc] = ? WHERE [Code] = ?"
            ' When Count comes back 0, no row holds that code. The INSERT then creates it, so all
            ' six VAT codes exist after a save.
            Cmd.Execute(Count, New Object() {Trim(Str(Vat_Rates(I - 1).Value)), I})
            If Count = 0 Then
                Cmd.CommandText = "INSERT INTO [Vat Codes] ([Desc],[Code]) VALUES (?,?)"
                Cmd.Execute(, New Object() {Trim(Str(Vat_Rates(I - 1).Value)), I})
            End If
        Next I

        'write the business name to names file
        If LSet(TextBoxBusinessName.Text, 32) <> BusName Then
            ' BusName is shared state and is updated before the write. The names file is opened in
            ' random mode with 32-byte records, and record number BusNum is overwritten. Passing
            ' True writes the string as fixed length with no length prefix, so the padded name
            ' fills the record exactly.
            BusName = LSet(TextBoxBusinessName.Text, 32)
            FileNo = FreeFile()
            FileOpen(FileNo, NAMES_FILE, OpenMode.Random, , , 32)
            FilePut(FileNo, BusName, BusNum, True)
            FileClose(FileNo)
        End If
        ' Reached only when every write above has succeeded.
        Save_Flag = False
    End Sub

    ''' <summary>
    ''' Any text change in these controls marks the form unsaved, including the changes Load makes,
    ''' which is why Load clears the flag at its end.
    ''' </summary>
    Private Sub Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePickerYearEndDate.TextChanged _
        , TextBoxAddress1.TextChanged, TextBoxAddress2.TextChanged, TextBoxAddress3.TextChanged, TextBoxAddress4.TextChanged _
        , TextBoxBuildingsDepreciation.TextChanged, TextBoxBusinessName.TextChanged, TextBoxChequeNumber.TextChanged _
        , TextBoxFax.TextChanged, TextBoxMachineryDepreciation.TextChanged, TextBoxNonChequeNumber.TextChanged _
        , TextBoxNonChequePrefix.TextChanged, TextBoxPassword.TextChanged, TextBoxTelephone.TextChanged, TextBoxVatRegNo.TextChanged
        ' Programmatic changes also mark the record unsaved.
        Save_Flag = True
    End Sub

    ''' <summary>
    ''' Check_Save is given the flag and returns a message box result. Yes saves the form, Cancel
    ''' keeps it open, and any other result lets it close without saving.
    ''' </summary>
    Private Sub frmParameters_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case Check_Save(Save_Flag)
            Case MsgBoxResult.Yes
                ' If ValidateChildren failed, the save returned early with Save_Flag still True,
                ' so the close is cancelled and the user can correct the entry.
                ButtonSave_Click(ButtonSave, New System.EventArgs())
                ' still set when the save was refused
                e.Cancel = Save_Flag
            Case MsgBoxResult.Cancel
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Fills the controls from four tables, each through its own recordset, and closes each
    ''' recordset before opening the next. Stored numbers are clamped before they are given to a
    ''' NumericUpDown, because a Value outside its range throws.
    ''' </summary>
    Private Sub frmParameters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Boxes() As NumericUpDown = Interest_Boxes()

        Params.Open("SELECT * FROM [Business Parameters]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        ' Appending "" turns a database Null into an empty string before Trim. Trim also strips
        ' the padding that LSet adds on save.
        TextBoxBusinessName.Text = Trim(Params.Fields("Business Name").Value & "")
        TextBoxAddress1.Text = Trim(Params.Fields("Address 1").Value & "")
        TextBoxAddress2.Text = Trim(Params.Fields("Address 2").Value & "")
        TextBoxAddress3.Text = Trim(Params.Fields("Address 3").Value & "")
        TextBoxAddress4.Text = Trim(Params.Fields("Address 4").Value & "")
        TextBoxTelephone.Text = Trim(Params.Fields("Tel Number").Value & "")
        TextBoxFax.Text = Trim(Params.Fields("Fax Number").Value & "")
        TextBoxVatRegNo.Text = Trim(Params.Fields("Vat Reg Number").Value & "")
        TextBoxPassword.Text = Trim(Params.Fields("Password").Value & "")
        DateTimePickerYearEndDate.Value = Params.Fields("Year End Date").Value
        ' A stored 0 shows as 1 and a stored 14 shows as 12. Last Period is kept within 0..15.
        NumericBoxYearEndMonth.Value = Math.Min(12, Math.Max(1, Params.Fields("Year End Month").Value))
        NumericBoxLastPeriod.Value = Math.Min(15, Math.Max(0, Params.Fields("Last Period").Value))
        ' The two radio buttons are set from the same value: 0 means monthly, and any other value
        ' means quarterly. Checking quarterly raises its CheckedChanged handler, which enables the
        ' offset buttons.
        RadioButtonMonthlyVat.Checked = Params.Fields("Vat Type").Value = 0
        RadioButtonQuarterlyVat.Checked = Params.Fields("Vat Type").Value <> 0
        RadioButtonQuarterlyOffset2.Checked = Params.Fields("Vat Month").Value = 2
        RadioButtonQuarterlyOffset3.Checked = Params.Fields("Vat Month").Value = 3
        ' Offset 1 is the default for any stored value other than 2 or 3, which matches how the
        ' save maps the buttons back to numbers.
        RadioButtonQuarterlyOffset1.Checked = Not (RadioButtonQuarterlyOffset2.Checked Or RadioButtonQuarterlyOffset3.Checked)
        CheckBoxUniqueChequeNumbers.Checked = Params.Fields("Verify Cheque Numbers").Value <> 0
        CheckBoxGenerateChequeNumber.Checked = Params.Fields("Generate Cheque Numbers").Value <> 0
        TextBoxChequeNumber.Text = Params.Fields("Last Cheque Number").Value
        CheckBoxShowDescriptionsOnReports.Checked = Params.Fields("Other Descriptions on Reports").Value <> 0
        NumericBoxInterestPaymentsPeriod.Value = Math.Min(12, Math.Max(1, Params.Fields("Interest Month").Value))
        RadioButtonInterestPeriod2.Checked = Params.Fields("Interest Period").Value = 2
        RadioButtonInterestPeriod3.Checked = Params.Fields("Interest Period").Value = 3
        RadioButtonInterestPeriod1.Checked = Not (RadioButtonInterestPeriod2.Checked Or RadioButtonInterestPeriod3.Checked)
        RadioButtonMachineryDepreciationPercentage.Checked = Params.Fields("Plant and Machinery Dep Type").Value = 0
        RadioButtonMachineryDepreciationValue.Checked = Params.Fields("Plant and Machinery Dep Type").Value <> 0
        TextBoxMachineryDepreciation.Text = Params.Fields("Plant and Machinery Dep Value").Value
        RadioButtonBuildingsDepreciationPercentage.Checked = Params.Fields("Buildings Dep Type").Value = 0
        RadioButtonBuildingsDepreciationValue.Checked = Params.Fields("Buildings Dep Type").Value <> 0
        TextBoxBuildingsDepreciation.Text = Params.Fields("Buildings Dep Value").Value
        Params.Close()

        Misc.Open("SELECT * FROM [Other Parameters]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        TextBoxNonChequeNumber.Text = Misc.Fields("Last Non Cheque Number").Value
        TextBoxNonChequePrefix.Text = Trim(Misc.Fields("Non Cheque Prefix").Value & "")
        Misc.Close()

        Interest.Open("SELECT * FROM [Interest Codes] WHERE [Code] BETWEEN 1 AND 12", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        Do While Not Interest.EOF
            ' Code 1..12 maps to box index 0..11. Val reads the leading number in the text, so
            ' "abc" gives 0, and the clamp turns "150" into 100.
            Boxes(Interest.Fields("Code").Value - 1).Value = Math.Min(100, Math.Max(0, Val(Interest.Fields("Desc").Value)))
            Interest.MoveNext()
        Loop
        Interest.Close()

        ' The same variable is reused for the six VAT boxes, where code 1..6 maps to index 0..5.
        Boxes = Vat_Boxes()
        VatCodes.Open("SELECT * FROM [Vat Codes] WHERE [Code] BETWEEN 1 AND 6", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        Do While Not VatCodes.EOF
            Boxes(VatCodes.Fields("Code").Value - 1).Value = Math.Min(100, Math.Max(0, Val(VatCodes.Fields("Desc").Value)))
            VatCodes.MoveNext()
        Loop
        VatCodes.Close()
        ' Loading fires TextChanged, which sets Save_Flag; it must be cleared after, not before.
        Save_Flag = False
    End Sub

    ''' <summary>
    ''' Builds a new array on every call, ordered so that position I - 1 holds the box for interest
    ''' code I.
    ''' </summary>
    Private Function Interest_Boxes() As NumericUpDown()
        Return New NumericUpDown() {NumericBoxInterestRate1, NumericBoxInterestRate2, NumericBoxInterestRate3 _
            , NumericBoxInterestRate4, NumericBoxInterestRate5, NumericBoxInterestRate6, NumericBoxInterestRate7 _
            , NumericBoxInterestRate8, NumericBoxInterestRate9, NumericBoxInterestRate10, NumericBoxInterestRate11, NumericBoxInterestRate12}
    End Function

    ''' <summary>
    ''' When a numeric box gets focus, NumericBox_SelectAll receives that box as sender.
    ''' </summary>
    Private Sub NumericBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxInterestRate9.Enter _
        , NumericBoxInterestRate10.Enter, NumericBoxInterestRate11.Enter, NumericBoxInterestRate12.Enter, NumericBoxLastPeriod.Enter _
        , NumericBoxVatRate1.Enter, NumericBoxVatRate2.Enter, NumericBoxVatRate3.Enter, NumericBoxVatRate4.Enter _
        , NumericBoxVatRate5.Enter, NumericBoxVatRate6.Enter, NumericBoxYearEndMonth.Enter
        NumericBox_SelectAll(sender)
    End Sub

    Private Sub Number_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxBuildingsDepreciation.Validated _
        , TextBoxChequeNumber.Validated, TextBoxMachineryDepreciation.Validated, TextBoxNonChequeNumber.Validated
        ' Validated fires only when Validating was not cancelled, so the error icon is cleared
        ' once the entry is valid.
        ErrorProvider1.SetError(sender, "")
    End Sub

    ''' <summary>
    ''' Cancelling keeps focus in the box while it is invalid. It also makes ValidateChildren return
    ''' False, which stops ButtonSave_Click before anything is written.
    ''' </summary>
    Private Sub Number_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxBuildingsDepreciation.Validating _
        , TextBoxChequeNumber.Validating, TextBoxMachineryDepreciation.Validating, TextBoxNonChequeNumber.Validating
        ' the message names the box's Tag
        e.Cancel = Not IsValid_Number(ErrorProvider1, sender)
    End Sub

    Private Function Vat_Boxes() As NumericUpDown()
        Return New NumericUpDown() {NumericBoxVatRate1, NumericBoxVatRate2, NumericBoxVatRate3, NumericBoxVatRate4, NumericBoxVatRate5, NumericBoxVatRate6}
    End Function

    ''' <summary>
    ''' The offset buttons are usable only while quarterly is selected. The event also fires during
    ''' Load, and Load clears Save_Flag afterwards.
    ''' </summary>
    Private Sub RadioButtonQuarterlyVat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonQuarterlyVat.CheckedChanged
        ' the offset only means something for quarterly returns
        RadioButtonQuarterlyOffset1.Enabled = RadioButtonQuarterlyVat.Checked
        ' All three offset buttons follow the same Checked state, so none can be chosen while
        ' monthly is selected.
        RadioButtonQuarterlyOffset2.Enabled = RadioButtonQuarterlyVat.Checked
        RadioButtonQuarterlyOffset3.Enabled = RadioButtonQuarterlyVat.Checked
        Save_Flag = True
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Moves focus to the first field of each tab by its index, 0 to 4. Any other index leaves
        ' focus where it is.
        Select Case TabControl1.SelectedIndex
            Case 0
                TextBoxBusinessName.Focus()
            Case 1
                DateTimePickerYearEndDate.Focus()
            Case 2
                NumericBoxInterestPaymentsPeriod.Focus()
            Case 3
                NumericBoxVatRate1.Focus()
            Case 4
                NumericBoxInterestRate1.Focus()
        End Select
    End Sub

    Private Sub Text_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAddress1.Enter, TextBoxAddress2.Enter _
        , TextBoxAddress3.Enter, TextBoxAddress4.Enter, TextBoxBuildingsDepreciation.Enter, TextBoxBusinessName.Enter _
        , TextBoxChequeNumber.Enter, TextBoxFax.Enter, TextBoxMachineryDepreciation.Enter, TextBoxNonChequeNumber.Enter _
        , TextBoxNonChequePrefix.Enter, TextBoxPassword.Enter, TextBoxTelephone.Enter, TextBoxVatRegNo.Enter
        ' sender is late bound here, and every control wired to this handler is a text box, so
        ' SelectAll selects its whole text on entry.
        sender.SelectAll()
    End Sub

    Private Sub Text_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxAddress1.KeyPress _
        , TextBoxAddress2.KeyPress, TextBoxAddress3.KeyPress, TextBoxAddress4.KeyPress, TextBoxBusinessName.KeyPress _
        , TextBoxChequeNumber.KeyPress, TextBoxFax.KeyPress, TextBoxNonChequeNumber.KeyPress, TextBoxNonChequePrefix.KeyPress _
        , TextBoxPassword.KeyPress, TextBoxTelephone.KeyPress, TextBoxVatRegNo.KeyPress
        ' An apostrophe typed into these boxes is replaced with the null character, so it is not
        ' entered.
        If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
    End Sub



    'Required by the Windows Form Designer

    ''' <summary>
    ''' One recordset for each settings area, created together with the form.
    ''' </summary>
    Dim Interest As New Recordset, Misc As New Recordset, Params As New Recordset, VatCodes As New Recordset

    ''' <summary>
    ''' InitializeComponent must run before anything else touches the controls. The four recordsets
    ''' are created when the fields are initialised.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components may be Nothing when the designer added none, so it is checked before
        ' disposing.
        If disposing AndAlso components IsNot Nothing Then
            ' Releases the components that the designer added to the container.
            components.Dispose()
        End If
        ' Always called, so the base form frees its own resources even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
