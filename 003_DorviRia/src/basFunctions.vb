Option Explicit On
Module basFunctions

    ''' <summary>
    ''' This counts rows for the progress display and is reset before each table or pass.
    ''' </summary>
    Dim RecNo As Long

    ''' <summary>
    ''' These recordsets are shared across both routines, so each Open must be matched by a Close
    ''' before the next Open.
    ''' </summary>
    Dim Analysis As New ADODB.Recordset
    Dim Transactions As New ADODB.Recordset

    ''' <summary>
    ''' The index chooses behaviour. Index 0 gets the orphan check. Indexes 0-2 use Analysis Code
    ''' and the others use Aggregate Code. Index 3 has no Sub Code. Index 1 also gets its closing
    ''' fields filled.
    ''' </summary>
    Dim S() As String = {"Transaction Analysis", "Budgets", "Closing", "Opening Balances", "Valuations"}
    Public Sub Verify_Analysis()
    Dim SQL As String
    Dim Start As Boolean
    Dim Ndx As Short

        For Ndx = 0 To UBound(S)
            RecNo = 0
            SQL = "SELECT * FROM [" & S(Ndx) & "]"
            Analysis.Open(SQL, cn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
            ' The count is capped at Short.MaxValue because Show_Status takes a Short.
            Call Show_Status(S(Ndx), "Verifying Analysis", CShort(Math.Min(Analysis.RecordCount, Short.MaxValue)), False)
            Do While Not Analysis.EOF
                Start = True
                ' Only Transaction Analysis rows in years 0 and 1 are checked. Rows in other years
                ' are always kept.
                If Ndx = 0 Then
                    If Analysis.Fields("Year").Value = 0 Or Analysis.Fields("Year").Value = 1 Then
                        SQL = "SELECT * FROM [Transactions] WHERE [Year] = " & CLng(Analysis.Fields("Year").Value)
                        SQL &= " AND [Type] = " & CLng(Analysis.Fields("Type").Value)
                        SQL &= " AND [Transaction Number] = " & CLng(Analysis.Fields("Transaction Number").Value)
                        Transactions.Open(SQL, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
                        ' A row counts as orphaned when no Transactions row matches its Year, Type
                        ' and Transaction Number. Orphaned rows are deleted below.
                        Start = Not Transactions.EOF
                        Transactions.Close()
                    End If
                End If
                If Start Then
                    If Ndx < 3 Then
                        ' Nulls are replaced with blank strings (4, 3 or 32 spaces) or zeros, so
                        ' later reads never meet DBNull.
                        If IsDBNull(Analysis.Fields("Analysis Code").Value) Then Analysis.Fields("Analysis Code").Value = Space(4)
                    Else
                        If IsDBNull(Analysis.Fields("Aggregate Code").Value) Then Analysis.Fields("Aggregate Code").Value = Space(3)
                    End If
                    If Ndx <> 3 Then If IsDBNull(Analysis.Fields("Sub Code").Value) Then Analysis.Fields("Sub Code").Value = Space(3)
                    If IsDBNull(Analysis.Fields("Desc").Value) Then Analysis.Fields("Desc").Value = Space(32)
                    If Ndx = 1 Then
                        If IsDBNull(Analysis.Fields("Closing Quantity").Value) Then Analysis.Fields("Closing Quantity").Value = 0
                        If IsDBNull(Analysis.Fields("Closing Value").Value) Then Analysis.Fields("Closing Value").Value = 0
                    End If
                    Analysis.Update()
                Else
                    Analysis.Delete()
                End If
                Analysis.MoveNext()
                RecNo += 1
                Call Update_Status(CShort(Math.Min(RecNo, CLng(Short.MaxValue))))
            Loop
            Analysis.Close()
        Next Ndx
        ' frmMessage is disposed after all five tables have been processed and before the
        ' completion box is shown.
        frmMessage.Dispose()
        MessageBox.Show("Operation Complete.", "Verifying Analysis", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub Verify_Transactions()
    Dim Sequence As Short
    Dim SQL As String
    Dim Total As Double
    Dim Amount As Double

        RecNo = 0
        ' Deleted transactions (Status 'D') are skipped, and only years 0 and 1 are checked.
        SQL = "SELECT * FROM [Transactions] WHERE ([Year] = 0 Or [Year] = 1)"
        SQL &= " AND [Status] <> 'D' ORDER BY [Year],[Transaction Number] ASC"
        Transactions.Open(SQL, cn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Call Show_Status("Processing", "Transactions", CShort(Math.Min(Transactions.RecordCount, Short.MaxValue)), False)
        Do While Not Transactions.EOF
            Sequence = 1
            Total = 0
            ' The expected total is Contra + Cash + Bank, which the analysis lines with Sub Type
            ' 'T' should add up to.
            Amount = CDbl(Transactions.Fields("Contra").Value + Transactions.Fields("Cash").Value + Transactions.Fields("Bank").Value)
            SQL = "SELECT * FROM [Transaction Analysis] WHERE [Year] = " & CLng(Transactions.Fields("Year").Value)
            SQL &= " AND [Type] = " & CLng(Transactions.Fields("Type").Value)
            SQL &= " AND [Transaction Number] = " & CLng(Transactions.Fields("Transaction Number").Value)
            SQL &= " AND [Sub Type] = 'T' ORDER BY [Sequence] ASC"
            Analysis.Open(SQL, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
            Do While Not Analysis.EOF
                ' The lines are renumbered 1..n in their current order. For example, sequences 1,
                ' 3, 4 become 1, 2, 3. Rows that are already correct are not updated.
                If Analysis.Fields("Sequence").Value <> Sequence Then
                    Analysis.Fields("Sequence").Value = Sequence
                    Analysis.Update()
                End If
                Total += Analysis.Fields("Value").Value
                Sequence += 1
                Analysis.MoveNext()
            Loop
            Analysis.Close()
            ' Both sides are rounded to 3 decimals, so tiny floating-point differences do not
            ' trigger a warning. For example, 100.0004 and 100.0 both round to 100.0. A mismatch
            ' only shows a warning; no data is changed.
            If Math.Round(Total, 3) <> Math.Round(Amount, 3) Then MessageBox.Show("Please check " & PayOrRec(CInt(Transactions.Fields("Type").Value)) & " " & Transactions.Fields("Transaction Number").Value, "Verifying Transactions", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Transactions.MoveNext()
            RecNo += 1
            Call Update_Status(CShort(Math.Min(RecNo, CLng(Short.MaxValue))))
        Loop
        Transactions.Close()
        frmMessage.Dispose()
        MessageBox.Show("Operation Complete.", "Verifying Transactions", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Module
