Partial Public Class frmBudgets
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Budgets As New ADODB.Recordset
    Private BudgetSets As New ADODB.Recordset
    Private Params As New ADODB.Recordset
    Private Special As New ADODB.Recordset
    Private Snap As New ADODB.Recordset
    ''' <summary>
    ''' The four group headings; valid indexes run from 0 to 3.
    ''' </summary>
    Private T() As String = {"Budgets", "Closing", "Opening Balances", "Valuations"}
    ''' <summary>
    ''' True while the form shows a set that has no row in Budget Sets yet. ButtonNew sets it, and
    ''' Find sets it when the typed code matches no list item. Loading a set clears it. Save then
    ''' inserts rather than updates, and the line tabs stay locked.
    ''' </summary>
    Dim New_Flag As Boolean
    ''' <summary>
    ''' Holds the code as loaded from the list, or "" for a new set. It is padded to five characters
    ''' with LSet wherever it becomes a query value.
    ''' </summary>
    Dim Old_Code As String = ""
    ''' <summary>
    ''' True when the shown set has unsaved edits. Save_It gets this field ByRef, so a save that
    ''' clears the field during Save_It is seen by Save_It's own check.
    ''' </summary>
    Dim Save_Flag As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing until something assigns it, so this check prevents a
        ' NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' On a line tab this removes the current grid line. On the set tab it removes the whole set,
    ''' after asking for confirmation.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim Cmd As New ADODB.Command, I As Short

        ' Tab 0 holds the set fields; any higher tab holds one of the six line grids.
        If TabControl1.SelectedIndex > 0 Then
            If Grid_DeleteLine(Current_Grid(), Me.Text) Then Save_Flag = True
        ElseIf Trim(Old_Code) = "" Then
            ' the blank set is This Year's, which the calculator falls back on
            MessageBox.Show("This Set cannot be deleted.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf MessageBox.Show("Please confirm the deletion of this Set.", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            ' The set's rows in each of the four tables named in T are deleted first, then its own
            ' Budget Sets row. The loop runs I = 0 to 3.
            Cmd.ActiveConnection = cn
            For I = 0 To UBound(T)
                Cmd.CommandText = "DELETE FROM [" & T(I) & "] WHERE [Set Number] = ?"
                Cmd.Execute(, New Object() {LSet(Old_Code, 5)})
            Next I
            Cmd.CommandText = "DELETE FROM [Budget Sets] WHERE [Set Number] = ?"
            Cmd.Execute(, New Object() {LSet(Old_Code, 5)})
            ComboBoxCode.Items.Remove(Old_Code)
            ' Cleared before the next set is picked, so the reload or ButtonNew_Click does not
            ' treat the deleted set as having changes to save.
            Save_Flag = False
            If ComboBoxCode.Items.Count > 0 Then
                List_Seek(ComboBoxCode, Old_Code, True, True)
            Else
                ' ButtonNew_Click starts a blank set when no set is left. The tab index is 0 here,
                ' so it takes its reset branch.
                ButtonNew_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Close()
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        ' Save_It returns True only when the user cancels or the save fails, so the search runs
        ' only when it is False.
        If Save_It(Save_Flag) = False Then
            Find_Code("Find", "Find Set Number:", "", "", ComboBoxCode, ComboBoxCode, 5)
            ' A code typed in Find that matches no list item leaves SelectedIndex at -1, and the
            ' form then treats it as a new set.
            New_Flag = (ComboBoxCode.SelectedIndex = -1)
            ComboBoxCode.Focus()
        End If
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Show_Help(Me, 8006)
    End Sub

    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        If TabControl1.SelectedIndex > 0 Then
            ' On a line tab, New adds a grid line instead of starting a set. Load turns off the
            ' grids' own new-row line.
            Grid_AddNew(Current_Grid())
        ElseIf Save_It(Save_Flag) = False Then
            ComboBoxCode.Text = ""
            TextBoxDescription.Text = ""
            CheckBoxOpeningBalances.Checked = False
            CheckBoxValuations.Checked = False
            CheckBoxDepreciation.Checked = False
            ' Empties all six line tables, so no lines of the previous set stay bound to the
            ' grids.
            DataSetBudgets.Clear()
            Set_Numbers("")
            ComboBoxCode.Focus()
            Old_Code = ""
            Save_Flag = False
            New_Flag = True
        End If
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        If TabControl1.SelectedIndex > 0 Then
            Grid_Next(Current_Grid())
        ElseIf Save_It(Save_Flag) = False Then
            List_Next(ComboBoxCode)
        End If
    End Sub

    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
        If TabControl1.SelectedIndex > 0 Then
            Grid_Previous(Current_Grid())
        ElseIf Save_It(Save_Flag) = False Then
            List_Previous(ComboBoxCode)
        End If
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim New_Code As String

        ' The code is padded or cut to five characters, the width used in every query. For example
        ' "A1" becomes "A1" followed by three spaces.
        New_Code = LSet(ComboBoxCode.Text, 5)
        ' Only a new set must have a non-blank code. An existing set saved with a blank code
        ' passes this check.
        If New_Flag And Trim(New_Code) = "" Then
            MessageBox.Show("Please enter the Set Number.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBoxCode.Focus()
        ElseIf Trim(TextBoxDescription.Text) = "" Then
            MessageBox.Show("Please enter the Description.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBoxDescription.Focus()
        ElseIf New_Flag Then
            ' Set_Record fills the five placeholders in order: description, the three flags, then
            ' the code. The BOY balances and Modified start at 0.
            Set_Record("INSERT INTO [Budget Sets] ([Desc],[Own Opening Balances],[Own Opening Valuations],[Own Depreciation]" _
                & ",[Set Number],[BOY Bank Balance],[BOY Cash in Hand],[Modified]) VALUES (?,?,?,?,?,0,0,0)", New_Code)
        Else
            ' Grid lines are written first, still under the old set number, so the rename in
            ' Set_Record moves them along with the set.
            Update_Grids()
            Set_Record("UPDATE [Budget Sets] SET [Desc] = ?,[Own Opening Balances] = ?,[Own Opening Valuations] = ?" _
                & ",[Own Depreciation] = ?,[Set Number] = ? WHERE [Set Number] = ?", New_Code, LSet(Old_Code, 5))
        End If
    End Sub

    Private Sub Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDescription.TextChanged _
        , CheckBoxOpeningBalances.CheckedChanged, CheckBoxValuations.CheckedChanged, CheckBoxDepreciation.CheckedChanged _
        , ClassDataGridView1.CellValueChanged, ClassDataGridView2.CellValueChanged, ClassDataGridView3.CellValueChanged _
        , ClassDataGridView4.CellValueChanged, ClassDataGridView5.CellValueChanged, ClassDataGridView6.CellValueChanged
        ' Programmatic changes also mark the record unsaved.
        Save_Flag = True
    End Sub

    Private Sub ComboBoxCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCode.KeyPress
        ' An apostrophe is replaced by a null character, so it never reaches the code text.
        If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
    End Sub

    Private Sub ComboBoxCode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxCode.SelectedIndexChanged
        Dim Cmd As New ADODB.Command

        ' Typed text leaves no selection; exit so the typed entry is kept.
        If ComboBoxCode.SelectedIndex = -1 Then Exit Sub
        Cmd.ActiveConnection = cn
        Cmd.CommandText = "SELECT * FROM [Budget Sets] WHERE [Set Number] = ?"
        ' The recordset from Execute replaces the one held in BudgetSets.
        BudgetSets = Cmd.Execute(, New Object() {LSet(ComboBoxCode.Text, 5)})
        If Not BudgetSets.EOF Then
            TextBoxDescription.Text = Trim(BudgetSets.Fields("Desc").Value)
            ' Stored flags are read as numbers, and any non-zero value ticks the box. Set_Record
            ' writes them as 0 or 1.
            CheckBoxOpeningBalances.Checked = BudgetSets.Fields("Own Opening Balances").Value <> 0
            CheckBoxValuations.Checked = BudgetSets.Fields("Own Opening Valuations").Value <> 0
            CheckBoxDepreciation.Checked = BudgetSets.Fields("Own Depreciation").Value <> 0
        End If
        BudgetSets.Close()
        ' Sets the default key values for lines added to this set. Each adapter below is then
        ' filled with only the padded set's lines.
        Set_Keys(LSet(ComboBoxCode.Text, 5))
        PaymentsTableAdapter.Fill(DataSetBudgets.Payments, LSet(ComboBoxCode.Text, 5))
        ReceiptsTableAdapter.Fill(DataSetBudgets.Receipts, LSet(ComboBoxCode.Text, 5))
        Opening_BalancesTableAdapter.Fill(DataSetBudgets.Opening_Balances, LSet(ComboBoxCode.Text, 5))
        ValuationsTableAdapter.Fill(DataSetBudgets.Valuations, LSet(ComboBoxCode.Text, 5))
        Closing_CreditorsTableAdapter.Fill(DataSetBudgets.Closing_Creditors, LSet(ComboBoxCode.Text, 5))
        Closing_DebtorsTableAdapter.Fill(DataSetBudgets.Closing_Debtors, LSet(ComboBoxCode.Text, 5))
        Set_Numbers(ComboBoxCode.Text)
        ' Old_Code is the stored key used by the WHERE clause of update and delete.
        Old_Code = ComboBoxCode.Text
        ' Loading fires TextChanged, which sets Save_Flag; it must be cleared after, not before.
        Save_Flag = False
        New_Flag = False
    End Sub

    ''' <summary>
    ''' Maps tab indexes 1 to 5 to grids 1 to 5. Index 6, and any other value including 0, gives
    ''' grid 6, so callers check for index 0 before calling.
    ''' </summary>
    Private Function Current_Grid() As DataGridView
        Select Case TabControl1.SelectedIndex
            Case 1
                Return ClassDataGridView1
            Case 2
                Return ClassDataGridView2
            Case 3
                Return ClassDataGridView3
            Case 4
                Return ClassDataGridView4
            Case 5
                Return ClassDataGridView5
            Case Else
                Return ClassDataGridView6
        End Select
    End Function

    Private Sub frmBudgets_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the save prompt, or a failed save, keeps the form open.
        e.Cancel = Save_It(Save_Flag)
    End Sub

    Private Sub frmBudgets_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Mono adds a bound grid's own new-row line twice, so New adds the lines instead
        For Each Grid As DataGridView In New DataGridView() {ClassDataGridView1, ClassDataGridView2, ClassDataGridView3, ClassDataGridView4, ClassDataGridView5, ClassDataGridView6}
            ' Each grid's built-in new-row line is turned off.
            Grid.AllowUserToAddRows = False
        Next
        ' The list is filled in ascending set-number order, one pass through a forward-only
        ' cursor.
        BudgetSets.Open("SELECT * FROM [Budget Sets] ORDER BY [Set Number] ASC", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While BudgetSets.EOF = False
            ComboBoxCode.Items.Add(BudgetSets.Fields("Set Number").Value)
            BudgetSets.MoveNext()
        End While
        BudgetSets.Close()
        If ComboBoxCode.Items.Count > 0 Then
            ' Selecting the first code fires ComboBoxCode_SelectedIndexChanged, which loads that
            ' set.
            ComboBoxCode.SelectedIndex = 0
        Else
            ButtonNew_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the caller must stop: the user chose Cancel, or chose Yes but the save
    ''' left the flag set.
    ''' </summary>
    Private Function Save_It(ByRef Save_Flag As Boolean) As Boolean
        Dim Ans As Short

        Ans = Check_Save(Save_Flag)
        If Ans = MsgBoxResult.Yes Then
            ' ButtonSave_Click clears the field passed in only when Set_Record succeeds. A
            ' validation message or a failed execute leaves it True.
            ButtonSave_Click(ButtonSave, New System.EventArgs())
            ' still True means the save failed
            If Save_Flag = True Then Ans = MsgBoxResult.Cancel
        End If
        Save_It = (Ans = MsgBoxResult.Cancel)
    End Function

    Private Sub Set_Keys(ByVal X As String)
        ' the hidden key columns of a new line: the set, and payments (0) or receipts (1)
        For Each Table As DataTable In DataSetBudgets.Tables
            Table.Columns("Set Number").DefaultValue = X
            ' Abs of a VB Boolean gives 1 for True (stored as -1) and 0 for False. So Receipts and
            ' Closing_Debtors lines get Type 1, and all other tables get 0.
            If Table.Columns.Contains("Type") Then Table.Columns("Type").DefaultValue = Abs(Table Is DataSetBudgets.Receipts Or Table Is DataSetBudgets.Closing_Debtors)
            If Table.Columns.Contains("Sub Code") Then Table.Columns("Sub Code").DefaultValue = Space(3)
            ' a line left before its code is typed keeps a blank code, which Save leaves out
            If Table.Columns.Contains("Analysis Code") Then Table.Columns("Analysis Code").DefaultValue = Space(4)
            If Table.Columns.Contains("Aggregate Code") Then Table.Columns("Aggregate Code").DefaultValue = Space(3)
            ' A new line starts at Sequence 1.
            If Table.Columns.Contains("Sequence") Then Table.Columns("Sequence").DefaultValue = 1
            ' the calculator adds up every amount of a line, so none is left empty
            For Each Column As DataColumn In Table.Columns
                If Column.DataType Is GetType(Decimal) Then Column.DefaultValue = 0D
            Next
        Next
    End Sub

    Private Sub Set_Numbers(ByVal X As String)
        ' Each tab shows the current set number; a new set shows "".
        TextBoxSetNumberPayments.Text = X
        TextBoxSetNumberReceipts.Text = X
        TextBoxSetNumberOpeningBalances.Text = X
        TextBoxSetNumberValuations.Text = X
        TextBoxSetNumberCreditors.Text = X
        TextBoxSetNumberDebtors.Text = X
    End Sub

    ''' <summary>
    ''' Writes the set's own row with the SQL given, then renames its lines when the set number
    ''' changed, and selects the set again.
    ''' </summary>
    Private Sub Set_Record(ByVal SQL As String, ByVal New_Code As String, ByVal ParamArray Where() As Object)
        Dim Cmd As New ADODB.Command, I As Short
        ' The placeholders are filled in this order: description padded or cut to 32 characters,
        ' the three check boxes as 0 or 1, then the five-character code.
        Dim Values As New List(Of Object)(New Object() {LSet(TextBoxDescription.Text, 32), Abs(CheckBoxOpeningBalances.Checked) _
                , Abs(CheckBoxValuations.Checked), Abs(CheckBoxDepreciation.Checked), New_Code})

        ' the values of the WHERE clause, if the SQL has one, follow the set's own
        Values.AddRange(Where)
        Cmd.ActiveConnection = cn
        Cmd.CommandText = SQL
        Try
            Cmd.Execute(, Values.ToArray())
        Catch ex As Exception
            ' Any exception from the execute is shown as a duplicate set number, and nothing after
            ' this point runs.
            MessageBox.Show("The Set Number you entered already exists. Please enter a different one.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBoxCode.Focus()
            Exit Sub
        End Try
        ' A new set, or a renamed one, is reloaded through the list. For example, renaming "A" to
        ' "B" compares "B" padded to five with "A" padded to five, finds them different, and moves
        ' every line row.
        If New_Flag Or New_Code <> LSet(Old_Code, 5) Then
            If Not New_Flag Then
                For I = 0 To UBound(T)
                    ' For each of the four tables, lines stored under the old padded code are
                    ' moved to the new one.
                    Cmd.CommandText = "UPDATE [" & T(I) & "] SET [Set Number] = ? WHERE [Set Number] = ?"
                    Cmd.Execute(, New Object() {New_Code, LSet(Old_Code, 5)})
                Next I
            End If
            ComboBoxCode.Items.Remove(Old_Code)
            ' selecting the set reloads it and resets the flags
            ComboBoxCode.SelectedIndex = ComboBoxCode.Items.Add(New_Code)
        Else
            ' When the code is unchanged there is nothing to reload, so only the flag is cleared.
            Save_Flag = False
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The set tab needs no checks. Resetting the index to 0 below re-enters this handler and
        ' leaves here.
        If TabControl1.SelectedIndex = 0 Then Exit Sub
        ' the lines of a set need the set saved first
        If New_Flag Then
            ' Setting the flag makes Save_It prompt to save a new set. A refusal, a cancel or a
            ' failed save leaves New_Flag True and sends the user back to tab 0.
            Save_Flag = True
            If Save_It(Save_Flag) Or New_Flag Then
                TabControl1.SelectedIndex = 0
                Exit Sub
            End If
        End If
        Current_Grid().Focus()
    End Sub

    Private Sub TextBoxDescription_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDescription.Enter
        ' Selecting all the text lets typing replace the whole description.
        TextBoxDescription.SelectAll()
    End Sub

    Private Sub TextBoxDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxDescription.KeyPress
        ' Apostrophes are blocked in the description in the same way as in the code.
        If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
    End Sub

    Private Sub Update_Grids()
        ' Validate commits the edit of the focused control. Each Grid_EndEdit comes before its
        ' adapter's Update, so a cell still being edited reaches the table before the table's
        ' changes are written.
        Me.Validate()
        Grid_EndEdit(ClassDataGridView1)
        PaymentsTableAdapter.Update(DataSetBudgets.Payments)
        Grid_EndEdit(ClassDataGridView2)
        ReceiptsTableAdapter.Update(DataSetBudgets.Receipts)
        Grid_EndEdit(ClassDataGridView3)
        Opening_BalancesTableAdapter.Update(DataSetBudgets.Opening_Balances)
        Grid_EndEdit(ClassDataGridView4)
        ValuationsTableAdapter.Update(DataSetBudgets.Valuations)
        Grid_EndEdit(ClassDataGridView5)
        Closing_CreditorsTableAdapter.Update(DataSetBudgets.Closing_Creditors)
        Grid_EndEdit(ClassDataGridView6)
        Closing_DebtorsTableAdapter.Update(DataSetBudgets.Closing_Debtors)
    End Sub

End Class
