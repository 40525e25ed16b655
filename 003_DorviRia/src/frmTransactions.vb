Imports ADODB
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTransactions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the designer's components; Dispose releases it only when disposing is True and the
    ''' container was created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'contains bank cash and all others
    ''' <summary>
    ''' Short holds -32768 to 32767 and starts at 0, so a test for 0 cannot tell an unset field from
    ''' one deliberately set to 0. The same applies to MainTab, Main_Type, OffSet, ThisYearNo and
    ''' Trans_Year.
    ''' </summary>
    Dim Contra_Type As Short
    ''' <summary>
    ''' Boolean fields start as False, so each of these flags is off until code sets it.
    ''' </summary>
    Dim DeleteEnabled As Boolean
    Dim FreeAccess As Boolean
    Dim MainTab As Short
    ''' <summary>
    ''' Type of the entries this form edits, 0 or 1, taken from TransType on load. ButtonSave_Click
    ''' uses it as an index into a two-element array, so no other value works there.
    ''' </summary>
    Dim Main_Type As Short
    ''' <summary>
    ''' True from ButtonNew_Click until the entry is saved or another entry is loaded. While it is
    ''' True, ButtonSave_Click takes a fresh number instead of reusing Selected_Code.
    ''' </summary>
    Dim New_Flag As Boolean
    ''' <summary>
    ''' The Year End Month from Business Parameters. It offsets the period labels on load and the
    ''' month-to-period mapping in Get_PeriodNo.
    ''' </summary>
    Dim OffSet As Short
    ''' <summary>
    ''' Set by every change handler and cleared by Load_Record, ButtonNew_Click and a main-entry
    ''' delete. Save_It receives this field ByRef and reads it after a save attempt.
    ''' </summary>
    Dim Save_Flag As Boolean
    ''' <summary>
    ''' A String field starts as Nothing rather than an empty string. In Visual Basic, Selected_Code
    ''' = "" is True while it is Nothing, but calling a member such as Length on it throws
    ''' NullReferenceException.
    ''' </summary>
    Dim Selected_Code As String
    ''' <summary>
    ''' The calendar year of the Year End Date plus one. Load passes one less than this to
    ''' Get_Period when building the period names.
    ''' </summary>
    Dim ThisYearNo As Short
    ''' <summary>
    ''' Copied from TransYear on load. It is the first key of every Transactions, Transaction
    ''' Details, Control Values and analysis query on this form.
    ''' </summary>
    Dim Trans_Year As Short

    ''' <summary>
    ''' Adds a name typed by the user to Names and to both name lists, then selects it. Any
    ''' exception from the insert is reported as an existing name, and then neither list changes.
    ''' </summary>
    Private Sub ButtonAddName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddName.Click
        Dim Name As String, Cmd As New Command, Ref As Integer = 1

        Name = Get_Input("Names", "Please enter the new Name.", "Name:", 32, "")
        ' A blank or empty entry leaves here, before Names is read or written.
        If Trim(Name) = "" Then Exit Sub
        ' Descending Ref order puts the highest Ref first. For example, a highest Ref of 14 gives
        ' 15, and an empty table leaves Ref at 1.
        Snap.Open("SELECT * FROM [Names] ORDER BY [Ref] DESC", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        If Not Snap.EOF Then Ref = Snap.Fields("Ref").Value + 1
        Snap.Close()
        Cmd.ActiveConnection = cn
        Cmd.CommandText = "INSERT INTO [Names] ([Code],[Ref],[Address 1],[Address 2],[Address 3],[Address 4],[Tel Number],[Fax Number],[Type]) VALUES (?,?,?,?,?,?,?,?,?)"
        Try
            ' The address and phone columns are filled with spaces, 32 or 20 wide, and Type
            ' records which kind of entry the name was added from.
            Cmd.Execute(, New Object() {Name, Ref, Space(32), Space(32), Space(32), Space(32), Space(20), Space(20), Main_Type})
        Catch ex As Exception
            MessageBox.Show("The Name you entered already exists.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try
        ' Items.Add returns the new name's position, and the Ref is inserted at that same position
        ' in ComboBoxNameCode. The two lists therefore stay index-for-index parallel, sorted or
        ' not.
        ComboBoxNameCode.Items.Insert(ComboBoxName.Items.Add(Trim(Name)), Ref)
        ComboBoxName.SelectedIndex = ComboBoxName.FindStringExact(Trim(Name))
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim Cmd As New Command

        ' A new, unsaved entry has an empty Selected_Code, so there is nothing to delete.
        If Trim(Selected_Code) = "" Then Exit Sub
        ' Tab pages from index 2 on hold the analysis grids. There the button removes the current
        ' grid line instead of the whole entry.
        If TabControl1.SelectedIndex >= 2 Then
            If Grid_DeleteLine(Current_Grid(), Me.Text) Then Save_Flag = True
        ElseIf MessageBox.Show("Please confirm the deletion of this " & PayOrRec(Main_Type) & ".", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            ' a deleted entry keeps its number, marked D, and counts no more
            Cmd.ActiveConnection = cn
            ' One statement marks both the main entry and its contra. For example, payment 5 with
            ' contra number 3 marks payment 5 and receipt 3.
            Cmd.CommandText = "UPDATE [Transactions] SET [Status] = 'D' WHERE [Year] = ? AND (([Type] = ? AND [Transaction Number] = ?) OR ([Type] = ? AND [Transaction Number] = ?))"
            Cmd.Execute(, New Object() {Trans_Year, Main_Type, CInt(Selected_Code), Contra_Type, CInt(Val(TextBoxContraNumber.Text))})
            ComboBoxTransactionNumber.Items.Remove(Selected_Code)
            ' Cleared so that moving to another entry does not prompt to save the deleted one.
            Save_Flag = False
            If ComboBoxTransactionNumber.Items.Count > 0 Then
                ' The deleted number is no longer in the list when List_Seek is given it.
                List_Seek(ComboBoxTransactionNumber, Selected_Code, True, True)
            Else
                ' With no entries left, the form falls back to a blank new entry.
                ButtonNew_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Close()
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        ' Save_It returns True only when the user cancels or the save fails; either way, Find is
        ' skipped and the current entry stays.
        If Save_It(Save_Flag) = False Then
            Find_Code("Find", "Find " & PayOrRec(Main_Type) & " Number:", "", "", ComboBoxTransactionNumber, ComboBoxTransactionNumber, 6)
            ComboBoxTransactionNumber.Focus()
        End If
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        ' The help topic follows the entry type: 3001 for type 0 and 3002 for type 1.
        Show_Help(Me, 3001 + Main_Type)
    End Sub

    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        ' On the analysis pages, New adds a grid line, because the grids' own new-row line is
        ' turned off on load.
        If TabControl1.SelectedIndex >= 2 Then
            Grid_AddNew(Current_Grid())
        ElseIf Save_It(Save_Flag) = False Then
            ComboBoxTransactionNumber.Text = ""
            Selected_Code = ""
            ' Trans_Date is the date of the last saved entry, or the form's starting date if
            ' nothing has been saved yet.
            DateTimePickerDate.Value = Trans_Date
            TextBoxDescription.Text = ""
            TextBoxCashValue.Text = "0"
            TextBoxBankValue.Text = "0"
            TextBoxContraValue.Text = "0"
            TextBoxChequeNumber.Text = ""
            TextBoxContraNumber.Text = "0"
            ComboBoxStatus.SelectedIndex = 0
            ComboBoxName.SelectedIndex = -1
            For I As Short = 1 To 12
                Schedule(I).Checked = False
            Next I
            ' Empties all the analysis tables, so the new entry starts with no lines.
            DataSetTransactions.Clear()
            ' New lines made before the first save carry number 0; ButtonSave_Click renumbers them
            ' once the real number is known.
            Set_Keys(0)
            TabControl1.SelectedIndex = 0
            DateTimePickerDate.Focus()
            ' The resets above fire the change handlers, so the flag is cleared only after them.
            Save_Flag = False
            New_Flag = True
        End If
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        If TabControl1.SelectedIndex >= 2 Then
            Grid_Next(Current_Grid())
        ElseIf Save_It(Save_Flag) = False Then
            List_Next(ComboBoxTransactionNumber)
        End If
    End Sub

    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
        If TabControl1.SelectedIndex >= 2 Then
            Grid_Previous(Current_Grid())
        ElseIf Save_It(Save_Flag) = False Then
            List_Previous(ComboBoxTransactionNumber)
        End If
    End Sub

    ''' <summary>
    ''' Saves the entry and its contra in a fixed order. First the checks, which may leave without
    ''' writing. Then the numbers are assigned and the Transactions rows are replaced. Then the
    ''' analysis lines are renumbered and written, and then the schedule. Any early exit leaves
    ''' Save_Flag True, and Save_It reads that as a failed save.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim Cmd As New Command, Number As Integer, Contra_Number As Integer, I As Short, Amount As Decimal, Scheduled As Boolean
        ' Indexed by entry type: type 0 uses the payments counter and type 1 the receipts counter
        ' in Control Values.
        Dim Counter() As String = {"No of Payments", "No of Receipts"}

        ' the boxes in use must hold valid values before anything is written
        If Not ValidateChildren(ValidationConstraints.Enabled) Then Exit Sub
        ' Commits any cell still being edited so that Analysed counts it.
        For Each Grid As DataGridView In Grids()
            Grid_EndEdit(Grid)
        Next
        If ComboBoxPeriod.SelectedIndex = -1 Then
            MessageBox.Show("Please enter the Period.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBoxPeriod.Focus()
            Exit Sub
        End If
        ' The main analysis must cover cash, bank and contra together. For example, cash 0, bank
        ' 60 and contra 40 gives 100.
        Amount = CDec(TextBoxCashValue.Text) + CDec(TextBoxBankValue.Text) + CDec(TextBoxContraValue.Text)
        If Analysed(DataSetTransactions.Main_Analysis) <> Amount Or (CDec(TextBoxContraValue.Text) <> 0 And Analysed(DataSetTransactions.Contra_Analysis) <> CDec(TextBoxContraValue.Text)) Then
            MessageBox.Show("The Analysis does not agree with the Amount.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Cmd.ActiveConnection = cn
        ' Val of an empty Selected_Code gives 0, but a new entry replaces that number just below.
        Number = Val(Selected_Code)
        Contra_Number = Val(TextBoxContraNumber.Text)
        ' a new entry, or a new contra, takes the next number of its type
        If New_Flag Then Number = Next_Number(Main_Type, Counter(Main_Type))
        ' A contra value on an entry with no contra number yet claims the next number of the
        ' opposite type.
        If Contra_Number = 0 And CDec(TextBoxContraValue.Text) <> 0 Then Contra_Number = Next_Number(Contra_Type, Counter(Contra_Type))
        ' Saving replaces the row: any row with this key is deleted and then inserted afresh.
        Cmd.CommandText = "DELETE FROM [Transactions] WHERE [Year] = ? AND [Type] = ? AND [Transaction Number] = ?"
        Cmd.Execute(, New Object() {Trans_Year, Main_Type, Number})
        Cmd.CommandText = "INSERT INTO [Transactions] ([Year],[Type],[Transaction Number],[Period],[Date],[Desc],[Name],[Contra],[Cash],[Bank]" _
            & ",[Cheque Number],[Main or Contra],[Contra Number],[Bank Number],[Status],[Date Reconcilled]) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        ' Period is the list index plus one. Name is the Ref at the selected name's index, and
        ' Math.Max reads index 0 when no name is selected. Status index 0 to 3 becomes a space, R,
        ' V or B.
        Cmd.Execute(, New Object() {Trans_Year, Main_Type, Number, ComboBoxPeriod.SelectedIndex + 1, DateTimePickerDate.Value.Date _
            , LSet(TextBoxDescription.Text, 32), Val(ComboBoxNameCode.Items(Math.Max(0, ComboBoxName.SelectedIndex)) & ""), CDec(TextBoxContraValue.Text) _
            , CDec(TextBoxCashValue.Text), CDec(TextBoxBankValue.Text), LSet(TextBoxChequeNumber.Text, 12), "M", Contra_Number, Val(TextBoxBankNumber.Text) _
            , Mid(" RVB", ComboBoxStatus.SelectedIndex + 1, 1), DateTimePickerDateReconcilled.Value.Date})
        If Contra_Number <> 0 Then
            Cmd.CommandText = "DELETE FROM [Transactions] WHERE [Year] = ? AND [Type] = ? AND [Transaction Number] = ?"
            Cmd.Execute(, New Object() {Trans_Year, Contra_Type, Contra_Number})
            Cmd.CommandText = "INSERT INTO [Transactions] ([Year],[Type],[Transaction Number],[Period],[Date],[Desc],[Name],[Contra],[Cash],[Bank]" _
                & ",[Cheque Number],[Main or Contra],[Contra Number],[Bank Number],[Status],[Date Reconcilled]) VALUES (?,?,?,?,?,?,?,?,0,0,?,'C',?,0,?,?)"
            Cmd.Execute(, New Object() {Trans_Year, Contra_Type, Contra_Number, ComboBoxPeriod.SelectedIndex + 1, DateTimePickerDate.Value.Date _
                , LSet(TextBoxDescription.Text, 32), Val(ComboBoxNameCode.Items(Math.Max(0, ComboBoxName.SelectedIndex)) & ""), CDec(TextBoxContraValue.Text) _
                , LSet(TextBoxChequeNumber.Text, 12), Number, Mid(" RVB", ComboBoxStatus.SelectedIndex + 1, 1), DateTimePickerDateReconcilled.Value.Date})
        End If
        ' Written back before Set_Keys, which reads this box for the contra tables' key. Later
        ' saves then reuse the same contra number.
        TextBoxContraNumber.Text = Contra_Number
        ' the lines take the entry's numbers before they are written
        Set_Keys(Number)
        For Each Table As DataTable In DataSetTransactions.Tables
            For Each Row As DataRow In Table.Select("", "", DataViewRowState.CurrentRows)
                ' Only current rows are renumbered, since deleted rows are left out by the row
                ' state filter. Main tables take the entry number and contra tables the contra
                ' number.
                Row("Transaction Number") = IIf(Table.TableName.StartsWith("Main"), Number, Contra_Number)
            Next
        Next
        Update_Grids()

        ' the days of a scheduled entry
        Cmd.CommandText = "DELETE FROM [Transaction Details] WHERE [Year] = ? AND [Type] = ? AND [Transaction Number] = ?"
        Cmd.Execute(, New Object() {Trans_Year, Main_Type, Number})
        Scheduled = False
        For I = 1 To 12
            If Schedule(I).Checked Then Scheduled = True
        Next I
        If Scheduled Then
            Cmd.CommandText = "INSERT INTO [Transaction Details] ([Year],[Type],[Transaction Number],[Starting Date],[Ending Date],[Suspended]) VALUES (?,?,?,?,?,?)"
            ' A checked box is True, which Visual Basic stores as -1, so Abs gives 1.
            Cmd.Execute(, New Object() {Trans_Year, Main_Type, Number, DateTimePickerStartDate.Value.Date, DateTimePickerEndDate.Value.Date, Abs(CheckBoxSuspended.Checked)})
            For I = 1 To 12
                ' Each month has its own four columns, named with the month number, for example
                ' Period 3, Day 3, Selected 3 and Activated 3.
                Cmd.CommandText = "UPDATE [Transaction Details] SET [Period " & I & "] = ?, [Day " & I & "] = ?, [Selected " & I & "] = ?, [Activated " & I & "] = ?" _
                    & " WHERE [Year] = ? AND [Type] = ? AND [Transaction Number] = ?"
                ' An empty day box gives Val 0. The period comes from Get_PeriodNo, which maps the
                ' month number onto the accounting period.
                Cmd.Execute(, New Object() {Get_PeriodNo(I), Val(Days(I).Text), Abs(Schedule(I).Checked), Val(Activated(I).Text), Trans_Year, Main_Type, Number})
            Next I
        End If

        Selected_Code = CStr(Number)
        If New_Flag Then
            New_Flag = False
            ' Selecting the new item fires SelectedIndexChanged, which runs Load_Record and clears
            ' Save_Flag. Existing entries reload directly instead.
            ComboBoxTransactionNumber.SelectedIndex = ComboBoxTransactionNumber.Items.Add(Selected_Code)
        Else
            Load_Record()
        End If
        ' The next new entry defaults to this entry's date.
        Trans_Date = DateTimePickerDate.Value.Date
    End Sub

    ''' <summary>
    ''' Looks the box up by name on TabPage2; a name with no matching control returns Nothing.
    ''' </summary>
    Private Function Activated(ByVal I As Short) As TextBox
        Return TabPage2.Controls("TextBoxActivated" & I)
    End Function

    ''' <summary>
    ''' Sums Value over current rows only, skipping nulls and deleted lines. For example, lines of
    ''' 30, null and 70 give 100.
    ''' </summary>
    Private Function Analysed(ByVal Table As DataTable) As Decimal
        Analysed = 0
        For Each Row As DataRow In Table.Select("", "", DataViewRowState.CurrentRows)
            If Not IsDBNull(Row("Value")) Then Analysed += Row("Value")
        Next
    End Function

    ''' <summary>
    ''' TextBoxPeriod7 to 9 are not listed here; their own TextChanged handlers further down set the
    ''' same flag.
    ''' </summary>
    Private Sub Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxName.SelectedIndexChanged _
        , ComboBoxPeriod.SelectedIndexChanged, ComboBoxStatus.SelectedIndexChanged, DateTimePickerDate.TextChanged _
        , DateTimePickerDateReconcilled.TextChanged, DateTimePickerEndDate.TextChanged, DateTimePickerStartDate.TextChanged _
        , TextBoxBankValue.TextChanged, TextBoxCashValue.TextChanged, TextBoxContraValue.TextChanged, TextBoxChequeNumber.TextChanged _
        , TextBoxDescription.TextChanged, TextBoxPeriod1.TextChanged, TextBoxPeriod2.TextChanged, TextBoxPeriod3.TextChanged _
        , TextBoxPeriod4.TextChanged, TextBoxPeriod5.TextChanged, TextBoxPeriod6.TextChanged, TextBoxPeriod10.TextChanged _
        , TextBoxPeriod11.TextChanged, TextBoxPeriod12.TextChanged
        ' Programmatic changes also mark the record unsaved.
        Save_Flag = True
    End Sub

    ''' <summary>
    ''' The period number is read from the box's name. "CheckBoxPeriod" is 14 characters long, so
    ''' "CheckBoxPeriod12" gives 12 from position 15.
    ''' </summary>
    Private Sub CheckBoxPeriod_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPeriod1.CheckedChanged _
        , CheckBoxPeriod2.CheckedChanged, CheckBoxPeriod3.CheckedChanged, CheckBoxPeriod4.CheckedChanged, CheckBoxPeriod5.CheckedChanged _
        , CheckBoxPeriod6.CheckedChanged, CheckBoxPeriod7.CheckedChanged, CheckBoxPeriod8.CheckedChanged, CheckBoxPeriod9.CheckedChanged _
        , CheckBoxPeriod10.CheckedChanged, CheckBoxPeriod11.CheckedChanged, CheckBoxPeriod12.CheckedChanged
        ' a period's day is entered only for a period the entry is scheduled in
        Days(Val(Mid(sender.Name, 15))).Enabled = sender.Checked
        Save_Flag = True
    End Sub

    Private Sub ComboBoxTransactionNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxTransactionNumber.KeyPress
        ' The apostrophe key is swallowed by replacing it with character 0, so a quote never
        ' reaches the box.
        If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
    End Sub

    Private Sub ComboBoxTransactionNumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxTransactionNumber.SelectedIndexChanged
        ' Typed text leaves no selection; exit so the typed entry is kept.
        If ComboBoxTransactionNumber.SelectedIndex = -1 Then Exit Sub
        ' Loading is driven by the list text, so Selected_Code always matches the shown number.
        Selected_Code = ComboBoxTransactionNumber.Text
        Load_Record()
    End Sub

    ''' <summary>
    ''' Called only when the selected tab index is 2 or more. Tab 2 holds the main grids and any
    ''' later tab the contra grids; the checked radio button picks one of three.
    ''' </summary>
    Private Function Current_Grid() As DataGridView
        If TabControl1.SelectedIndex = 2 Then
            If RadioButtonMainLastYear.Checked Then Return ClassDataGridView2
            If RadioButtonMainPrePayment.Checked Then Return ClassDataGridView3
            Return ClassDataGridView1
        End If
        If RadioButtonContraLastYear.Checked Then Return ClassDataGridView5
        If RadioButtonContraPrePayment.Checked Then Return ClassDataGridView6
        Return ClassDataGridView4
    End Function

    Private Function Grids() As DataGridView()
        ' The main grids come first, then the contra grids, in the same order the radio buttons
        ' use.
        Return New DataGridView() {ClassDataGridView1, ClassDataGridView2, ClassDataGridView3, ClassDataGridView4, ClassDataGridView5, ClassDataGridView6}
    End Function

    ''' <summary>
    ''' The day box for a month, found on TabPage2 by the name TextBoxPeriod followed by the number.
    ''' </summary>
    Private Function Days(ByVal I As Short) As TextBox
        Return TabPage2.Controls("TextBoxPeriod" & I)
    End Function

    Private Sub frmTransactions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled when the user cancels the save prompt or the save does not
        ' complete.
        e.Cancel = Save_It(Save_Flag)
    End Sub

    Private Sub frmTransactions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Cmd As New Command, I As Short

        ' Mono adds a bound grid's own new-row line twice, so New adds the lines instead
        For Each Grid As DataGridView In Grids()
            ' With the built-in new-row line off, ButtonNew_Click adds grid lines through
            ' Grid_AddNew.
            Grid.AllowUserToAddRows = False
        Next
        ' TransType and TransYear are set by the menu: payments 0, receipts 1; this year 0
        Main_Type = TransType
        ' The contra is always the other type: 0 gives 1, and 1 gives 0.
        Contra_Type = 1 - Main_Type
        Trans_Year = TransYear
        Text = PayOrRec(Main_Type) & "s"
        Params.Open("SELECT * FROM [Business Parameters]", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        OffSet = Params.Fields("Year End Month").Value
        ThisYearNo = Year(Params.Fields("Year End Date").Value) + 1
        Params.Close()
        For I = 1 To 12
            ' The labels start the month after the year end. For example, OffSet 3 passes 4 to 15
            ' to Get_Period, and values above 12 are passed as they are.
            ComboBoxPeriod.Items.Add(Get_Period(OffSet + I, ThisYearNo - 1, ""))
            Schedule(I).Text = Get_Period(OffSet + I, ThisYearNo - 1, "MMM")
            ' A day box stays disabled until its month is ticked; CheckBoxPeriod_CheckedChanged
            ' enables it.
            Days(I).Enabled = False
        Next I
        Names.Open("SELECT * FROM [Names] ORDER BY [Code] ASC", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        Do While Not Names.EOF
            ' The same parallel-list pairing as ButtonAddName_Click, so a name's index in
            ' ComboBoxName finds its Ref in ComboBoxNameCode.
            ComboBoxNameCode.Items.Insert(ComboBoxName.Items.Add(Trim(Names.Fields("Code").Value)), Names.Fields("Ref").Value)
            Names.MoveNext()
        Loop
        Names.Close()
        Cmd.ActiveConnection = cn
        ' Deleted entries, with status D, are left out of the number list, though their numbers
        ' stay used.
        Cmd.CommandText = "SELECT * FROM [Transactions] WHERE [Year] = ? AND [Type] = ? AND [Status] <> 'D' ORDER BY [Transaction Number] ASC"
        Transactions = Cmd.Execute(, New Object() {Trans_Year, Main_Type})
        Do While Not Transactions.EOF
            ComboBoxTransactionNumber.Items.Add(CStr(Transactions.Fields("Transaction Number").Value))
            Transactions.MoveNext()
        Loop
        Transactions.Close()
        ' Setting the radio buttons fires RadioButton_CheckedChanged, which shows only the first
        ' grid of each page.
        RadioButtonMainAnalysis.Checked = True
        RadioButtonContraAnalysis.Checked = True
        If ComboBoxTransactionNumber.Items.Count > 0 Then
            ' Selecting the last, highest number fires SelectedIndexChanged, which loads that
            ' entry.
            ComboBoxTransactionNumber.SelectedIndex = ComboBoxTransactionNumber.Items.Count - 1
        Else
            ButtonNew_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' For example, OffSet 3 maps month 4 to period 1 and month 3 to period 12. The +11 keeps the
    ''' dividend from going negative for months 1 to 12.
    ''' </summary>
    Private Function Get_PeriodNo(ByVal Month_No As Short) As Short
        ' the accounting period of a calendar month
        Get_PeriodNo = (Month_No - OffSet + 11) Mod 12 + 1
    End Function

    ''' <summary>
    ''' Fills the form from the stored entry named by Selected_Code, including schedule details and
    ''' all analysis tables. A missing row leaves the header fields as they were.
    ''' </summary>
    Private Sub Load_Record()
        Dim Cmd As New Command, I As Short

        Cmd.ActiveConnection = cn
        Cmd.CommandText = "SELECT * FROM [Transactions] WHERE [Year] = ? AND [Type] = ? AND [Transaction Number] = ?"
        Transactions = Cmd.Execute(, New Object() {Trans_Year, Main_Type, CInt(Val(Selected_Code))})
        If Not Transactions.EOF Then
            ComboBoxPeriod.SelectedIndex = Transactions.Fields("Period").Value - 1
            DateTimePickerDate.Value = Transactions.Fields("Date").Value
            TextBoxDescription.Text = Trim(Transactions.Fields("Desc").Value)
            ' IndexOf finds the stored Ref in the parallel code list. The index found selects the
            ' matching name, and -1 clears the selection.
            ComboBoxName.SelectedIndex = ComboBoxNameCode.Items.IndexOf(Transactions.Fields("Name").Value)
            TextBoxContraValue.Text = Transactions.Fields("Contra").Value
            TextBoxCashValue.Text = Transactions.Fields("Cash").Value
            TextBoxBankValue.Text = Transactions.Fields("Bank").Value
            TextBoxChequeNumber.Text = Trim(Transactions.Fields("Cheque Number").Value)
            TextBoxContraNumber.Text = Transactions.Fields("Contra Number").Value
            TextBoxBankNumber.Text = Transactions.Fields("Bank Number").Value
            ' The reverse of the status encoding used on save: R, V and B map to 1, 2 and 3. A
            ' space, or any other letter, gives InStr 0 and so index 0.
            ComboBoxStatus.SelectedIndex = Math.Max(0, InStr("RVB", Transactions.Fields("Status").Value))
            DateTimePickerDateReconcilled.Value = Transactions.Fields("Date Reconcilled").Value
        End If
        Transactions.Close()
        Cmd.CommandText = "SELECT * FROM [Transaction Details] WHERE [Year] = ? AND [Type] = ? AND [Transaction Number] = ?"
        Details = Cmd.Execute(, New Object() {Trans_Year, Main_Type, CInt(Val(Selected_Code))})
        ' Cleared first, so an entry without a details row shows an empty schedule.
        For I = 1 To 12
            Schedule(I).Checked = False
            Days(I).Text = ""
            Activated(I).Text = ""
        Next I
        CheckBoxSuspended.Checked = False
        If Not Details.EOF Then
            For I = 1 To 12
                Schedule(I).Checked = Details.Fields("Selected " & I).Value <> 0
                Days(I).Text = Details.Fields("Day " & I).Value
                Activated(I).Text = Details.Fields("Activated " & I).Value
            Next I
            CheckBoxSuspended.Checked = Details.Fields("Suspended").Value <> 0
            DateTimePickerStartDate.Value = Details.Fields("Starting Date").Value
            DateTimePickerEndDate.Value = Details.Fields("Ending Date").Value
        End If
        Details.Close()
        Main_AnalysisTableAdapter.Fill(DataSetTransactions.Main_Analysis, Trans_Year, Main_Type, CInt(Val(Selected_Code)))
        Main_Last_Year_AnalysisTableAdapter.Fill(DataSetTransactions.Main_Last_Year_Analysis, Trans_Year, Main_Type, CInt(Val(Selected_Code)))
        Main_PrePayments_AnalysisTableAdapter.Fill(DataSetTransactions.Main_PrePayments_Analysis, Trans_Year, Main_Type, CInt(Val(Selected_Code)))
        ' The contra tables are keyed by the contra number, which must already be in
        ' TextBoxContraNumber from the row read above.
        Contra_AnalysisTableAdapter.Fill(DataSetTransactions.Contra_Analysis, Trans_Year, Contra_Type, CInt(Val(TextBoxContraNumber.Text)))
        Contra_Last_Year_AnalysisTableAdapter.Fill(DataSetTransactions.Contra_Last_Year_Analysis, Trans_Year, Contra_Type, CInt(Val(TextBoxContraNumber.Text)))
        Contra_PrePayments_AnalysisTableAdapter.Fill(DataSetTransactions.Contra_PrePayments_Analysis, Trans_Year, Contra_Type, CInt(Val(TextBoxContraNumber.Text)))
        ' New lines added to the loaded entry take its number and contra number as defaults.
        Set_Keys(CInt(Val(Selected_Code)))
        ' Loading fires TextChanged, which sets Save_Flag; it must be cleared after, not before.
        Save_Flag = False
        New_Flag = False
    End Sub

    ''' <summary>
    ''' Claims a number by reading the year's counter, adding one and writing it back; for example,
    ''' a stored 41 returns and stores 42.
    ''' </summary>
    Private Function Next_Number(ByVal Type As Short, ByVal Counter As String) As Integer
        Dim Cmd As New Command

        ' the counters of each year are kept in [Control Values]
        Cmd.ActiveConnection = cn
        Cmd.CommandText = "SELECT * FROM [Control Values] WHERE [Year] = ?"
        Misc = Cmd.Execute(, New Object() {Trans_Year})
        Next_Number = Misc.Fields(Counter).Value + 1
        Misc.Close()
        Cmd.CommandText = "UPDATE [Control Values] SET [" & Counter & "] = ? WHERE [Year] = ?"
        Cmd.Execute(, New Object() {Next_Number, Trans_Year})
    End Function

    ''' <summary>
    ''' Each radio button keeps only its own grid visible. The other two grids on that page are
    ''' hidden, so Current_Grid and the shown grid always agree.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonMainAnalysis.CheckedChanged _
        , RadioButtonMainLastYear.CheckedChanged, RadioButtonMainPrePayment.CheckedChanged, RadioButtonContraAnalysis.CheckedChanged _
        , RadioButtonContraLastYear.CheckedChanged, RadioButtonContraPrePayment.CheckedChanged
        ' the three grids of a page lie on one another; the radio button shows one
        ClassDataGridView1.Visible = RadioButtonMainAnalysis.Checked
        ClassDataGridView2.Visible = RadioButtonMainLastYear.Checked
        ClassDataGridView3.Visible = RadioButtonMainPrePayment.Checked
        ClassDataGridView4.Visible = RadioButtonContraAnalysis.Checked
        ClassDataGridView5.Visible = RadioButtonContraLastYear.Checked
        ClassDataGridView6.Visible = RadioButtonContraPrePayment.Checked
    End Sub

    ''' <summary>
    ''' Returns True when the caller must stop: the user chose Cancel, or chose Yes and the save
    ''' failed. The parameter is the Save_Flag field passed by reference, so it shows the reset
    ''' Load_Record makes during a successful save.
    ''' </summary>
    Private Function Save_It(ByRef Save_Flag As Boolean) As Boolean
        Dim Ans As Short

        Ans = Check_Save(Save_Flag)
        If Ans = MsgBoxResult.Yes Then
            ' Runs the same path as the Save button, including validation and the analysis check.
            ButtonSave_Click(ButtonSave, New System.EventArgs())
            ' still True means the save failed
            If Save_Flag = True Then Ans = MsgBoxResult.Cancel
        End If
        Save_It = (Ans = MsgBoxResult.Cancel)
    End Function

    ''' <summary>
    ''' The month's tick box on TabPage2, found by the name CheckBoxPeriod followed by the number.
    ''' </summary>
    Private Function Schedule(ByVal I As Short) As CheckBox
        Return TabPage2.Controls("CheckBoxPeriod" & I)
    End Function

    Private Sub Set_Keys(ByVal Number As Integer)
        ' the hidden key columns of a new analysis line
        For Each Table As DataTable In DataSetTransactions.Tables
            Table.Columns("Year").DefaultValue = Trans_Year
            ' Table names starting with Main take the entry's type and number; the rest take the
            ' contra's type and number.
            Table.Columns("Type").DefaultValue = IIf(Table.TableName.StartsWith("Main"), Main_Type, Contra_Type)
            Table.Columns("Transaction Number").DefaultValue = IIf(Table.TableName.StartsWith("Main"), Number, Val(TextBoxContraNumber.Text))
            ' The sub type comes from the table name: L for last year, P for prepayments,
            ' otherwise T.
            Table.Columns("Sub Type").DefaultValue = IIf(Table.TableName.Contains("Last Year"), "L", IIf(Table.TableName.Contains("PrePayments"), "P", "T"))
            Table.Columns("Sequence").AutoIncrement = True
            Table.Columns("Sequence").AutoIncrementSeed = Table.Rows.Count + 1
            Table.Columns("Action Year").DefaultValue = 0
            ' the calculator and the verify passes read every line's sub code and amounts
            Table.Columns("Sub Code").DefaultValue = Space(3)
            Table.Columns("Quantity").DefaultValue = 0D
            Table.Columns("Value").DefaultValue = 0D
        Next
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' the amount each analysis page must account for
        TextBoxMainAmount.Text = Format(Val(TextBoxCashValue.Text) + Val(TextBoxBankValue.Text) + Val(TextBoxContraValue.Text), "0.00")
        TextBoxMainToAnalyse.Text = Format(Val(TextBoxMainAmount.Text) - Analysed(DataSetTransactions.Main_Analysis), "0.00")
        TextBoxContraAmount.Text = Format(Val(TextBoxContraValue.Text), "0.00")
        TextBoxContraToAnalyse.Text = Format(Val(TextBoxContraValue.Text) - Analysed(DataSetTransactions.Contra_Analysis), "0.00")
        TextBoxAnalysisNumber.Text = Selected_Code
        TextBoxScheduledNumber.Text = Selected_Code
        ' Rewrites the contra number as a plain number, so an empty box becomes 0.
        TextBoxContraNumber.Text = Val(TextBoxContraNumber.Text)
    End Sub

    Private Sub Text_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxBankValue.Enter, TextBoxCashValue.Enter _
        , TextBoxContraValue.Enter, TextBoxChequeNumber.Enter, TextBoxDescription.Enter, TextBoxPeriod1.Enter, TextBoxPeriod2.Enter _
        , TextBoxPeriod3.Enter, TextBoxPeriod4.Enter, TextBoxPeriod5.Enter, TextBoxPeriod6.Enter, TextBoxPeriod10.Enter _
        , TextBoxPeriod11.Enter, TextBoxPeriod12.Enter
        ' Selecting all lets typing replace the whole value.
        sender.SelectAll()
    End Sub

    Private Sub Text_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxChequeNumber.KeyPress, TextBoxDescription.KeyPress
        If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
    End Sub

    Private Sub Value_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxBankValue.Validated _
        , TextBoxCashValue.Validated, TextBoxContraValue.Validated, TextBoxPeriod1.Validated, TextBoxPeriod2.Validated _
        , TextBoxPeriod3.Validated, TextBoxPeriod4.Validated, TextBoxPeriod5.Validated, TextBoxPeriod10.Validated _
        , TextBoxPeriod11.Validated, TextBoxPeriod12.Validated
        ' Validated fires only after an accepted Validating, so the error mark is cleared only for
        ' a good value.
        ErrorProvider1.SetError(sender, "")
    End Sub

    Private Sub Value_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxBankValue.Validating _
        , TextBoxCashValue.Validating, TextBoxContraValue.Validating
        ' Cancelling keeps focus in the amount box until IsValid_Number accepts it.
        e.Cancel = Not IsValid_Number(ErrorProvider1, sender)
    End Sub

    ''' <summary>
    ''' "TextBoxPeriod" is 13 characters long, so "TextBoxPeriod10" gives 10 from position 14. The
    ''' boxes for months 6 to 9 have their own handlers below.
    ''' </summary>
    Private Sub Day_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod1.Validating _
        , TextBoxPeriod2.Validating, TextBoxPeriod3.Validating, TextBoxPeriod4.Validating, TextBoxPeriod5.Validating _
        , TextBoxPeriod10.Validating, TextBoxPeriod11.Validating, TextBoxPeriod12.Validating
        ' only a period the entry is scheduled in needs a day; the last argument is the period number
        If sender.Enabled Then e.Cancel = Not IsValid_Day(ErrorProvider1, sender, Val(Mid(sender.Name, 14)))
    End Sub



    'Required by the Windows Form Designer

#Region " Specifically defined - form level datasets "

    ''' <summary>
    ''' Each recordset is created unopened when the form is constructed.
    ''' </summary>
    Private Details As New ADODB.Recordset
    ''' <summary>
    ''' Used only by Next_Number to read the year's counters.
    ''' </summary>
    Private Misc As New ADODB.Recordset
    ''' <summary>
    ''' Read once on load to fill the name lists.
    ''' </summary>
    Private Names As New ADODB.Recordset
    ''' <summary>
    ''' Read once on load for the year end month and date.
    ''' </summary>
    Private Params As New ADODB.Recordset
    Private Special As New ADODB.Recordset
    ''' <summary>
    ''' Opened and closed within one call by frmTransactions_Load and Load_Record; each call leaves
    ''' it closed for the next.
    ''' </summary>
    Private Transactions As New ADODB.Recordset
    ''' <summary>
    ''' Used by ButtonAddName_Click to find the highest Ref.
    ''' </summary>
    Private Snap As New ADODB.Recordset

#End Region

    '
    'variable definitions
    '
    Private AnalT(3, 4) As Double
    ''' <summary>
    ''' Set once when the form is constructed, so a form kept open past midnight keeps the earlier
    ''' date; Today has no time part.
    ''' </summary>
    Private Trans_Date As Date = Today

    ''' <summary>
    ''' InitializeComponent creates every control that the handlers and helpers look up, so it must
    ''' run first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container exists only when components were created, hence the Nothing
        ' check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub



    Private Sub TextBoxPeriod6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod6.Validated
        ' Validated fires only when Validating was not cancelled, so the error mark is cleared
        ' only for an accepted value.
        ErrorProvider1.SetError(Me.TextBoxPeriod6, "")
    End Sub

    Private Sub TextBoxPeriod6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod6.Validating
        ' Cancelling keeps focus in the box until IsValid_Day accepts it; the last argument is the
        ' period number.
        e.Cancel = Not IsValid_Day(ErrorProvider1, Me.TextBoxPeriod6, 6)
    End Sub

    Private Sub TextBoxPeriod7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod7.Enter
        ' Selecting all lets typing replace the whole period value.
        Me.TextBoxPeriod7.SelectAll()
    End Sub

    ''' <summary>
    ''' Does the same as Changed for this box, which is not in that handler's list.
    ''' </summary>
    Private Sub TextBoxPeriod7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPeriod7.TextChanged
        Save_Flag = True
    End Sub

    Private Sub TextBoxPeriod7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod7.Validated
        ErrorProvider1.SetError(Me.TextBoxPeriod7, "")
    End Sub

    ''' <summary>
    ''' The last argument is the period number, as in Day_Validating.
    ''' </summary>
    Private Sub TextBoxPeriod7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod7.Validating
        e.Cancel = Not IsValid_Day(ErrorProvider1, Me.TextBoxPeriod7, 7)
    End Sub

    Private Sub TextBoxPeriod8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod8.Enter
        Me.TextBoxPeriod8.SelectAll()
    End Sub

    ''' <summary>
    ''' Marks the entry unsaved, like Changed.
    ''' </summary>
    Private Sub TextBoxPeriod8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPeriod8.TextChanged
        Save_Flag = True
    End Sub

    Private Sub TextBoxPeriod8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod8.Validated
        ErrorProvider1.SetError(Me.TextBoxPeriod8, "")
    End Sub

    ''' <summary>
    ''' The period number 8 is passed directly, not read from the box name.
    ''' </summary>
    Private Sub TextBoxPeriod8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod8.Validating
        e.Cancel = Not IsValid_Day(ErrorProvider1, Me.TextBoxPeriod8, 8)
    End Sub

    Private Sub TextBoxPeriod9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod9.Enter
        Me.TextBoxPeriod9.SelectAll()
    End Sub

    ''' <summary>
    ''' Marks the entry unsaved, like Changed.
    ''' </summary>
    Private Sub TextBoxPeriod9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPeriod9.TextChanged
        Save_Flag = True
    End Sub

    Private Sub TextBoxPeriod9_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod9.Validated
        ErrorProvider1.SetError(Me.TextBoxPeriod9, "")
    End Sub

    ''' <summary>
    ''' The period number 9 is passed directly, not read from the box name.
    ''' </summary>
    Private Sub TextBoxPeriod9_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod9.Validating
        e.Cancel = Not IsValid_Day(ErrorProvider1, Me.TextBoxPeriod9, 9)
    End Sub

    Private Sub Update_Grids()
        ' Validates the focused control first, so a period box with a pending invalid value is
        ' checked before any table is written.
        Me.Validate()

        ' EndEdit commits the row being edited into the table; without it Update would not see the
        ' current row's changes.
        Me.MainAnalysisBindingSource.EndEdit()
        ' The tables are written one after another with no rollback, so an exception here leaves
        ' every later table unsaved.
        Me.Main_AnalysisTableAdapter.Update(Me.DataSetTransactions.Main_Analysis)

        ' Each table's binding source is ended just before its own adapter writes it, for the same
        ' reason as the main table.
        Me.MainLastYearAnalysisBindingSource.EndEdit()
        Me.Main_Last_Year_AnalysisTableAdapter.Update(Me.DataSetTransactions.Main_Last_Year_Analysis)

        Me.MainPrePaymentsAnalysisBindingSource.EndEdit()
        Me.Main_PrePayments_AnalysisTableAdapter.Update(Me.DataSetTransactions.Main_PrePayments_Analysis)

        ' Val yields 0 for empty or non-numeric text ("" or "abc"), so the contra tables are then
        ' left unsaved; "12abc" reads as 12 and negative amounts still save.
        If Val(Me.TextBoxContraValue.Text) = 0 Then Exit Sub

        'ContraAnalysisBindingSource
        Me.ContraAnalysisBindingSource.EndEdit()
        ' Reached only with a nonzero contra value, which matches when ButtonSave_Click checks the
        ' contra analysis and assigns a contra number.
        Me.Contra_AnalysisTableAdapter.Update(Me.DataSetTransactions.Contra_Analysis)

        Me.ContraLastYearAnalysisBindingSource.EndEdit()
        Me.Contra_Last_Year_AnalysisTableAdapter.Update(Me.DataSetTransactions.Contra_Last_Year_Analysis)

        Me.ContraPrePaymentsAnalysisBindingSource.EndEdit()
        Me.Contra_PrePayments_AnalysisTableAdapter.Update(Me.DataSetTransactions.Contra_PrePayments_Analysis)

    End Sub

End Class
