' Edits one column definition: a required description, a content kind in ComboBoxContent that
' decides which of four group boxes shows, period and budget ranges, budget and valuation set
' numbers, a formula, and limit settings. On load it fills both set combos from the Budget Sets
' table through the connection cn, then reselects any set numbers already held in TextBoxBudgetSet
' and TextBoxValuationSet. Later combo changes write the chosen set number back into those text
' boxes as five characters. Limit settings are kept as items of ComboBoxLimits and exchanged with
' frmSelectiveLimits by Show_Limits. OK only hides the form, so whoever showed it can still read
' every control afterwards.
Imports ADODB

Public Class frmSelectiveColumns

    'Declarations...
    Dim BudgetSets As New ADODB.Recordset

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()

    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Show_Help(Me, 8008)

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Trim makes an all-space description count as empty; TextChanged already disables OK in
        ' that case, so this is a second guard.
        If Trim(TextBoxDescription.Text) = "" Then
            MessageBox.Show("Please enter the Description.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBoxDescription.Focus()
        Else
            Me.Hide()    'NB: Don't Close() here as it will cause problem in calling procedure (SQL will be empty etc), as Show() causes a re-open of current form...!
        End If

    End Sub

    Private Sub ButtonTransactionLimits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTransactionLimits.Click
        Show_Limits()

    End Sub

    ''' <summary>
    ''' Both limit buttons open the same dialog and share the same stored items in ComboBoxLimits.
    ''' </summary>
    Private Sub ButtonValuationLimits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonValuationLimits.Click
        Show_Limits()

    End Sub

    Private Sub ComboBoxBudgetSet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBudgetSet.SelectedIndexChanged
        Dim BudgetSetNumber As String

        BudgetSetNumber = ""
        ' Index 0 is treated as the "no set" choice, so a blank set number is kept for it.
        If ComboBoxBudgetSet.SelectedIndex <> 0 Then
            BudgetSetNumber = ComboBoxBudgetSet.Text
        End If
        ' LSet pads or cuts to exactly 5 characters: an item "ABCDE Main" gives "ABCDE", and the
        ' empty choice gives five spaces, which Load later trims back to blank.
        TextBoxBudgetSet.Text = LSet(BudgetSetNumber, 5)

        'Budget Periods...
        TextBoxStartBudget.Enabled = BudgetSetNumber <> ""
        ' Budget period boxes are usable only while a real budget set is chosen.
        TextBoxEndBudget.Enabled = TextBoxStartBudget.Enabled

    End Sub

    Private Sub ComboBoxContent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxContent.SelectedIndexChanged

        'Which panel....
        Select Case ComboBoxContent.SelectedIndex
            ' Exactly one of GroupBox2 to GroupBox5 is shown for indexes 1 to 4, none for 0; any
            ' other index, such as -1, leaves visibility as it was.
            Case 0
                'Nothing...
                GroupBox2.Visible = False
                GroupBox3.Visible = False
                GroupBox4.Visible = False
                GroupBox5.Visible = False
            Case 1
                'Constant...
                GroupBox2.Visible = True
                GroupBox3.Visible = False
                GroupBox4.Visible = False
                GroupBox5.Visible = False
            Case 2
                'Formula...
                GroupBox2.Visible = False
                GroupBox3.Visible = True
                GroupBox4.Visible = False
                GroupBox5.Visible = False
            Case 3
                'Transactions/Budget...
                GroupBox2.Visible = False
                GroupBox3.Visible = False
                GroupBox4.Visible = True
                GroupBox5.Visible = False
            Case 4
                'Valuations...
                GroupBox2.Visible = False
                GroupBox3.Visible = False
                GroupBox4.Visible = False
                GroupBox5.Visible = True
        End Select

    End Sub

    Private Sub ComboBoxValuationSet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxValuationSet.SelectedIndexChanged
        ' Same five-character rule as the budget set combo: index 0 stores five spaces, any other
        ' item its first five characters.
        TextBoxValuationSet.Text = LSet(If(ComboBoxValuationSet.SelectedIndex <> 0, ComboBoxValuationSet.Text, ""), 5)

    End Sub

    Private Sub frmSelectiveColumns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SQL As String

        ' The row whose set number is five spaces is left out, so an empty set never shows up as a
        ' real choice.
        SQL = "SELECT * FROM [Budget Sets] WHERE [Set Number] <> '" & Space(5) & "'"
        SQL = SQL & " ORDER BY [Set Number] ASC"
        ' A forward-only cursor is enough because the rows are read once, in order, into both
        ' combos.
        BudgetSets.Open(SQL, cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)

        Do While Not BudgetSets.EOF
            ComboBoxBudgetSet.Items.Add(BudgetSets.Fields("Set Number").Value & " " & BudgetSets.Fields("Desc").Value)
            ComboBoxValuationSet.Items.Add(BudgetSets.Fields("Set Number").Value & " " & BudgetSets.Fields("Desc").Value)
            BudgetSets.MoveNext()
        Loop
        BudgetSets.Close()

        ' Defaults of 1 to 12 apply only when both values of a pair are zero or non-numeric, so a
        ' range given by the caller is kept.
        If Val(TextBoxStartPeriod.Text) = 0 And Val(TextBoxEndPeriod.Text) = 0 Then
            TextBoxStartPeriod.Text = 1
            TextBoxEndPeriod.Text = 12
        End If
        If Val(TextBoxStartBudget.Text) = 0 And Val(TextBoxEndBudget.Text) = 0 Then
            TextBoxStartBudget.Text = 1
            TextBoxEndBudget.Text = 12
        End If


        'Budget Sets...
        If Trim(TextBoxBudgetSet.Text) <> "" Then
            ' The stored number is passed with arguments 1 and 5, matching the five-character
            ' width written by the SelectedIndexChanged handlers.
            List_Exact(ComboBoxBudgetSet, TextBoxBudgetSet.Text, 1, 5)
        Else
            ' Setting the index raises SelectedIndexChanged, which writes five spaces back and
            ' disables the budget period boxes.
            ComboBoxBudgetSet.SelectedIndex = 0
        End If

        'Valuation Sets...
        If Trim(TextBoxValuationSet.Text) <> "" Then
            List_Exact(ComboBoxValuationSet, TextBoxValuationSet.Text, 1, 5)
        Else
            List_Set(ComboBoxValuationSet)
        End If

    End Sub

    ''' <summary>
    ''' ComboBoxLimits items hold the limit state: items 0 to 2 are the three CheckState values (0
    ''' means unchecked), items 3 and 4 one pair of limits, items 5 and 6 the third pair; at least
    ''' three items must exist before this runs.
    ''' </summary>
    Private Sub Show_Limits()
        If ComboBoxLimits.Items(0) <> 0 Then
            frmSelectiveLimits.CheckBox1.Checked = True
            frmSelectiveLimits.TextBox1.Text = ComboBoxLimits.Items(3)
            frmSelectiveLimits.TextBox2.Text = ComboBoxLimits.Items(4)
        End If

        If ComboBoxLimits.Items(1) <> 0 Then
            frmSelectiveLimits.CheckBox2.Checked = True
            ' The second option's boxes receive the same items 3 and 4, cut or padded to 3
            ' characters.
            frmSelectiveLimits.TextBox3.Text = LSet(ComboBoxLimits.Items(3), 3)
            frmSelectiveLimits.TextBox4.Text = LSet(ComboBoxLimits.Items(4), 3)
        End If

        If ComboBoxLimits.Items(2) <> 0 Then
            frmSelectiveLimits.CheckBox3.Checked = True
            frmSelectiveLimits.TextBox5.Text = ComboBoxLimits.Items(5)
            frmSelectiveLimits.TextBox6.Text = ComboBoxLimits.Items(6)
        End If

        ' On Cancel the stored items stay exactly as they were.
        If frmSelectiveLimits.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ComboBoxLimits.Items.Clear()
            ComboBoxLimits.Items.Add(frmSelectiveLimits.CheckBox1.CheckState)
            ComboBoxLimits.Items.Add(frmSelectiveLimits.CheckBox2.CheckState)
            ComboBoxLimits.Items.Add(frmSelectiveLimits.CheckBox3.CheckState)
            ' Only one pair fits in items 3 and 4: TextBox1 and TextBox2 when the first option is
            ' checked, otherwise TextBox3 and TextBox4.
            If ComboBoxLimits.Items(0) <> 0 Then
                ComboBoxLimits.Items.Add(frmSelectiveLimits.TextBox1.Text)
                ComboBoxLimits.Items.Add(frmSelectiveLimits.TextBox2.Text)
            Else
                ComboBoxLimits.Items.Add(frmSelectiveLimits.TextBox3.Text)
                ComboBoxLimits.Items.Add(frmSelectiveLimits.TextBox4.Text)
            End If
            ComboBoxLimits.Items.Add(frmSelectiveLimits.TextBox5.Text)
            ComboBoxLimits.Items.Add(frmSelectiveLimits.TextBox6.Text)
        End If
        ' Disposing means the next use of frmSelectiveLimits gets a fresh form, so no values
        ' linger from this call.
        frmSelectiveLimits.Dispose()

    End Sub

    Private Sub TextBoxDescription_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDescription.Enter
        TextBoxDescription.SelectAll()

    End Sub

    Private Sub TextBoxDescription_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxDescription.KeyPress
        'Do not allow " ' "...

        If e.KeyChar = "'" Then e.KeyChar = Chr(0)

    End Sub

    Private Sub TextBoxDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDescription.TextChanged
        ' Keeps OK disabled while the description is empty or only spaces.
        ButtonOK.Enabled = Trim(TextBoxDescription.Text) <> ""

    End Sub

    Private Sub TextBoxEndBudget_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEndBudget.Enter
        TextBoxEndBudget.SelectAll()

    End Sub

    Private Sub TextBoxEndBudget_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEndBudget.Validated
        ErrorProvider1.SetError(TextBoxEndBudget, "")

    End Sub

    ''' <summary>
    ''' Each number box follows one pattern: Validating keeps focus in the box while IsValid_Number
    ''' rejects it, and Validated clears the error icon once the value is accepted.
    ''' </summary>
    Private Sub TextBoxEndBudget_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxEndBudget.Validating
        e.Cancel = Not IsValid_Number(ErrorProvider1, TextBoxEndBudget)

    End Sub

    Private Sub TextBoxEndPeriod_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEndPeriod.Enter
        TextBoxEndPeriod.SelectAll()

    End Sub

    Private Sub TextBoxEndPeriod_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEndPeriod.Validated
        ErrorProvider1.SetError(TextBoxEndPeriod, "")

    End Sub

    Private Sub TextBoxEndPeriod_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxEndPeriod.Validating
        e.Cancel = Not IsValid_Number(ErrorProvider1, TextBoxEndPeriod)

    End Sub

    Private Sub TextBoxFormula_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFormula.Enter
        TextBoxFormula.SelectAll()

    End Sub

    Private Sub TextBoxFormula_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxFormula.KeyPress
        Dim KeyValue As Integer

        KeyValue = Asc(e.KeyChar)
        ' Codes 42 to 57 cover * + , - . / and the digits; backspace (8) and space (32) are also
        ' let through, and Chr(0) discards any other key.
        If (KeyValue < 42 Or KeyValue > 57) And KeyValue <> 8 And KeyValue <> 32 Then
            e.KeyChar = Chr(0)
        End If
        ' Comma and period are then removed too, leaving only digits, the four operators, space
        ' and backspace.
        If KeyValue = 44 Or KeyValue = 46 Then
            e.KeyChar = Chr(0)
        End If

    End Sub

    Private Sub TextBoxFormula_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFormula.Validated
        ErrorProvider1.SetError(TextBoxFormula, "")

    End Sub

    Private Sub TextBoxFormula_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxFormula.Validating
        'Check #, operators and that there is two for each type...

        'Declarations...
        Dim FormulaArray1(32) As String, FormulaArray2(32) As String
        Dim Character As String
        Dim I, J, K As Short
        Dim Allow As Boolean

        Allow = True

        ' J counts finished operands in FormulaArray1 and K finished operators in FormulaArray2;
        ' only the first 32 characters are read, and spaces match no case, so "1 2" reads as
        ' operand 12.
        J = 0
        K = 0
        For I = 1 To 32
            'Read formula...
            Character = Mid(TextBoxFormula.Text, I, 1)
            Select Case Character
                Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                    FormulaArray1(J) = FormulaArray1(J) & Character
                    ' A digit that follows operator text closes that operator, so K moves on to a
                    ' new slot.
                    If FormulaArray2(K) <> "" Then K = K + 1
                Case "+", "-", "*", "/"
                    FormulaArray2(K) = FormulaArray2(K) & Character
                    ' An operator that follows digits closes that operand, so J moves on; a
                    ' leading operator does not advance J.
                    If FormulaArray1(J) <> "" Then J = J + 1
            End Select

            'Compare strings...
            If Len(FormulaArray2(K)) > 1 Then Allow = False

            'Other checks...
            If Val(FormulaArray1(J)) > 50 Then Allow = False

        Next I

        ' Tracing "3+4": J becomes 1 at "+", K becomes 1 at "4", so J = K = 1 and the formula
        ' passes. "3+" ends with J=1, K=0, and a single "3" leaves J=0, so both fail, as do two
        ' operators in a row (length above 1) or any operand over 50.
        e.Cancel = Not (Allow And J = K And J <> 0)
        If e.Cancel Then
            ErrorProvider1.SetError(TextBoxFormula, "Please enter the Formula.")
        End If

    End Sub

    Private Sub TextBoxStartBudget_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxStartBudget.Enter
        TextBoxStartBudget.SelectAll()

    End Sub

    Private Sub TextBoxStartBudget_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxStartBudget.Validated
        ErrorProvider1.SetError(TextBoxStartBudget, "")

    End Sub

    Private Sub TextBoxStartBudget_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxStartBudget.Validating
        e.Cancel = Not IsValid_Number(ErrorProvider1, TextBoxStartBudget)

    End Sub

    Private Sub TextBoxStartPeriod_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxStartPeriod.Enter
        TextBoxStartPeriod.SelectAll()

    End Sub

    Private Sub TextBoxStartPeriod_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxStartPeriod.Validated
        ErrorProvider1.SetError(TextBoxStartPeriod, "")

    End Sub

    Private Sub TextBoxStartPeriod_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxStartPeriod.Validating
        e.Cancel = Not IsValid_Number(ErrorProvider1, TextBoxStartPeriod)

    End Sub

    Private Sub TextBoxValue_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValue.Enter
        TextBoxValue.SelectAll()

    End Sub

    Private Sub TextBoxValue_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValue.Validated
        ErrorProvider1.SetError(TextBoxValue, "")

    End Sub

    Private Sub TextBoxValue_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxValue.Validating
        ' The value box uses the same IsValid_Number check as the period and budget boxes.
        e.Cancel = Not IsValid_Number(ErrorProvider1, TextBoxValue)

    End Sub

End Class
