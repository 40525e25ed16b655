''' <summary>
''' Lets the user edit the lines of one selective report and its title, kept in fixed-length
''' random-access files. Load reads up to 50 records from the FINSRPnn.DAT file chosen by RepNo into
''' a 24-column grid, padding with blank records past end of file. A cell click copies one grid row
''' into frmSelectiveColumns and, on OK there, writes the edited values back into that row as text.
''' ButtonOK parses every row back into the shared ReportLines buffer, rewrites each record by
''' number, then stores the padded title at record RepNo of FINREPS.DAT. The grid's row height is
''' shared through GridRowHeight so a resize applies to all rows.
''' </summary>
Public Class frmSelectiveDetails
    ''' <summary>
    ''' One line of a selective report, a record of FINSRPnn.DAT.
    ''' </summary>
    Structure ReportLine
        ''' <summary>
        ''' The VBFixedString widths fix each string's size in the record, so Len(ReportLines) is
        ''' constant and records can be addressed by number; the grid code pads to these same widths
        ''' with LSet.
        ''' </summary>
        <VBFixedString(32)> Dim Description As String
        Dim Type As Short
        Dim SubType As Short
        Dim Constant As Decimal
        <VBFixedString(32)> Dim Formula As String
        Dim PaymentOrReceipt As Short
        Dim IncludeLastYear As Short
        Dim StartPeriod As Short
        Dim EndPeriod As Short
        <VBFixedString(5)> Dim BudgetSet As String
        Dim StartBudget As Short
        Dim EndBudget As Short
        Dim OpeningOrClosing As Short
        <VBFixedString(5)> Dim ValuationSet As String
        Dim ByAnalysisCode As Short
        Dim ByAggregateCode As Short
        Dim BySubCode As Short
        <VBFixedString(4)> Dim StartCode As String
        <VBFixedString(4)> Dim EndCode As String
        <VBFixedString(3)> Dim StartSubCode As String
        <VBFixedString(3)> Dim EndSubCode As String
        ''' <summary>
        ''' Total has no grid column; Init_ReportLines zeroes it and ButtonOK never assigns it from
        ''' the grid.
        ''' </summary>
        Dim Total As Decimal
    End Structure
    ''' <summary>
    ''' Single record buffer: Load reads each record into it, ButtonOK refills it per row before
    ''' FilePut, and Len(ReportLines) gives the random-file record length for both.
    ''' </summary>
    Dim ReportLines As ReportLine
    ''' <summary>
    ''' Set in Load to the FINSRPnn.DAT path; ButtonOK uses it for the line records and only
    ''' afterwards repoints it at FINREPS.DAT.
    ''' </summary>
    Dim Report_File As String
    ''' <summary>
    ''' Indices 0 to 4 name a line's Type and line up with ComboBoxContent's SelectedIndex; indices
    ''' 5 and 6 name SubType 0 and 1, reached as SubType + 5.
    ''' </summary>
    Dim Line_Type() As String = {"", "Constant", "Calculation", "Transactions/Budgets", "Valuations", "Value", "Quantity"}

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()


    End Sub


    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Call Show_Help(Me, CStr(8008))
    End Sub


    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim Line_No As Short
        Dim Field_No As Short
        Dim Value As String
        Dim F As Short

        ' One file number serves both files here because each is closed before the next FileOpen.
        F = FreeFile()

        ' Checked again here because TextChanged can enable OK for a title made only of spaces.
        If Trim(TextBoxReportTitle.Text) = "" Then
            MessageBox.Show("Please enter a Title for the Report.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBoxReportTitle.Focus()
            Exit Sub
        End If

        FileOpen(F, Report_File, OpenMode.Random, , , Len(ReportLines))
        ' Grid row 0 becomes record 1, mirroring Load, so rows keep their numbers across a save.
        For Line_No = 0 To DataGridView1.Rows.Count - 1
            ' Fields 2 and 3 hold display names and have no Case, so they are skipped; column 0,
            ' the row number, is never read.
            For Field_No = 1 To 23
                ' Val reads only the leading number, so "12 " gives 12 and text with no leading
                ' digits gives 0 before CShort or CDec.
                Value = CStr(DataGridView1.Rows(Line_No).Cells(Field_No).Value)
                Select Case Field_No
                    Case 1
                        ReportLines.Description = Value
                    Case 4
                        ReportLines.Type = CShort(Val(Value))
                    Case 5
                        ReportLines.SubType = CShort(Val(Value))
                    Case 6
                        ReportLines.Constant = CDec(Val(Value))
                    Case 7
                        ReportLines.Formula = LSet(Value, 32)
                    Case 8
                        ReportLines.PaymentOrReceipt = CShort(Val(Value))
                    Case 9
                        ReportLines.IncludeLastYear = CShort(Val(Value))
                    Case 10
                        ReportLines.StartPeriod = CShort(Val(Value))
                    Case 11
                        ReportLines.EndPeriod = CShort(Val(Value))
                    Case 12
                        ReportLines.BudgetSet = LSet(Value, 5)
                    Case 13
                        ReportLines.StartBudget = CShort(Val(Value))
                    Case 14
                        ReportLines.EndBudget = CShort(Val(Value))
                    Case 15
                        ReportLines.OpeningOrClosing = CShort(Val(Value))
                    Case 16
                        ReportLines.ValuationSet = LSet(Value, 5)
                    Case 17
                        ReportLines.ByAnalysisCode = CShort(Val(Value))
                    Case 18
                        ReportLines.ByAggregateCode = CShort(Val(Value))
                    Case 19
                        ReportLines.BySubCode = CShort(Val(Value))
                    Case 20
                        ReportLines.StartCode = LSet(Value, 4)
                    Case 21
                        ReportLines.EndCode = LSet(Value, 4)
                    Case 22
                        ReportLines.StartSubCode = LSet(Value, 3)
                    Case 23
                        ReportLines.EndSubCode = LSet(Value, 3)
                End Select
            Next
            ' Random-file records start at 1, hence Line_No + 1.
            FilePut(F, ReportLines, Line_No + 1)
        Next
        FileClose(F)

        ' Padding to 32 matches the 32-byte record length used for FINREPS.DAT below.
        RepName = LSet(TextBoxReportTitle.Text, 32)
        Report_File = DATA_PATH & "DAT\FINREPS.DAT"
        FileOpen(F, Report_File, OpenMode.Random, , , 32)
        ' The True argument writes the string at fixed length with no length prefix; record RepNo
        ' is the same number that chose the FINSRPnn file in Load.
        FilePut(F, RepName, RepNo, True)
        FileClose(F)

        Me.Close()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim Field_No As Short
        Dim Value As String

        ' Limits edits to the 50 rows Load creates and excludes the header row, whose index is -1.
        If e.RowIndex >= 0 And e.RowIndex < 50 Then

            ' Cell index equals field number here and in ButtonOK, because Load builds each row in
            ' that column order.
            For Field_No = 1 To 23
                Value = CStr(DataGridView1.Rows(e.RowIndex).Cells(Field_No).Value)
                Select Case Field_No
                    Case 1
                        frmSelectiveColumns.TextBoxDescription.Text = Trim(Value)
                    Case 4
                        ' The stored Type doubles as the combo index, and step 4 below writes the
                        ' index back as Type.
                        frmSelectiveColumns.ComboBoxContent.SelectedIndex = CInt(Val(Value))
                    Case 5
                        ' SubType 0 selects Value; any other number selects Quantity.
                        If Val(Value) = 0 Then
                            frmSelectiveColumns.RadioButtonValue.Checked = True
                        Else
                            frmSelectiveColumns.RadioButtonQuantity.Checked = True
                        End If
                    Case 6
                        frmSelectiveColumns.TextBoxValue.Text = CStr(Val(Value))
                    Case 7
                        frmSelectiveColumns.TextBoxFormula.Text = Trim(Value)
                    Case 8
                        frmSelectiveColumns.ComboBoxReceiptOrPayment.SelectedIndex = CInt(Val(Value))
                    Case 9
                        ' Any non-zero stored value ticks the box.
                        frmSelectiveColumns.CheckBoxIncludeLastYear.Checked = CBool(Val(Value))
                    Case 10
                        frmSelectiveColumns.TextBoxStartPeriod.Text = CStr(Val(Value))
                    Case 11
                        frmSelectiveColumns.TextBoxEndPeriod.Text = CStr(Val(Value))
                    Case 12
                        frmSelectiveColumns.TextBoxBudgetSet.Text = LSet(Value, 5)
                    Case 13
                        frmSelectiveColumns.TextBoxStartBudget.Text = CStr(Val(Value))
                    Case 14
                        frmSelectiveColumns.TextBoxEndBudget.Text = CStr(Val(Value))
                    Case 15
                        If Val(Value) = 0 Then
                            frmSelectiveColumns.RadioButtonOpeningValuations.Checked = True
                        Else
                            frmSelectiveColumns.RadioButtonClosingValuations.Checked = True
                        End If
                    Case 16
                        frmSelectiveColumns.TextBoxValuationSet.Text = LSet(Value, 5)
                    Case 17, 18, 19
                        ' Fields 17 to 23 are appended in field order, so combo items 0 to 6 match
                        ' them; the write-back reads them by Field_No - 17.
                        frmSelectiveColumns.ComboBoxLimits.Items.Add(Val(Value))
                    Case 20, 21
                        frmSelectiveColumns.ComboBoxLimits.Items.Add(LSet(Value, 4))
                    Case 22, 23
                        frmSelectiveColumns.ComboBoxLimits.Items.Add(LSet(Value, 3))
                End Select
            Next

            ' Only OK writes back; any other result leaves the row unchanged.
            If frmSelectiveColumns.ShowDialog() = Windows.Forms.DialogResult.OK Then
                For Field_No = 1 To 23
                    Value = ""
                    Select Case Field_No
                        Case 1
                            Value = LSet(frmSelectiveColumns.TextBoxDescription.Text, 32)
                        Case 2
                            Value = Line_Type(frmSelectiveColumns.ComboBoxContent.SelectedIndex)
                        Case 3
                            ' CInt(True) is -1 in Visual Basic, so a checked Quantity gives 5 -
                            ' (-1) = 6, "Quantity", and unchecked gives 5, "Value"; unlike Load,
                            ' this is filled even when the type index is 0.
                            Value = Line_Type(5 - CInt(frmSelectiveColumns.RadioButtonQuantity.Checked))
                        Case 4
                            Value = CStr(frmSelectiveColumns.ComboBoxContent.SelectedIndex)
                        Case 5
                            ' Abs turns a checked True (-1) into 1 and False into 0, matching the
                            ' SubType codes read back in step 5 above.
                            Value = CStr(Abs(frmSelectiveColumns.RadioButtonQuantity.Checked))
                        Case 6
                            Value = frmSelectiveColumns.TextBoxValue.Text
                        Case 7
                            Value = frmSelectiveColumns.TextBoxFormula.Text
                        Case 8
                            Value = CStr(frmSelectiveColumns.ComboBoxReceiptOrPayment.SelectedIndex)
                        Case 9
                            ' CheckState gives 0 for unchecked and 1 for checked.
                            Value = CStr(frmSelectiveColumns.CheckBoxIncludeLastYear.CheckState)
                        Case 10
                            Value = frmSelectiveColumns.TextBoxStartPeriod.Text
                        Case 11
                            Value = frmSelectiveColumns.TextBoxEndPeriod.Text
                        Case 12
                            Value = LSet(frmSelectiveColumns.TextBoxBudgetSet.Text, 5)
                        Case 13
                            Value = frmSelectiveColumns.TextBoxStartBudget.Text
                        Case 14
                            Value = frmSelectiveColumns.TextBoxEndBudget.Text
                        Case 15
                            Value = CStr(Abs(frmSelectiveColumns.RadioButtonClosingValuations.Checked))
                        Case 16
                            Value = LSet(frmSelectiveColumns.TextBoxValuationSet.Text, 5)
                        Case 17, 18, 19
                            ' For example, field 19 reads item 2, the third value added from the
                            ' row.
                            Value = CStr(frmSelectiveColumns.ComboBoxLimits.Items(Field_No - 17))
                        Case 20, 21
                            Value = LSet(CStr(frmSelectiveColumns.ComboBoxLimits.Items(Field_No - 17)), 4)
                        Case 22, 23
                            Value = LSet(CStr(frmSelectiveColumns.ComboBoxLimits.Items(Field_No - 17)), 3)
                    End Select
                    DataGridView1.Rows(e.RowIndex).Cells(Field_No).Value = Value
                Next
            End If
            ' Disposing the default instance makes the next click get a fresh form, so
            ' ComboBoxLimits starts empty and the seven additions again land at items 0 to 6.
            frmSelectiveColumns.Dispose()

        End If

    End Sub

    Private Sub DataGridView1_RowHeightChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView1.RowHeightChanged
        ' Set Row Height for next time we open this

        GridRowHeight = CShort(e.Row.Height)
        ' Rows created later take the new height from the template.
        DataGridView1.RowTemplate.Height = GridRowHeight

    End Sub

    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        ' Set Row Height
        Dim Row_No As Integer

        For Row_No = 0 To DataGridView1.Rows.Count - 1
            ' Runs on every row's paint, so a height dragged on one row is copied to all rows;
            ' setting the same height again leaves GridRowHeight unchanged.
            DataGridView1.Rows(Row_No).Height = GridRowHeight
        Next Row_No

    End Sub

    Private Sub frmSelectiveDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Row_No As Short
        Dim Line_SubType As String
        Dim ColTxt() As String
        Dim F As Short

        F = FreeFile()

        TextBoxReportTitle.Text = Trim(RepName)
        ' Format gives two digits, so RepNo 3 opens FINSRP03.DAT.
        Report_File = DATA_PATH & "DAT\FINSRP" & Format(RepNo, "00") & ".DAT"
        FileOpen(F, Report_File, OpenMode.Random, , , Len(ReportLines))

        ' The grid always gets 50 rows, so a save always writes 50 records even when the file held
        ' fewer.
        For Row_No = 1 To 50
            ' Once past the last record, the buffer is blanked instead of read, giving empty rows.
            If Not EOF(F) Then
                FileGet(F, ReportLines, Row_No)
            Else
                Init_ReportLines()
            End If
            ' SubType 0 maps to index 5, "Value", and 1 to index 6, "Quantity"; a Type of 0 marks
            ' an unused line, so no subtype name is shown.
            If ReportLines.Type > 0 Then
                Line_SubType = Line_Type(ReportLines.SubType + 5)
            Else
                Line_SubType = ""
            End If
            ' Column 0 is the row number, 1 the description, 2 and 3 the type and subtype names,
            ' and 4 to 23 the raw stored fields in record order.
            ColTxt = New String() {ToStr(Row_No), _
                ReportLines.Description, _
                Line_Type(ReportLines.Type), _
                Line_SubType, _
                CStr(ReportLines.Type), _
                CStr(ReportLines.SubType), _
                CStr(ReportLines.Constant), _
                ReportLines.Formula, _
                CStr(ReportLines.PaymentOrReceipt), _
                CStr(ReportLines.IncludeLastYear), _
                CStr(ReportLines.StartPeriod), _
                CStr(ReportLines.EndPeriod), _
                ReportLines.BudgetSet, _
                CStr(ReportLines.StartBudget), _
                CStr(ReportLines.EndBudget), _
                CStr(ReportLines.OpeningOrClosing), _
                ReportLines.ValuationSet, _
                CStr(ReportLines.ByAnalysisCode), _
                CStr(ReportLines.ByAggregateCode), _
                CStr(ReportLines.BySubCode), _
                ReportLines.StartCode, _
                ReportLines.EndCode, _
                ReportLines.StartSubCode, _
                ReportLines.EndSubCode}
            DataGridView1.Rows.Add(ColTxt)
        Next

        FileClose(F)

    End Sub

    ''' <summary>
    ''' Blanks the buffer for rows past end of file: strings become spaces at their fixed widths and
    ''' numbers become zero, so Type 0 shows as an unused line.
    ''' </summary>
    Private Sub Init_ReportLines()
        ReportLines.Description = Space(32)
        ReportLines.Type = 0
        ReportLines.SubType = 0
        ReportLines.Constant = 0
        ReportLines.Formula = Space(32)
        ReportLines.PaymentOrReceipt = 0
        ReportLines.IncludeLastYear = 0
        ReportLines.StartPeriod = 0
        ReportLines.EndPeriod = 0
        ReportLines.BudgetSet = Space(5)
        ReportLines.StartBudget = 0
        ReportLines.EndBudget = 0
        ReportLines.OpeningOrClosing = 0
        ReportLines.ValuationSet = Space(5)
        ReportLines.ByAnalysisCode = 0
        ReportLines.ByAggregateCode = 0
        ReportLines.BySubCode = 0
        ReportLines.StartCode = Space(4)
        ReportLines.EndCode = Space(4)
        ReportLines.StartSubCode = Space(3)
        ReportLines.EndSubCode = Space(3)
        ReportLines.Total = 0
    End Sub

    Private Sub TextBoxReportTitle_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxReportTitle.Enter
        TextBoxReportTitle.SelectAll()
    End Sub

    Private Sub TextBoxReportTitle_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxReportTitle.KeyPress
        ' A typed apostrophe is swapped for character 0, so no apostrophe is entered into the
        ' title.
        If e.KeyChar = "'" Then
            e.KeyChar = Chr(0)
        End If

    End Sub

    Private Sub TextBoxReportTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxReportTitle.TextChanged
        ' Trim acts on the comparison's "True" or "False" text, not on the title, so any non-empty
        ' title, even spaces only, enables OK.
        ButtonOK.Enabled = CBool(Trim(TextBoxReportTitle.Text <> ""))

    End Sub


End Class
