''' <summary>
''' Builds a report of actual figures followed by budget figures, stored under set number RepNo. It
''' clears that set's output rows, then writes period cash and bank movements with VAT and overdraft
''' interest, cash-flow lines per analysis code, profit and loss rows per aggregate code, and one
''' summary row of balances. Process_FC drives the steps in a fixed order. GetCashAndBank runs first
''' because it fills the period totals, VAT and interest arrays that GetCashFlow later copies into
''' cash-flow rows. GetProfitAndLoss runs last because it reads those cash-flow rows back. State
''' passes through module-level arrays and shared ADODB recordsets; ProfitSets stays open for the
''' whole run, and Special must be open before any method that reads threshold codes.
''' </summary>
Module basCalculator
    ''' <summary>
    ''' Indexed (period, column): columns 1 to 4 hold VAT paid, VAT received, VAT paid to C &amp; E
    ''' and VAT received from C &amp; E, and only actual periods are filled, by GetActualVatPaid.
    ''' </summary>
    Dim ActualVatPaid(,) As Decimal
    Dim Assets() As Decimal
    ''' <summary>
    ''' Running bank balance at the end of each period, built by GetInterest and then shifted by
    ''' each interest charge in GetInterestCalc; fixed size with indexes 0 to 13.
    ''' </summary>
    Dim AdjBankBal(13) As Decimal
    ''' <summary>
    ''' Same layout as ActualVatPaid, but it starts with the actual figures and then gains budget
    ''' VAT, settlements to and from C &amp; E, and the slot after LastPeriod for a settlement that
    ''' falls after the last shown period.
    ''' </summary>
    Dim BudgetVatPaid(,) As Decimal
    ''' <summary>
    ''' Four slots: 1 and 2 are the opening and closing bank balance of the budget set, 3 and 4
    ''' those of the comparison set; GetColumns resets all of them to zero.
    ''' </summary>
    Dim BankBals() As Decimal
    ''' <summary>
    ''' Net bank movement per period, with receipts positive and payments negative; indexes run from
    ''' 0 to 13, so LastPeriod plus one may reach 13.
    ''' </summary>
    Dim BankTotal() As Decimal
    ''' <summary>
    ''' Interest charged in each budget period as a positive amount, filled only when Calculate
    ''' Interest is set.
    ''' </summary>
    Dim BudgetPaidInterest() As Decimal
    ''' <summary>
    ''' Same four-slot layout as BankBals, for cash in hand.
    ''' </summary>
    Dim CashBals() As Decimal
    ''' <summary>
    ''' Running cash balance per period, built alongside AdjBankBal.
    ''' </summary>
    Dim CashInHand(13) As Decimal
    Dim CashTotal() As Decimal
    ''' <summary>
    ''' Number of periods in each report column, actual columns first and budget columns after; for
    ''' example 3, 3 and 6 make three columns covering periods 1 to 3, 4 to 6 and 7 to 12.
    ''' </summary>
    Dim Columns(12) As Integer
    ''' <summary>
    ''' Last period taken from actual transactions; periods after it, up to LastPeriod, come from
    ''' the budget set.
    ''' </summary>
    Dim EndPeriod As Short
    Dim LastPeriod As Short
    Dim Liabilities() As Decimal
    Dim NetProfit() As Decimal
    Dim NonFarming As Decimal
    ''' <summary>
    ''' Counts report columns, not periods, as does NoOfBudgets.
    ''' </summary>
    Dim NoOfActuals As Integer
    Dim NoOfBudgets As Integer
    ''' <summary>
    ''' Nonzero when the chosen budget set has its own opening balances; otherwise the set numbered
    ''' with five spaces supplies them. OpValuations plays the same role for valuations.
    ''' </summary>
    Dim OpBalances As Short
    Dim OpValuations As Short
    ''' <summary>
    ''' Slots 1 and 2 hold the cash-flow totals for payments and receipts in advance. Slots 3 and 4
    ''' hold prepayments whose Year is not 0, and slots 5 and 6 those actioned in ThisYearNo. Slots
    ''' 13 and 14 hold the actioned ones whose aggregate code is at or above Liabilities. PrintMisc
    ''' reads the set-two slots six higher.
    ''' </summary>
    Dim PrePayments() As Decimal
    Dim QuantTotal() As Decimal
    ''' <summary>
    ''' Year of the Year End Date plus one; prepayments whose Action Year equals it count as
    ''' actioned.
    ''' </summary>
    Dim ThisYearNo As Short
    Dim TotalColumns As Short
    Dim TradingCreditors() As Decimal
    Dim TradingPayments() As Decimal
    ''' <summary>
    ''' Slots 1 to 4 hold set one's creditors and debtors at start and at end, and slots 5 to 8 the
    ''' same for set two, in the order PrintMisc reads them.
    ''' </summary>
    Dim TotalCreditors() As Decimal
    ''' <summary>
    ''' Opening and closing valuation totals: slots 1 and 2 for set one, 3 and 4 for set two.
    ''' </summary>
    Dim TotalValuations() As Decimal
    ''' <summary>
    ''' Work buffer handed to PrintCashFlow: slots 1 to 12 are periods, 13 is the closing value and
    ''' 15 the running total. QuantTotal mirrors it for quantities, and GetValuations reuses both
    ''' with only two slots.
    ''' </summary>
    Dim TransTotal() As Decimal

    ''' <summary>
    ''' Shared recordsets reused by many methods; each must be closed before another method opens it
    ''' again. This is why GetCashFlowActuals and GetCashFlowBudgets read through Snap1 while their
    ''' caller holds Snap open on the current analysis code.
    ''' </summary>
    Dim Aggregate As New ADODB.Recordset
    Dim Analysis As New ADODB.Recordset
    Dim BudgetSets As New ADODB.Recordset
    Dim Cash As New ADODB.Recordset
    Dim CashAndBank As New ADODB.Recordset
    Dim CashFlow As New ADODB.Recordset
    Dim Interest As New ADODB.Recordset
    Dim Misc As New ADODB.Recordset
    Dim Params As New ADODB.Recordset
    Dim Profit As New ADODB.Recordset
    Dim ProfitSets As New ADODB.Recordset
    Dim Snap As New ADODB.Recordset
    Dim Snap1 As New ADODB.Recordset
    Dim Special As New ADODB.Recordset
    Dim Transactions As New ADODB.Recordset
    Dim VatCodes As New ADODB.Recordset

    ''' <summary>
    ''' Makes sure a profit and loss row exists for the first aggregate code at or after X, falling
    ''' back to X itself when no code follows; an existing row is rewritten unchanged.
    ''' </summary>
    Public Sub Create_Blank(ByVal X As String)
        Dim SQLSTR As String

        ' LSet pads or truncates to three characters, matching the way aggregate codes are written
        ' elsewhere in this module.
        SQLSTR = "SELECT * FROM [Aggregate Codes] WHERE [Code] >= '" & LSet(X, 3) & "'"
        SQLSTR = SQLSTR & " ORDER BY [Code] ASC"
        Aggregate.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        If Not Aggregate.EOF Then X = Aggregate("Code").Value
        Aggregate.Close()

        ' SetProfit leaves Profit open on the row, so the Update and Close that follow are
        ' required.
        Call SetProfit(LSet(X, 3))
        Profit.Update()
        Profit.Close()
    End Sub
    ''' <summary>
    ''' Removes every output row for RepNo before a run. PrintCashFlow and the SetProfit callers add
    ''' into the rows they find, so leftover rows from an earlier run would be counted twice.
    ''' </summary>
    Public Sub DeleteFC()
        Dim SQLSTR As String

        SQLSTR = "DELETE FROM [Cash And Bank] WHERE [Set Number] = " & RepNo
        cn.Execute(SQLSTR)
        SQLSTR = "DELETE FROM [Cash Flow] WHERE [Set Number] = " & RepNo
        cn.Execute(SQLSTR)
        SQLSTR = "DELETE FROM [FC Headings] WHERE [Set Number] = " & RepNo
        cn.Execute(SQLSTR)
        SQLSTR = "DELETE FROM [Misc Values] WHERE [Set Number] = " & RepNo
        cn.Execute(SQLSTR)
        SQLSTR = "DELETE FROM [Profit And Loss] WHERE [Set Number] = " & RepNo
        cn.Execute(SQLSTR)
    End Sub
    ''' <summary>
    ''' ReDim clears both VAT arrays before the four VAT codes from the Special Codes row are
    ''' totalled. Every actual amount is copied into BudgetVatPaid too, so the budget array already
    ''' holds the actuals when GetBudgetVat adds budgets.
    ''' </summary>
    Public Sub GetActualVat()
        ReDim ActualVatPaid(13, 4)
        ReDim BudgetVatPaid(13, 4)
        Special.Open("SELECT * FROM [Special Codes]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        Call GetActualVatPaid(0, Special("Vat Paid").Value, 1)
        Call GetActualVatPaid(1, Special("Vat Received").Value, 2)
        Call GetActualVatPaid(0, Special("Vat To C & E").Value, 3)
        Call GetActualVatPaid(1, Special("Vat From C & E").Value, 4)
        Special.Close()
    End Sub
    ''' <summary>
    ''' Sums the analysis lines of one VAT code into column J for each period up to EndPeriod; sub
    ''' type L is accepted only for columns 1 and 2, while columns 3 and 4 take sub type T alone.
    ''' </summary>
    Public Sub GetActualVatPaid(ByVal TrType As Short, ByVal X As String, ByVal J As Short)
        Dim I As Short
        Dim SQLSTR As String

        SQLSTR = "SELECT * FROM [Transaction Analysis] WHERE [Year] = 0"
        SQLSTR = SQLSTR & " AND [Type] = " & TrType & " AND ([Sub Type] = 'T'"
        If J < 3 Then SQLSTR = SQLSTR & " OR [Sub Type] = 'L'"
        SQLSTR = SQLSTR & ") AND [Analysis Code] = '" & LSet(X, 4) & "'"
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            ' Each line's parent transaction is looked up by year, type and number to read its
            ' period and its status; status D lines are skipped.
            SQLSTR = "SELECT * FROM [Transactions] WHERE [Year] = " & Snap("Year").Value
            SQLSTR = SQLSTR & " AND [Type] = " & Snap("Type").Value
            SQLSTR = SQLSTR & " AND [Transaction Number] = " & Snap("Transaction Number").Value
            Transactions.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
            If Not Transactions.EOF Then
                If Transactions("Status").Value <> "D" Then
                    I = Transactions("Period").Value
                    ' Lines from periods after EndPeriod are dropped because budgets cover those
                    ' periods.
                    If I <= EndPeriod Then
                        ActualVatPaid(I, J) = ActualVatPaid(I, J) + Snap("Value").Value
                        BudgetVatPaid(I, J) = BudgetVatPaid(I, J) + Snap("Value").Value
                    End If
                End If
            End If
            Transactions.Close()
            Snap.MoveNext()
        End While
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Selects the budget set (Index 1) or the comparison set (Index 2) named in ProfitSets and
    ''' stores its number in SetNumber for later queries. It also loads that set's opening bank and
    ''' cash into slot 1 or 3 of BankBals and CashBals.
    ''' </summary>
    Public Sub GetBudgetSet(ByVal Index As Short)
        Dim J As Short
        Dim ZZZ As String

        OpBalances = 0
        OpValuations = 0

        ' J is 1 for Index 1 and 3 for Index 2, the opening slots of each set.
        J = 2 * (Index - 1) + 1

        If Index = 1 Then
            ZZZ = "Budget Set"
        Else
            ZZZ = "Comparison Set"
        End If

        SetNumber = ProfitSets(ZZZ).Value
        BudgetSets.Open("SELECT * FROM [Budget Sets] WHERE [Set Number] = '" & SetNumber & "'", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        If Not BudgetSets.EOF Then
            OpBalances = BudgetSets("Own Opening Balances").Value
            OpValuations = BudgetSets("Own Opening Valuations").Value
        End If
        ' The five-space set supplies the opening bank and cash when the chosen set has none of
        ' its own, and always for the budget set once actuals are shown. OpBalances keeps the flag
        ' read from the chosen set either way.
        If OpBalances = 0 Or (Index = 1 And NoOfActuals > 0) Then
            BudgetSets.Close()
            BudgetSets.Open("SELECT * FROM [Budget Sets] WHERE [Set Number] = '" & Space(5) & "'", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        End If
        ' If neither lookup finds a row, the slots keep their earlier values.
        If Not BudgetSets.EOF Then
            BankBals(J) = BudgetSets("BOY Bank Balance").Value
            CashBals(J) = BudgetSets("BOY Cash In Hand").Value
        End If
        BudgetSets.Close()
    End Sub
    ''' <summary>
    ''' Bank Interest Charged is passed only for payments, so budgeted interest rows stay out of the
    ''' totals when GetInterestCalc produces interest. GetFinalVat then settles the VAT collected by
    ''' both passes.
    ''' </summary>
    Public Sub GetBudgetVat()
        Special.Open("SELECT * FROM [Special Codes]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        Call GetBudgetVatPaid(0, Special("Vat Paid").Value, Special("Vat To C & E").Value, Special("Bank Interest Charged").Value)
        Call GetBudgetVatPaid(1, Special("Vat Received").Value, Special("Vat From C & E").Value, "")
        Call GetFinalVat()
        Special.Close()
    End Sub
    ''' <summary>
    ''' Walks every budget row of SetNumber for one type and adds its budget-period values to
    ''' BankTotal, negated for payments (J is -1 for type 0). With Calculate Vat set, VAT is
    ''' computed from each code's rate; without it, budgeted VAT rows are copied into BudgetVatPaid
    ''' as entered.
    ''' </summary>
    Public Sub GetBudgetVatPaid(ByVal TrType As Short, ByVal X As String, ByVal Y As String, ByVal Z As String)
        Dim I, J As Short
        Dim SQLSTR As String
        Dim ZZ As Decimal

        If TrType = 0 Then J = -1 Else J = 1

        SQLSTR = "SELECT * FROM [Budgets] WHERE [Set Number] = '" & SetNumber & "'"
        SQLSTR = SQLSTR & " AND [Type] = " & TrType
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            ' Rows for the VAT codes X and Y when VAT is calculated, or for the interest code Z
            ' when interest is calculated, are skipped entirely because GetFinalVat and
            ' GetInterestCalc produce those figures.
            If (ProfitSets("Calculate Vat").Value And (Snap("Analysis Code").Value = LSet(X, 4) Or Snap("Analysis Code").Value = LSet(Y, 4))) Or (ProfitSets("Calculate Interest").Value And Snap("Analysis Code").Value = LSet(Z, 4)) Then
            Else
                ' Only budget periods are added here; actual periods already came from
                ' transactions in GetCashAndBank.
                For I = EndPeriod + 1 To LastPeriod
                    ' Field names come out as Value 1 to Value 12 because Str puts a leading space
                    ' before a positive number.
                    BankTotal(I) = BankTotal(I) + J * Snap("Value" & Str(I)).Value
                Next
                If ProfitSets("Calculate Vat").Value Then
                    SQLSTR = "SELECT * FROM [Analysis Codes] WHERE [Type] = " & TrType
                    SQLSTR = SQLSTR & " AND [Code] = '" & Snap("Analysis Code").Value & "'"
                    Analysis.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
                    If Not Analysis.EOF Then
                        SQLSTR = "SELECT * FROM [Aggregate Codes] WHERE [Code] = '" & Analysis("Aggregate Code").Value & "'"
                        Aggregate.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
                        If Not Aggregate.EOF Then
                            ' VAT is added only when the analysis code has Vat Code 1 and its
                            ' aggregate code points to a positive rate code.
                            If Analysis("Vat Code").Value = 1 And Aggregate("Vat Code").Value > 0 Then
                                For I = EndPeriod + 1 To LastPeriod
                                    SQLSTR = "SELECT * FROM [Vat Codes] WHERE [Code] = " & Aggregate("Vat Code").Value
                                    VatCodes.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
                                    ' Val reads the rate from the Desc text. For example, a value
                                    ' of 200 at a rate of 20 gives 40.00, added to column 1 for
                                    ' payments or column 2 for receipts and applied to BankTotal
                                    ' with the row's sign.
                                    ZZ = Math.Round(Snap("Value" & Str(I)).Value * Val(VatCodes("Desc").Value) / 100, 2)
                                    BudgetVatPaid(I, TrType + 1) = BudgetVatPaid(I, TrType + 1) + ZZ
                                    BankTotal(I) = Math.Round(BankTotal(I) + J * ZZ, 2)
                                    VatCodes.Close()
                                Next
                            End If
                        End If
                        Aggregate.Close()
                    End If
                    Analysis.Close()
                Else
                    ' Without calculated VAT, budgeted lines for X go to column 1 or 2 and lines
                    ' for Y to column 3 or 4, so GetFinalVat can net them.
                    If Snap("Analysis Code").Value = LSet(X, 4) Then
                        For I = EndPeriod + 1 To LastPeriod
                            BudgetVatPaid(I, TrType + 1) = BudgetVatPaid(I, TrType + 1) + Snap("Value" & Str(I)).Value
                        Next
                    ElseIf Snap("Analysis Code").Value = LSet(Y, 4) Then
                        For I = EndPeriod + 1 To LastPeriod
                            BudgetVatPaid(I, TrType + 3) = BudgetVatPaid(I, TrType + 3) + Snap("Value" & Str(I)).Value
                        Next
                    End If
                End If
            End If
            Snap.MoveNext()
        End While
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Builds the period cash and bank movements and writes the Cash And Bank row. The order is
    ''' required: GetColumns sets the period ranges every later step uses. VAT settlements must be
    ''' in BankTotal before GetInterest builds running balances. Interest charges must be in
    ''' BankTotal before PrintCashAndBank sums them.
    ''' </summary>
    Public Sub GetCashAndBank()
        ReDim BankTotal(13)
        ReDim CashTotal(13)

        Call GetColumns()
        Call SetHeadings()

        Dim SQLSTR As String
        Dim X As Short

        SQLSTR = "SELECT * FROM [Transactions] WHERE [Year] = 0"
        ' Only this year's lines marked M or B count; deleted ones (status D) are excluded, and
        ' periods after EndPeriod are left to the budgets.
        SQLSTR = SQLSTR & " AND ([Main or Contra] = 'M' OR [Main or Contra] = 'B')"
        SQLSTR = SQLSTR & " AND [Status] <> 'D' AND [Period] <= " & EndPeriod
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            ' Payments (type 0) reduce the totals and receipts raise them; for example, a type 0
            ' line in period 2 takes its Bank amount from BankTotal(2) and its Cash amount from
            ' CashTotal(2).
            If Snap("Type").Value = 0 Then
                X = -1
            Else
                X = 1
            End If
            CashTotal(Snap("Period").Value) = CashTotal(Snap("Period").Value) + X * Snap("Cash").Value
            BankTotal(Snap("Period").Value) = BankTotal(Snap("Period").Value) + X * Snap("Bank").Value
            Snap.MoveNext()
        End While
        Snap.Close()

        Call GetBudgetSet(1)
        Call GetActualVat()
        Call GetBudgetVat()
        Call GetInterest()
        Call PrintCashAndBank()
    End Sub
    ''' <summary>
    ''' Writes flow-1 cash-flow rows for every payment and receipt analysis code. Special stays open
    ''' because GetCashFlowTitles reads its thresholds for each code.
    ''' </summary>
    Public Sub GetCashFlow()
        Special.Open("SELECT * FROM [Special Codes]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        Call GetCashFlowPaid(0, Special("Vat Paid").Value, Special("Vat To C & E").Value, Special("Bank Interest Charged").Value)
        Call GetCashFlowPaid(1, Special("Vat Received").Value, Special("Vat From C & E").Value, "")
        Special.Close()
    End Sub
    ''' <summary>
    ''' Totals this year's actual analysis lines for the analysis code under Snap's current row,
    ''' making one PrintCashFlow call per sub code. Rows come sorted by sub code, so the inner loop
    ''' gathers consecutive rows until the sub code changes, and each group starts with fresh
    ''' TransTotal and QuantTotal.
    ''' </summary>
    Public Sub GetCashFlowActuals(ByVal Title As String, ByVal TrType As Short, ByVal Sequence As Short)
        Dim AnalC, SubC, SQLSTR As String
        Dim Here As Boolean
        Dim X As Short

        SQLSTR = "SELECT * FROM [Transaction Analysis] WHERE [Year] = 0"
        SQLSTR = SQLSTR & " AND [Type] = " & TrType
        ' Snap must be positioned on an Analysis Codes row; this method reads its Code, Quantity
        ' Code and Aggregate Code but never moves it.
        SQLSTR = SQLSTR & " AND [Analysis Code] = '" & Snap("Code").Value & "'"
        SQLSTR = SQLSTR & " AND [Sub Type] = 'T'"
        SQLSTR = SQLSTR & " ORDER BY [Analysis Code],[Sub Code] ASC"
        Snap1.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap1.EOF
            ReDim TransTotal(15), QuantTotal(15)
            AnalC = Snap1("Analysis Code").Value
            SubC = Snap1("Sub Code").Value
            Here = True
            While Here
                SQLSTR = "SELECT * FROM [Transactions] WHERE [Year] = " & Snap1("Year").Value
                SQLSTR = SQLSTR & " AND [Type] = " & TrType
                SQLSTR = SQLSTR & " AND [Transaction Number] = " & Snap1("Transaction Number").Value
                Transactions.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
                If Not Transactions.EOF Then
                    If Transactions("Status").Value <> "D" Then
                        X = Transactions("Period").Value
                        If X <= EndPeriod Then
                            TransTotal(X) = TransTotal(X) + Snap1("Value").Value
                            ' Quantities are kept only when Show Quantities is set and the
                            ' analysis code has a non-blank quantity code.
                            If ProfitSets("Show Quantities").Value And Trim(Snap("Quantity Code").Value) <> "" Then
                                QuantTotal(X) = QuantTotal(X) + Snap1("Quantity").Value
                            End If
                        End If
                    End If
                End If
                Transactions.Close()
                Snap1.MoveNext()
                Here = Not Snap1.EOF
                ' The fields are compared only after EOF is ruled out, since reading a field at
                ' EOF raises an error.
                If Here Then Here = Snap1("Analysis Code").Value = AnalC And Snap1("Sub Code").Value = SubC
            End While
            ' Flow 1 holds this report's figures; flow 2 holds the comparison budgets written by
            ' GetOpeningFlow.
            Call PrintCashFlow(Title, AnalC, SubC, Snap("Aggregate Code").Value, TrType, Sequence, 1)
        End While
        Snap1.Close()
    End Sub
    ''' <summary>
    ''' Budget counterpart of GetCashFlowActuals for SetNumber. It takes budget periods EndPeriod +
    ''' 1 to LastPeriod, plus Closing Value in slot 13, and groups consecutive rows with the same
    ''' sub code. Because PrintCashFlow adds into an existing row, these budgets join the actual
    ''' figures already written for the same sub code.
    ''' </summary>
    Public Sub GetCashFlowBudgets(ByVal Title As String, ByVal TrType As Short, ByVal Sequence As Short)
        Dim AnalC, SubC, SQLSTR As String
        Dim Here As Boolean
        Dim X As Short

        SQLSTR = "SELECT * FROM [Budgets] WHERE [Set Number] = '" & SetNumber & "'"
        SQLSTR = SQLSTR & " AND [Type] = " & TrType
        SQLSTR = SQLSTR & " AND [Analysis Code] = '" & Snap("Code").Value & "'"
        Snap1.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap1.EOF
            ReDim TransTotal(15), QuantTotal(15)
            AnalC = Snap1("Analysis Code").Value
            SubC = Snap1("Sub Code").Value
            Here = True
            While Here
                For X = EndPeriod + 1 To LastPeriod
                    TransTotal(X) = TransTotal(X) + Snap1("Value" & Str(X)).Value
                    If ProfitSets("Show Quantities").Value And Snap("Quantity Code").Value <> "" Then
                        QuantTotal(X) = QuantTotal(X) + Snap1("Quantity" & Str(X)).Value
                    End If
                Next
                ' Closing Value accumulates in slot 13, which PrintCashFlow stores as Value 13.
                TransTotal(13) = TransTotal(13) + Snap1("Closing Value").Value
                If ProfitSets("Show Quantities").Value And Trim(Snap("Quantity Code").Value) <> "" Then
                    QuantTotal(13) = QuantTotal(13) + Snap1("Closing Quantity").Value
                End If
                Snap1.MoveNext()
                Here = Not Snap1.EOF
                If Here Then Here = Snap1("Analysis Code").Value = AnalC And Snap1("Sub Code").Value = SubC
            End While
            Call PrintCashFlow(Title, AnalC, SubC, Snap("Aggregate Code").Value, TrType, Sequence, 1)
        End While
        Snap1.Close()
    End Sub
    ''' <summary>
    ''' Visits every analysis code of one type, ordered by aggregate code then code, and writes its
    ''' actual lines and then its budget or computed lines as flow 1. The VAT codes X and Y, and the
    ''' interest code Z when interest is calculated, take their budget periods from BudgetVatPaid or
    ''' BudgetPaidInterest instead of the budget table. Every other code goes through
    ''' GetCashFlowBudgets.
    ''' </summary>
    Public Sub GetCashFlowPaid(ByVal TrType As Short, ByVal X As String, ByVal Y As String, ByVal Z As String)
        Dim I, Sequence As Short
        Dim Ctr As Short = 1
        Dim SQLSTR As String
        Dim TheTitle As String
        Dim VatCodeA As String = ""

        TheTitle = ""

        SQLSTR = "SELECT * FROM [Analysis Codes] WHERE [Type] = " & TrType
        SQLSTR = SQLSTR & " ORDER BY [Aggregate Code],[Code] ASC"
        ' A static cursor is used so RecordCount gives a real count for the progress display; a
        ' forward-only cursor reports -1.
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Call Show_Status("Processing " & PayOrRec(TrType) & "s", "Financial Calculator", Snap.RecordCount, False)
        While Not Snap.EOF
            Call GetCashFlowTitles(TheTitle, Sequence)
            Call GetCashFlowActuals(TheTitle, TrType, Sequence)
            ' The last part of the condition already covers X and Y whatever Calculate Vat holds,
            ' so the test comes down to: the code is X or Y, or interest is calculated and the
            ' code is Z.
            If (ProfitSets("Calculate Vat").Value And (Snap("Code").Value = LSet(X, 4) Or Snap("Code").Value = LSet(Y, 4))) Or (ProfitSets("Calculate Interest").Value And Snap("Code").Value = LSet(Z, 4)) Or (Snap("Code").Value = LSet(X, 4) Or Snap("Code").Value = LSet(Y, 4)) Then
                ReDim TransTotal(15), QuantTotal(15)
                If ProfitSets("Calculate Interest").Value And Snap("Code").Value = LSet(Z, 4) Then
                    ' The copy runs to 13 so the settlement slot after LastPeriod is included;
                    ' PrintCashFlow then folds it into the closing value.
                    For I = EndPeriod + 1 To 13
                        TransTotal(I) = BudgetPaidInterest(I)
                    Next
                Else
                    If Snap("Code").Value = LSet(X, 4) Then
                        For I = EndPeriod + 1 To 13
                            ' Column 1 or 2 holds VAT paid or received; columns 3 and 4, used just
                            ' below, hold the settlements to or from C & E.
                            TransTotal(I) = BudgetVatPaid(I, TrType + 1)
                        Next
                    ElseIf Snap("Code").Value = LSet(Y, 4) Then
                        For I = EndPeriod + 1 To 13
                            TransTotal(I) = BudgetVatPaid(I, TrType + 3)
                        Next
                    End If
                End If
                ' VatCodeA is empty, so these rows are written with a blank sub code.
                Call PrintCashFlow(TheTitle, Snap("Code").Value, VatCodeA, Snap("Aggregate Code").Value, TrType, Sequence, 1)
            Else
                Call GetCashFlowBudgets(TheTitle, TrType, Sequence)
            End If
            Snap.MoveNext()
            ' Ctr runs one ahead of the rows processed and only drives the progress display.
            Ctr = Ctr + 1
            Call Update_Status(Ctr)
        End While
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Classifies the aggregate code under Snap's current row by its numeric value against the
    ''' Special Codes thresholds, taken in the order Outputs, Private, Liabilities. Below Outputs is
    ''' Other (sequence 4), below Private is Trading (1), below Liabilities is Private (3), and the
    ''' rest is Capital (2). GetProfitAndLoss treats sequence 1 as trading.
    ''' </summary>
    Public Sub GetCashFlowTitles(ByRef Title As String, ByRef Sequence As Short)
        Dim X As Double = Val(Snap("Aggregate Code").Value)
        If X < Special("Outputs").Value Then
            Title = "Other"
            Sequence = 4
        ElseIf X < Special("Private").Value Then
            Title = "Trading"
            Sequence = 1
        ElseIf X < Special("Liabilities").Value Then
            Title = "Private"
            Sequence = 3
        Else
            Title = "Capital"
            Sequence = 2
        End If
    End Sub
    ''' <summary>
    ''' Turns the ProfitSets column settings into period counts. EndPeriod is the sum of the actual
    ''' columns, and LastPeriod adds the budget columns to it. For example, No of Actuals 1 with
    ''' Column 1 = 2 and Column 2 = 0 gives two actual columns of 3 and 1 periods, so EndPeriod is
    ''' 4.
    ''' </summary>
    Public Sub GetColumns()
        Dim J, K As Short

        ' Clearing the balance arrays here also resets the comparison slots 3 and 4 at the start
        ' of every run.
        ReDim BankBals(4), CashBals(4)

        EndPeriod = 0
        LastPeriod = 0
        NoOfActuals = 0
        NoOfBudgets = 0

        If ProfitSets("Show Actuals").Value Then
            ' No of Actuals, No of Budgets and each Column value are stored one less than the
            ' count they stand for, hence the + 1.
            NoOfActuals = ProfitSets("No of Actuals").Value + 1
            For J = 1 To NoOfActuals
                Columns(J) = ProfitSets("Column" & Str(J)).Value + 1
                EndPeriod = EndPeriod + Columns(J)
            Next
        End If
        LastPeriod = EndPeriod
        If ProfitSets("Show Budgets").Value Then
            NoOfBudgets = ProfitSets("No of Budgets").Value + 1
            For J = 1 To NoOfBudgets
                ' Budget columns follow the actual ones in Columns, so K continues the numbering.
                K = NoOfActuals + J
                Columns(K) = ProfitSets("Column" & Str(K)).Value + 1
                LastPeriod = LastPeriod + Columns(K)
            Next
        End If
        ' TotalColumns must stay within 12, the top index of Columns.
        TotalColumns = NoOfActuals + NoOfBudgets
    End Sub
    ''' <summary>
    ''' Adds the Closing Value of budget rows for one Special code into TotalCreditors slot Type + 1
    ''' (1 for creditors, 2 for debtors). It reads the set in SetNumber, which is the one
    ''' GetBudgetSet chose last, and needs Special open.
    ''' </summary>
    Public Sub GetCreditors(ByVal TType As Short, ByVal Item As String)
        Dim SQLSTR As String

        SQLSTR = "SELECT * FROM [Budgets] WHERE [Set Number] = '" & SetNumber & "'"
        SQLSTR = SQLSTR & " AND [Type] = " & TType
        SQLSTR = SQLSTR & " AND [Analysis Code] = '" & Special(Item).Value & "'"
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            TotalCreditors(Snap("Type").Value + 1) = TotalCreditors(Snap("Type").Value + 1) + Snap("Closing Value").Value
            Snap.MoveNext()
        End While
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Computes each set's depreciation for every asset row in the Item's code range, takes it off
    ''' that row's closing balance, and writes the totals to the Item's depreciation row. Params and
    ''' Special must be open.
    ''' </summary>
    Public Sub GetDepreciation(ByVal Item As String)
        Dim ThisDep(2), ThisDepValue(2) As Decimal
        Dim SQLSTR As String
        Dim J As Short
        Dim X(2) As Decimal
        Dim Y As String

        For J = 1 To 2
            X(J) = 0
            ThisDepValue(J) = 0
        Next

        SQLSTR = "SELECT * FROM [Profit And Loss] WHERE [Set Number] = " & RepNo
        ' The range takes every aggregate code from the Item's own code up to, but not including,
        ' its first two characters followed by 9; for a code 310 that is 310 up to 319.
        SQLSTR = SQLSTR & " AND [Aggregate Code] >= '" & LSet(Special(Item).Value, 3) & "'"
        SQLSTR = SQLSTR & " AND [Aggregate Code] < '" & LSet(Special(Item).Value, 2) & "9'"
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            ' One pass for set one, plus one for set two when Show Comparisons is 1.
            For J = 1 To 1 + ProfitSets("Show Comparisons").Value
                Y = Str(J)
                ' The base is opening balance plus opening valuation plus purchases less sales.
                X(J) = Snap("Opening Balance" & Y).Value + Snap("Opening Valuation" & Y).Value + Snap("Purchases" & Y).Value - Snap("Sales" & Y).Value
                ThisDep(J) = Params(Item & " Dep Value").Value

                ' Dep Type 0 treats Dep Value as a percentage of the base, floored at zero and
                ' rounded to whole units; any other type uses Dep Value directly.
                If Params(Item & " Dep Type").Value = 0 Then
                    ThisDep(J) = Math.Round(Math.Max(X(J) * ThisDep(J) / 100, 0), 0)
                End If

                ' Scaled to the LastPeriod periods out of twelve; for example, a 1500 charge with
                ' LastPeriod 6 becomes 750.
                ThisDep(J) = Math.Round(ThisDep(J) / 12 * LastPeriod, 0)

                ' The charge is taken off the asset row's closing balance and saved at once, for
                ' each set.
                Snap("Closing Balance" & Y).Value = Snap("Closing Balance" & Y).Value - ThisDep(J)
                Snap.Update()

                ThisDepValue(J) = ThisDepValue(J) + ThisDep(J)
            Next
            Snap.MoveNext()
        End While
        Snap.Close()

        ' The summed charges overwrite both closing balances of the depreciation aggregate row;
        ' set two gets 0 when comparisons are off.
        SetProfit(LSet(Special(Item & " Depreciation").Value, 3))
        Profit("Closing Balance 1").Value = ThisDepValue(1)
        Profit("Closing Balance 2").Value = ThisDepValue(2)
        Profit.Update()
        Profit.Close()
    End Sub
    ''' <summary>
    ''' Spreads the depreciation row's Opening Balance 2 over LastPeriod of twelve periods into its
    ''' Closing Balance 2, and takes the same amount off the asset row's Closing Balance 2. Nothing
    ''' changes when the depreciation row is missing.
    ''' </summary>
    Public Sub GetDepreciation2(ByVal Item As String)
        Dim X As Decimal
        Dim SQLSTR As String

        SQLSTR = "SELECT * FROM [Profit and Loss] WHERE [Set Number] = " & RepNo
        SQLSTR = SQLSTR & " AND [Aggregate Code] = '" & Special(Item & " Depreciation").Value & "'"
        Profit.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        If Not Profit.EOF Then
            ' For example, an opening 1200 with LastPeriod 9 gives 900.
            X = Math.Round(Profit("Opening Balance 2").Value / 12 * LastPeriod, 0)
            Profit("Closing Balance 2").Value = X
            Profit.Update()
            Profit.Close()

            SetProfit(LSet(Special(Item).Value, 3))

            Profit("Closing Balance 2").Value = Profit("Closing Balance 2").Value - X
            Profit.Update()
        End If
        Profit.Close()
    End Sub
    ''' <summary>
    ''' Nets the actual VAT and settles it, then settles the budget VAT. XSum counts VAT paid and
    ''' VAT paid to C &amp; E as positive, and VAT received and VAT received from C &amp; E as
    ''' negative, so a positive balance becomes a receipt from C &amp; E.
    ''' </summary>
    Public Sub GetFinalVat()
        Dim I, J, XOrder As Short
        Dim XSum As Decimal

        XSum = 0
        For I = 1 To 4
            If I = 1 Or I = 3 Then
                XOrder = 1
            Else
                XOrder = -1
            End If
            For J = 1 To EndPeriod
                XSum = XSum + XOrder * ActualVatPaid(J, I)
            Next
        Next I
        Params.Open("SELECT * FROM [Business Parameters]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        ' The actual balance is settled in the first budget period when VAT is calculated and
        ' either Vat Type is 0 or EndPeriod is a multiple of 3. A positive sum goes to column 4, a
        ' negative one goes to column 3 as a positive figure, and BankTotal moves by the sum. For
        ' example, 300 paid and 500 received give -200, so column 3 gets 200 and the bank falls by
        ' 200.
        If ProfitSets("Calculate Vat").Value And (Params("Vat Type").Value = 0 Or (EndPeriod Mod 3) = 0) Then
            If XSum > 0 Then
                BudgetVatPaid(EndPeriod + 1, 4) = XSum
                BudgetVatPaid(EndPeriod + 1, 3) = 0
            Else
                BudgetVatPaid(EndPeriod + 1, 4) = 0
                BudgetVatPaid(EndPeriod + 1, 3) = -XSum
            End If
            BankTotal(EndPeriod + 1) = BankTotal(EndPeriod + 1) + XSum
            XSum = 0
        End If
        ' Calculated VAT is settled period by period in GetFinalVatPaid, which reads Params, so
        ' Params must still be open here. Otherwise every VAT amount from the actual sum onward is
        ' netted into one settlement in the slot after LastPeriod.
        If ProfitSets("Calculate Vat").Value Then
            Call GetFinalVatPaid()
        Else
            BudgetVatPaid(LastPeriod + 1, 4) = 0
            BudgetVatPaid(LastPeriod + 1, 3) = 0
            For I = 1 To 4
                If I = 1 Or I = 3 Then
                    XOrder = 1
                Else
                    XOrder = -1
                End If
                For J = EndPeriod + 1 To LastPeriod + 1
                    XSum = XSum + XOrder * BudgetVatPaid(J, I)
                Next J
            Next I
            If XSum > 0 Then
                BudgetVatPaid(LastPeriod + 1, 4) = BudgetVatPaid(LastPeriod + 1, 4) + XSum
            Else
                BudgetVatPaid(LastPeriod + 1, 3) = BudgetVatPaid(LastPeriod + 1, 3) - XSum
            End If
            BankTotal(LastPeriod + 1) = BankTotal(LastPeriod + 1) + XSum
            XSum = 0
        End If
        Params.Close()
    End Sub
    ''' <summary>
    ''' Accumulates budget VAT paid less VAT received period by period and books the net in the next
    ''' period at each settlement point. Vat Type 0 settles every period; any other type settles
    ''' only at periods that are multiples of 3. For example, with a nonzero Vat Type and EndPeriod
    ''' 4, periods 5 and 6 accumulate and are settled in period 7. Columns 3 and 4 of the next
    ''' period are cleared first, so only this settlement stays there.
    ''' </summary>
    Public Sub GetFinalVatPaid()
        Dim I As Short
        Dim XSum As Decimal

        XSum = 0
        For I = EndPeriod + 1 To LastPeriod
            BudgetVatPaid(I + 1, 4) = 0
            BudgetVatPaid(I + 1, 3) = 0
            XSum = XSum + BudgetVatPaid(I, 1) - BudgetVatPaid(I, 2)
            If Params("Vat Type").Value = 0 Or (I Mod 3) = 0 Then
                If XSum > 0 Then
                    BudgetVatPaid(I + 1, 4) = XSum
                    BudgetVatPaid(I + 1, 3) = 0
                Else
                    BudgetVatPaid(I + 1, 4) = 0
                    BudgetVatPaid(I + 1, 3) = -XSum
                End If
                BankTotal(I + 1) = BankTotal(I + 1) + XSum
                XSum = 0
            End If
        Next I
    End Sub
    ''' <summary>
    ''' Rolls the opening bank and cash balances forward through LastPeriod, adding each period's
    ''' movement and rounding to two decimals. It runs after the VAT steps so settlements are
    ''' included in the balances the interest calculation reads.
    ''' </summary>
    Public Sub GetInterest()
        Dim I As Short

        AdjBankBal(1) = Math.Round(BankBals(1) + BankTotal(1), 2)
        CashInHand(1) = Math.Round(CashBals(1) + CashTotal(1), 2)
        For I = 2 To LastPeriod
            AdjBankBal(I) = Math.Round(BankTotal(I) + AdjBankBal(I - 1), 2)
            CashInHand(I) = Math.Round(CashTotal(I) + CashInHand(I - 1), 2)
        Next I
        If ProfitSets("Calculate Interest").Value Then Call GetInterestCalc()
    End Sub
    ''' <summary>
    ''' Accrues monthly interest on negative running bank balances and charges it every Interest
    ''' Period periods, counted from Interest Month. Each period's annual rate is read as text from
    ''' the Interest Codes row whose Code is the period number, then divided by 1200. Accrual
    ''' restarts at the last charge point within the actuals, so interest building up in later
    ''' actual periods is charged at the first budget charge point.
    ''' </summary>
    Public Sub GetInterestCalc()
        Dim I, J, Mth, Prd As Short
        Dim XBal As Decimal

        Params.Open("SELECT * FROM [Business Parameters]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        Mth = Params("Interest Month").Value
        Prd = Params("Interest Period").Value

        XBal = 0
        ' ReDim clears any charges left from an earlier run.
        ReDim BudgetPaidInterest(13)

        ' For example, with Interest Month 3, Interest Period 3 and EndPeriod 4, J walks back to 3
        ' and period 4 accrues here; periods 5 and 6 then accrue below before the charge at 6.
        If Prd > 1 And (EndPeriod - (Mth Mod Prd)) <> 0 Then
            J = EndPeriod
            While ((J - Mth) Mod Prd) <> 0 And J > 0
                J = J - 1
            End While
            If J = 0 And BankBals(1) < 0 Then
                Interest.Open("SELECT * FROM [Interest Codes] WHERE [Code] = 12", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
                ' When no charge point lies within the actuals, a negative opening balance accrues
                ' for Interest Period minus Interest Month periods at code 12's rate; for example,
                ' 12 percent on -1000 over 2 periods gives -20.
                XBal = (Prd - Mth) * BankBals(1) * Val(Interest("Desc").Value) / 1200
                Interest.Close()
            End If
            For I = J + 1 To EndPeriod
                Interest.Open("SELECT * FROM [Interest Codes] WHERE [Code] = " & I, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
                ' Overdrawn balances are negative, so XBal grows more negative.
                If AdjBankBal(I) < 0 Then XBal = XBal + AdjBankBal(I) * Val(Interest("Desc").Value) / 1200
                Interest.Close()
            Next I
        End If
        For I = EndPeriod + 1 To LastPeriod
            Interest.Open("SELECT * FROM [Interest Codes] WHERE [Code] = " & I, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
            If AdjBankBal(I) < 0 Then XBal = XBal + AdjBankBal(I) * Val(Interest("Desc").Value) / 1200
            ' Interest Period must be nonzero here, because Mod by zero throws and ends the run
            ' through Process_FC's handler.
            If ((I - Mth) Mod Prd) = 0 Then
                If I = LastPeriod Then
                    BudgetPaidInterest(LastPeriod + 1) = -XBal
                Else
                    ' The charge lowers the running balance of every later period, so later
                    ' periods accrue interest on it too; the charge is stored one slot later, in I
                    ' + 1.
                    For J = I + 1 To LastPeriod
                        AdjBankBal(J) = AdjBankBal(J) + XBal
                    Next J
                    BudgetPaidInterest(I + 1) = -XBal
                End If
                XBal = 0
            End If
            Interest.Close()
        Next I
        For I = EndPeriod + 1 To LastPeriod
            BankTotal(I) = BankTotal(I) - BudgetPaidInterest(I + 1)
            BudgetPaidInterest(I) = BudgetPaidInterest(I + 1)
        Next I
        ' Interest accrued since the last charge point stays, as a negative figure, in the slot
        ' after LastPeriod.
        BudgetPaidInterest(LastPeriod + 1) = XBal
        XBal = 0
        Params.Close()
    End Sub
    ''' <summary>
    ''' Reads back every profit and loss row for RepNo to derive net profit and the BOY and EOY
    ''' asset and liability totals for both sets. Select Case takes the first matching band: codes
    ''' from Outputs up to Variable Costs count positively, codes from Variable Costs up to Private
    ''' count negatively, and other codes are ignored.
    ''' </summary>
    Public Sub GetNetProfit()
        Dim I, J, K As Short
        Dim Y As String
        Dim SQLSTR As String

        ReDim Assets(4)
        ReDim Liabilities(4)
        ReDim NetProfit(2)

        SQLSTR = "SELECT * FROM [Profit And Loss] WHERE [Set Number] = " & RepNo
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            Select Case Snap("Aggregate Code").Value
                Case Is < Special("Outputs").Value
                    K = 0
                Case Is < Special("Variable Costs").Value
                    K = 1
                Case Is < Special("Private").Value
                    K = -1
                Case Else
                    K = 0
            End Select
            For I = 1 To 2
                ' For example, outputs closing at 5000 and costs closing at 3000 give a NetProfit
                ' of 2000.
                NetProfit(I) = NetProfit(I) + K * Snap("Closing Balance" & Str(I)).Value
            Next I

            ' Codes at or above Assets count as assets, and codes from Liabilities up to Assets
            ' count as liabilities. Slot J holds the opening balance and J + 1 the opening plus
            ' the closing balance, with J = 1 for set one and 3 for set two.
            If Snap("Aggregate Code").Value >= Special("Assets").Value Then
                For I = 1 To 2
                    Y = Str(I)
                    J = 2 * (I - 1) + 1
                    Assets(J) = Assets(J) + Snap("Opening Balance" & Y).Value
                    Assets(J + 1) = Assets(J + 1) + Snap("Opening Balance" & Y).Value + Snap("Closing Balance" & Y).Value
                Next I

            ElseIf Snap("Aggregate Code").Value >= Special("Liabilities").Value Then
                For I = 1 To 2
                    Y = Str(I)
                    J = 2 * (I - 1) + 1
                    Liabilities(J) = Liabilities(J) + Snap("Opening Balance" & Y).Value
                    Liabilities(J + 1) = Liabilities(J + 1) + Snap("Opening Balance" & Y).Value + Snap("Closing Balance" & Y).Value
                Next I
            End If
            Snap.MoveNext()
        End While
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Copies opening balances into Opening Balance ZZ of each profit and loss row whose aggregate
    ''' code runs from Plant and Machinery Depreciation up to, but not including, Bank Balance. The
    ''' balances come from the chosen set, or from the five-space set when OpBalances is 0. If no
    ''' row reached the asset band or the liability band, Create_Blank makes sure a row exists for
    ''' that band.
    ''' </summary>
    Public Sub GetOpeningBals(ByVal ZZ As Object)
        Dim Here1, Here2 As Boolean
        Dim X, SQLSTR As String

        Here1 = True
        Here2 = True
        If OpBalances <> 0 Then X = SetNumber Else X = Space(5)
        SQLSTR = "SELECT * FROM [Opening Balances] WHERE [Set Number] = '" & X & "'"
        SQLSTR = SQLSTR & " AND [Aggregate Code] >= '" & Special("Plant and Machinery Depreciation").Value & "'"
        SQLSTR = SQLSTR & " AND [Aggregate Code] < '" & Special("Bank Balance").Value & "'"
        SQLSTR = SQLSTR & " ORDER BY [Aggregate Code] ASC"
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            Call SetProfit(Snap("Aggregate Code").Value)
            ' ZZ is 1 or 2, giving Opening Balance 1 or 2, which matches the names built with Str
            ' elsewhere.
            Profit("Opening Balance " & ZZ).Value = Snap("Value").Value
            Profit.Update()
            Profit.Close()
            ' A row at or above Assets marks the asset band as present, and a row from Liabilities
            ' up to Assets marks the liability band.
            If Snap("Aggregate Code").Value >= Special("Assets").Value Then
                Here1 = False
            ElseIf Snap("Aggregate Code").Value >= Special("Liabilities").Value Then
                Here2 = False
            End If
            Snap.MoveNext()
        End While
        If Here1 Then Create_Blank(Special("Assets").Value)
        If Here2 Then Create_Blank(Special("Liabilities").Value)
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Rolls the comparison cash balance forward from slot 3 by the Cash Balances values for
    ''' periods 1 to LastPeriod, then takes the same net cash movement off BankBals(4). For example,
    ''' opening cash of 100 closing at 160 lowers the bank by 60. GetOpeningFlow must run first
    ''' because it sets BankBals(4).
    ''' </summary>
    Public Sub GetOpeningCash()
        Dim I As Short
        Dim SQLSTR, X As String

        CashBals(4) = CashBals(3)

        If OpBalances <> 0 Then X = SetNumber Else X = Space(5)

        SQLSTR = "SELECT * FROM [Cash Balances] WHERE [Set Number] = '" & X & "'"
        Cash.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        If Not Cash.EOF Then
            For I = 1 To LastPeriod
                CashBals(4) = CashBals(4) + Cash("Value" & Str(I)).Value
            Next I
        End If
        BankBals(4) = BankBals(4) - CashBals(4) + CashBals(3)
        Cash.Close()
    End Sub
    ''' <summary>
    ''' Writes the budgets of the chosen set, or of the five-space set when OpBalances is 0, as
    ''' flow-2 cash-flow rows over periods 1 to LastPeriod, with Closing Value in slot 13, a blank
    ''' title and sequence 0. It also rolls the comparison bank balance from slot 3 into slot 4 by
    ''' the signed period values. Rows without a matching analysis code are skipped.
    ''' </summary>
    Public Sub GetOpeningFlow()
        Dim I, X As Short
        Dim SQLSTR, Y As String

        BankBals(4) = BankBals(3)

        If OpBalances <> 0 Then Y = SetNumber Else Y = Space(5)

        SQLSTR = "SELECT * FROM [Budgets] WHERE [Set Number] = '" & Y & "'"
        SQLSTR = SQLSTR & " ORDER BY [Type],[Analysis Code] ASC"
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            SQLSTR = "SELECT * FROM [Analysis Codes] WHERE [Type] = " & Snap("Type").Value
            SQLSTR = SQLSTR & " AND [Code] = '" & Snap("Analysis Code").Value & "'"
            Analysis.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
            If Not Analysis.EOF Then
                If Snap("Type").Value = 0 Then
                    X = -1
                Else
                    X = 1
                End If
                ReDim TransTotal(15)
                ReDim QuantTotal(15)
                For I = 1 To LastPeriod
                    TransTotal(I) = Snap("Value" & Str(I)).Value
                Next
                TransTotal(13) = TransTotal(13) + Snap("Closing Value").Value
                Call PrintCashFlow(Space(10), Snap("Analysis Code").Value, Snap("Sub Code").Value, Analysis("Aggregate Code").Value, Snap("Type").Value, 0, 2)
                ' Type 0 closing values add to slot 7 and type 1 to slot 8, the comparison
                ' end-of-year creditors and debtors that PrintMisc reads.
                TotalCreditors(Snap("Type").Value + 7) = TotalCreditors(Snap("Type").Value + 7) + Snap("Closing Value").Value
                For I = 1 To LastPeriod
                    BankBals(4) = BankBals(4) + X * Snap("Value" & Str(I)).Value
                Next I
            End If
            Analysis.Close()
            Snap.MoveNext()
        End While
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Collects prepayments (sub type P) from every year except 1 and 2. Rows with a Year other
    ''' than 0 count as brought forward. Rows whose Action Year equals ThisYearNo count as actioned
    ''' and are posted straight into the set-one Purchases or Sales and the Closing Balance of their
    ''' aggregate row.
    ''' </summary>
    Public Sub GetPrePayments()
        Dim SQLSTR As String

        SQLSTR = "SELECT * FROM [Transaction Analysis] WHERE [Sub Type] = 'P'"
        SQLSTR = SQLSTR & " AND [Year] <> 1 And [Year] <> 2"
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            If Snap("Year").Value <> 0 Then
                PrePayments(Snap("Type").Value + 3) = PrePayments(Snap("Type").Value + 3) + Snap("Value").Value
            End If
            If Snap("Action Year").Value = ThisYearNo Then
                PrePayments(Snap("Type").Value + 5) = PrePayments(Snap("Type").Value + 5) + Snap("Value").Value
                SQLSTR = "SELECT * FROM [Analysis Codes] WHERE [Type] = " & Snap("Type").Value
                SQLSTR = SQLSTR & " AND [Code] = '" & Snap("Analysis Code").Value & "'"
                Analysis.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
                If Not Analysis.EOF Then
                    If Analysis("Aggregate Code").Value >= Special("Liabilities").Value Then
                        ' Actioned items at or above Liabilities are also kept in slots 13 and 14,
                        ' which PrintMisc subtracts from the actioned totals.
                        PrePayments(Snap("Type").Value + 13) = PrePayments(Snap("Type").Value + 13) + Snap("Value").Value
                    End If
                    Call SetProfit(Analysis("Aggregate Code").Value)
                    If Snap("Type").Value = 0 Then
                        Profit("Purchases 1").Value = Profit("Purchases 1").Value + Snap("Value").Value
                    Else
                        Profit("Sales 1").Value = Profit("Sales 1").Value + Snap("Value").Value
                    End If
                    Profit("Closing Balance 1").Value = Profit("Closing Balance 1").Value + Snap("Value").Value
                    Profit.Update()
                    Profit.Close()
                End If
                Analysis.Close()
            End If
            Snap.MoveNext()
        End While
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Builds the profit and loss rows for the budget set and, when Show Comparisons is 1, for the
    ''' comparison set. It then adds the creditor, depreciation and net profit figures and writes
    ''' the summary row with PrintMisc. Params and Special are opened here and stay open for the
    ''' nested calls that read them.
    ''' </summary>
    Public Sub GetProfitAndLoss()
        Dim I As Short
        Dim Y, SQLSTR As String

        ReDim TradingPayments(2), TradingCreditors(2)
        ReDim TotalCreditors(8), PrePayments(14), TotalValuations(4)
        NonFarming = 0

        Params.Open("SELECT * FROM [Business Parameters]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        ThisYearNo = Year(Params("Year End Date").Value) + 1
        Special.Open("SELECT * FROM [Special Codes]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        For I = 1 To 1 + ProfitSets("Show Comparisons").Value
            Y = Str(I)
            ' The order within each set matters. GetBudgetSet sets SetNumber and the opening flags
            ' read by the next calls, and opening balances and valuations are written before the
            ' cash-flow posting below recomputes Closing Balance from them. For set two,
            ' GetOpeningFlow writes the flow-2 rows read below and sets BankBals(4) before
            ' GetOpeningCash adjusts it.
            Call GetBudgetSet(I)
            Call GetOpeningBals(I)
            If I = 2 Then
                Call GetOpeningFlow()
                Call GetOpeningCash()
            End If
            If I = 1 Then Call GetPrePayments()
            Call GetValuations(I)
            SQLSTR = "SELECT * FROM [Cash Flow] WHERE [Set Number] = " & RepNo
            SQLSTR = SQLSTR & " AND [Flow Number] = " & I
            Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
            While Not Snap.EOF
                Call SetProfit(Snap("Aggregate Code").Value)
                If Snap("Type").Value = 0 Then
                    ' Payments add to Purchases and receipts to Sales, rounded to whole units.
                    Profit("Purchases" & Y).Value = Math.Round(Profit("Purchases" & Y).Value + Snap("Overall Value").Value, 0)
                Else
                    Profit("Sales" & Y).Value = Math.Round(Profit("Sales" & Y).Value + Snap("Overall Value").Value, 0)
                End If
                ' Closing Balance is rebuilt from the row's totals so far; for example, opening
                ' valuation 500 plus purchases 2000 minus sales 300 minus closing valuation 700
                ' gives 1500.
                Profit("Closing Balance" & Y).Value = Math.Round(Profit("Opening Valuation" & Y).Value + Profit("Purchases" & Y).Value - Profit("Sales" & Y).Value - Profit("Closing Valuation" & Y).Value, 0)
                ' The sign is reversed for codes below Variable Costs and for codes from
                ' Liabilities up to Assets.
                If Snap("Aggregate Code").Value < Special("Variable Costs").Value Then
                    Profit("Closing Balance" & Y).Value = -Profit("Closing Balance" & Y).Value
                End If
                If Snap("Aggregate Code").Value >= Special("Liabilities").Value And Snap("Aggregate Code").Value < Special("Assets").Value Then
                    Profit("Closing Balance" & Y).Value = -Profit("Closing Balance" & Y).Value
                End If
                ' For both sets, NonFarming adds the running Closing Balance after each posting to
                ' a code from Private up to Liabilities.
                If Snap("Aggregate Code").Value >= Special("Private").Value And Snap("Aggregate Code").Value < Special("Liabilities").Value Then
                    NonFarming = NonFarming + Profit("Closing Balance" & Y).Value
                End If
                Profit.Update()
                Profit.Close()
                ' Set one only: trading rows (sequence 1) feed the trading totals, start-of-year
                ' creditors, debtors and advances come from the Total Value of their Special
                ' codes, and each row's Value 13 adds to end-of-year creditors (slot 3) or debtors
                ' (slot 4).
                If I = 1 Then
                    If Snap("Sequence").Value = 1 Then
                        TradingPayments(Snap("Type").Value + 1) = TradingPayments(Snap("Type").Value + 1) + Snap("Total Value").Value
                        TradingCreditors(Snap("Type").Value + 1) = TradingCreditors(Snap("Type").Value + 1) + Snap("Value 13").Value
                    End If
                    If Snap("Type").Value = 0 Then
                        If Snap("Analysis Code").Value = Special("Creditors At Start").Value Then
                            TotalCreditors(1) = TotalCreditors(1) + Snap("Total Value").Value
                        End If
                        If Snap("Analysis Code").Value = Special("Payments In Advance").Value Then
                            PrePayments(1) = PrePayments(1) + Snap("Total Value").Value
                        End If
                    Else
                        If Snap("Analysis Code").Value = Special("Debtors At Start").Value Then
                            TotalCreditors(2) = TotalCreditors(2) + Snap("Total Value").Value
                        End If
                        If Snap("Analysis Code").Value = Special("Receipts In Advance").Value Then
                            PrePayments(2) = PrePayments(2) + Snap("Total Value").Value
                        End If
                    End If
                    TotalCreditors(Snap("Type").Value + 3) = TotalCreditors(Snap("Type").Value + 3) + Snap("Value 13").Value
                End If
                Snap.MoveNext()
            End While
            Snap.Close()
        Next I
        ' These read the budget rows of whichever set GetBudgetSet chose last.
        Call GetCreditors(0, "Creditors at Start")
        Call GetCreditors(1, "Debtors at Start")
        Call GetDepreciation("Plant and Machinery")
        Call GetDepreciation("Buildings")
        Call GetNetProfit()
        Params.Close()
        Special.Close()
        Call PrintMisc()
    End Sub
    ''' <summary>
    ''' Sums opening and closing valuation totals per aggregate code for the chosen set, or for the
    ''' five-space set when OpValuations is 0, and writes them to that set's profit and loss row.
    ''' Rows arrive sorted by aggregate code, so consecutive rows are grouped. Closing Balance is
    ''' set to opening minus closing valuation, negated below Variable Costs, and the Valuations
    ''' flag is set to -1.
    ''' </summary>
    Public Sub GetValuations(ByVal ZZ As String)

        Dim Here As Boolean
        Dim X As Short
        Dim SQLSTR, XCode, Y As String

        If OpValuations <> 0 Then Y = SetNumber Else Y = Space(5)

        SQLSTR = "SELECT * FROM [Valuations] WHERE [Set Number] = '" & Y & "'"
        SQLSTR = SQLSTR & " ORDER BY [Aggregate Code] ASC"
        Snap.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        While Not Snap.EOF
            XCode = Snap("Aggregate Code").Value
            ReDim TransTotal(2), QuantTotal(2)
            Here = True
            While Here
                TransTotal(1) = Math.Round(TransTotal(1) + Snap("Opening Total").Value, 2)
                TransTotal(2) = Math.Round(TransTotal(2) + Snap("Closing Total").Value, 2)
                Snap.MoveNext()
                Here = Not Snap.EOF
                If Here Then Here = Snap("Aggregate Code").Value = XCode
            End While
            Call SetProfit(LSet(XCode, 3))
            Profit("Opening Valuation " & ZZ).Value = TransTotal(1)
            Profit("Closing Valuation " & ZZ).Value = TransTotal(2)
            Profit("Closing Balance " & ZZ).Value = Profit("Opening Valuation " & ZZ).Value - Profit("Closing Valuation " & ZZ).Value
            If Profit("Aggregate Code").Value < Special("Variable Costs").Value Then
                Profit("Closing Balance " & ZZ).Value = -Profit("Closing Balance " & ZZ).Value
            End If
            Profit("Valuations " & ZZ).Value = -1
            Profit.Update()
            Profit.Close()
            For X = 1 To 2
                ' Set one fills slots 1 and 2 and set two slots 3 and 4; ZZ is converted from text
                ' for the arithmetic.
                TotalValuations(2 * (ZZ - 1) + X) = TotalValuations(2 * (ZZ - 1) + X) + TransTotal(X)
            Next X
        End While
        Snap.Close()
    End Sub
    ''' <summary>
    ''' Writes the Cash And Bank row: for each report column, the summed cash, bank and net movement
    ''' of its periods and the balances at the column's end. Columns from TotalColumns + 1 up to 13
    ''' are zeroed. The settlement slot after LastPeriod is left out.
    ''' </summary>
    Public Sub PrintCashAndBank()
        Dim ZZ, X, Z, I As Short
        Dim SQLSTR As String

        ' Slot 2 starts at the opening balance and is rolled forward column by column, ending as
        ' the closing balance that PrintMisc reads.
        CashBals(2) = CashBals(1)
        BankBals(2) = BankBals(1)

        SQLSTR = "SELECT * FROM [Cash And Bank] WHERE [Set Number] = " & RepNo
        CashAndBank.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        ' DeleteFC has already removed the row, so a new one is normally added; an existing row
        ' would be overwritten, not added to.
        If CashAndBank.EOF Then CashAndBank.AddNew()
        CashAndBank("Set Number").Value = RepNo
        CashAndBank("BOY Cash in Hand").Value = CashBals(1)
        CashAndBank("BOY Bank Balance").Value = BankBals(1)
        ZZ = 1
        For Z = 1 To TotalColumns
            CashAndBank("Cash" & Str(Z)).Value = 0
            CashAndBank("Bank" & Str(Z)).Value = 0
            CashAndBank("Net Cash Flow" & Str(Z)).Value = 0
            ' X is the last period of column Z; for Columns 3 and 1, column 1 covers periods 1 to
            ' 3 and column 2 covers period 4.
            X = ZZ + Columns(Z) - 1
            For I = ZZ To X
                CashAndBank("Cash" & Str(Z)).Value = CashAndBank("Cash" & Str(Z)).Value + CashTotal(I)
                CashAndBank("Bank" & Str(Z)).Value = CashAndBank("Bank" & Str(Z)).Value + BankTotal(I)
                CashAndBank("Net Cash Flow" & Str(Z)).Value = CashAndBank("Net Cash Flow" & Str(Z)).Value + CashTotal(I) + BankTotal(I)
                CashBals(2) = CashBals(2) + CashTotal(I)
                BankBals(2) = BankBals(2) + BankTotal(I)
            Next
            ZZ = X + 1
            CashAndBank("Cash In Hand" & Str(Z)).Value = CashBals(2)
            CashAndBank("Bank Balance" & Str(Z)).Value = BankBals(2)
        Next
        Z = TotalColumns + 1

        For Z = Z To 13
            CashAndBank("Cash" & Str(Z)).Value = 0
            CashAndBank("Bank" & Str(Z)).Value = 0
            CashAndBank("Net Cash Flow" & Str(Z)).Value = 0
            CashAndBank("Cash In Hand" & Str(Z)).Value = 0
            CashAndBank("Bank Balance" & Str(Z)).Value = 0
        Next Z
        CashAndBank("Cash Total").Value = CashBals(2)
        CashAndBank("Bank Total").Value = BankBals(2)
        CashAndBank.Update()
        CashAndBank.Close()
    End Sub
    ''' <summary>
    ''' Adds TransTotal and QuantTotal into the cash-flow row keyed by RepNo, type, analysis code,
    ''' sub code and flow number, creating the row with zeroed values if needed. Periods are summed
    ''' into report columns by Columns. Value 13 and the totals are overwritten rather than added,
    ''' and Total Value is recomputed from the accumulated column values.
    ''' </summary>
    Public Sub PrintCashFlow(ByVal Title As String, ByVal AnalC As String, ByVal SubC As String, ByVal AggC As String, ByVal TrType As Short, ByVal Sequence As Short, ByVal FlowNumber As Short)
        Dim Ctr, ZZ, Z, I As Short
        Dim Here As Boolean
        Dim SQLSTR As String

        Here = False
        SQLSTR = "SELECT * FROM [Cash Flow] WHERE [Set Number] = " & RepNo
        SQLSTR = SQLSTR & " AND [Type] = " & TrType & " AND [Analysis Code] = '" & LSet(AnalC, 4) & "'"
        SQLSTR = SQLSTR & " AND [Sub Code] = '" & LSet(SubC, 3) & "' AND [Flow Number] = " & FlowNumber
        CashFlow.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        If CashFlow.EOF Then
            CashFlow.AddNew()
            CashFlow("Set Number").Value = RepNo
            CashFlow("Title").Value = LSet(Title, 10)
            CashFlow("Type").Value = TrType
            CashFlow("Sequence").Value = Sequence
            CashFlow("Aggregate Code").Value = LSet(AggC, 3)
            CashFlow("Analysis Code").Value = LSet(AnalC, 4)
            CashFlow("Sub Code").Value = LSet(SubC, 3)
            CashFlow("Flow Number").Value = FlowNumber
            For Ctr = 1 To 13
                CashFlow("Value" & Str(Ctr)).Value = 0
                CashFlow("Quantity" & Str(Ctr)).Value = 0
            Next Ctr
        End If
        ZZ = 1
        For Ctr = 1 To TotalColumns
            Z = ZZ + Columns(Ctr) - 1
            For I = ZZ To Z
                CashFlow("Value" & Str(Ctr)).Value = CashFlow("Value" & Str(Ctr)).Value + TransTotal(I)
                CashFlow("Quantity" & Str(Ctr)).Value = CashFlow("Quantity" & Str(Ctr)).Value + QuantTotal(I)
            Next I
            ZZ = Z + 1
            TransTotal(15) = TransTotal(15) + CashFlow("Value" & Str(Ctr)).Value
            QuantTotal(15) = QuantTotal(15) + CashFlow("Quantity" & Str(Ctr)).Value
            If CashFlow("Value" & Str(Ctr)).Value <> 0 Then Here = True
        Next Ctr
        ' Z is now the last shown period. The value in the period after it, such as a VAT or
        ' interest settlement after LastPeriod, moves into slot 13, the closing value; when Z is
        ' 12, slot 13 already is that period.
        If Z < 12 Then
            TransTotal(13) = TransTotal(13) + TransTotal(Z + 1)
            TransTotal(Z + 1) = 0
            QuantTotal(13) = QuantTotal(13) + QuantTotal(Z + 1)
            QuantTotal(Z + 1) = 0
        End If
        CashFlow("Value 13").Value = TransTotal(13)
        CashFlow("Quantity 13").Value = QuantTotal(13)
        If CashFlow("Value 13").Value <> 0 Then Here = True
        CashFlow("Total Value").Value = TransTotal(15)
        CashFlow("Total Quantity").Value = QuantTotal(15)
        ' Overall Value is the closing value plus every column value.
        CashFlow("Overall Value").Value = CashFlow("Value 13").Value + TransTotal(15)
        CashFlow("Overall Quantity").Value = CashFlow("Quantity 13").Value + QuantTotal(15)
        ' The row is saved only when some value is nonzero; otherwise the pending new row or
        ' additions are cancelled, so quantities alone never create a row.
        If Here Then CashFlow.Update() Else CashFlow.CancelUpdate()
        CashFlow.Close()
    End Sub
    ''' <summary>
    ''' Writes the single Misc Values row for RepNo from the arrays filled by the profit and loss
    ''' pass: trading totals, actioned advances, and for each set the creditors, debtors, advances,
    ''' valuations, net profit, bank, cash, assets and liabilities. I, J and K shift into each set's
    ''' slots of TotalCreditors, of the balance and valuation arrays, and of PrePayments.
    ''' </summary>
    Public Sub PrintMisc()
        Dim I, J, K, Z As Short
        Dim X, Z1, Z2 As Decimal
        Dim SQLSTR, X1 As String

        SQLSTR = "SELECT * FROM [Misc Values] WHERE [Set Number] = " & RepNo
        Misc.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        If Misc.EOF Then Misc.AddNew()
        Misc("Set Number").Value = RepNo
        Misc("Trading Payments").Value = TradingPayments(1)
        Misc("Trading Receipts").Value = TradingPayments(2)
        Misc("Trading Creditors").Value = TradingCreditors(1)
        Misc("Trading Debtors").Value = TradingCreditors(2)
        Misc("Payments In Advance Actioned").Value = PrePayments(5) - PrePayments(13)
        Misc("Receipts In Advance Actioned").Value = PrePayments(6) - PrePayments(14)
        For Z = 1 To 2
            X1 = Str(Z)
            I = 4 * (Z - 1)
            J = 2 * (Z - 1)
            K = 6 * (Z - 1)
            Misc("Creditors BOY" & X1).Value = TotalCreditors(I + 1)
            Misc("Debtors BOY" & X1).Value = TotalCreditors(I + 2)
            Misc("Creditors EOY" & X1).Value = TotalCreditors(I + 3)
            Misc("Debtors EOY" & X1).Value = TotalCreditors(I + 4)
            Misc("Payments In Advance BOY" & X1).Value = PrePayments(K + 3)
            ' The end-of-year advance is the amount posted this year plus the amount brought
            ' forward, less the amount actioned; for example, 400 plus 100 minus 150 gives 350.
            Misc("Payments In Advance EOY" & X1).Value = PrePayments(K + 1) + PrePayments(K + 3) - PrePayments(K + 5)
            Misc("Receipts In Advance BOY" & X1).Value = PrePayments(K + 4)
            Misc("Receipts In Advance EOY" & X1).Value = PrePayments(K + 2) + PrePayments(K + 4) - PrePayments(K + 6)
            Misc("Net Profit EOY" & X1).Value = NetProfit(Z)
            Misc("Valuations BOY" & X1).Value = TotalValuations(J + 1)
            Misc("Valuations EOY" & X1).Value = TotalValuations(J + 2)
            ' A negative bank balance shows as an overdraft of the same size with zero cash in
            ' bank; for example, -1500 gives an overdraft of 1500 and cash in bank of 0.
            X = BankBals(J + 1)
            If X < 0 Then Z1 = -X Else Z1 = 0
            If X < 0 Then Z2 = 0 Else Z2 = X
            Misc("Bank Overdraft BOY" & X1).Value = Z1
            Misc("Cash In Bank BOY" & X1).Value = Z2
            X = BankBals(J + 2)
            If X < 0 Then Z1 = -X Else Z1 = 0
            If X < 0 Then Z2 = 0 Else Z2 = X
            Misc("Bank Overdraft EOY" & X1).Value = Z1
            Misc("Cash In Bank EOY" & X1).Value = Z2
            Misc("Cash In Hand BOY" & X1).Value = CashBals(J + 1)
            Misc("Cash In Hand EOY" & X1).Value = CashBals(J + 2)
            ' Liabilities and assets are built from fields written above plus the profit and loss
            ' band totals, so these lines must stay after those fields.
            Misc("Liabilities BOY" & X1).Value = Misc("Receipts in Advance BOY" & X1).Value + Misc("Creditors BOY" & X1).Value + Liabilities(J + 1) + Misc("Bank Overdraft BOY" & X1).Value
            Misc("Liabilities EOY" & X1).Value = Misc("Receipts in Advance EOY" & X1).Value + Misc("Creditors EOY" & X1).Value + Liabilities(J + 2) + Misc("Bank Overdraft EOY" & X1).Value
            Misc("Assets BOY" & X1).Value = Misc("Payments in Advance BOY" & X1).Value + Misc("Debtors BOY" & X1).Value + Misc("Valuations BOY" & X1).Value + Assets(J + 1) + Misc("Cash In Hand BOY" & X1).Value + Misc("Cash In Bank BOY" & X1).Value
            Misc("Assets EOY" & X1).Value = Misc("Payments in Advance EOY" & X1).Value + Misc("Debtors EOY" & X1).Value + Misc("Valuations EOY" & X1).Value + Assets(J + 2) + Misc("Cash In Hand EOY" & X1).Value + Misc("Cash In Bank EOY" & X1).Value
        Next Z
        Misc("Non Farming").Value = NonFarming
        Misc.Update()
        Misc.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds the whole report for RepNo when its Profit and Loss Sets row exists, keeping
    ''' ProfitSets open throughout because the steps read its settings. Any exception sets
    ''' ErrorFlag, shows the message and closes every shared recordset so the next run can open them
    ''' again.
    ''' </summary>
    Public Sub Process_FC()
        Dim SQLSTR As String

        Try
            ErrorFlag = False
            SQLSTR = "SELECT * FROM [Profit and Loss Sets] WHERE [Set Number] = " & RepNo
            ProfitSets.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
            If Not ProfitSets.EOF Then
                Cursor.Current = Cursors.WaitCursor
                Call DeleteFC()
                ' Cash flow and profit and loss run only when OPT_FLAG(2) is set, and profit and
                ' loss must follow cash flow because it reads the flow-1 rows.
                Call GetCashAndBank()               'Always Done
                If OPT_FLAG(2) Then Call GetCashFlow()
                If OPT_FLAG(2) Then Call GetProfitAndLoss()
                Cursor.Current = Cursors.Default
                frmMessage.Dispose()
            End If
            ProfitSets.Close()

        Catch ex As Exception
            ErrorFlag = True
            Cursor.Current = Cursors.Default
            MessageBox.Show(Err.Description, APP_NAME, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Call CloseRecordsets()
            frmMessage.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' A pending AddNew or edit is cancelled before Close, since ADO raises an error when a
    ''' recordset is closed in edit mode.
    ''' </summary>
    Private Sub CloseRecordsets()
        For Each rs As ADODB.Recordset In New ADODB.Recordset() {Aggregate, Analysis, BudgetSets, Cash, CashAndBank, CashFlow, Interest, Misc, Params, Profit, ProfitSets, Snap, Snap1, Special, Transactions, VatCodes}
            If (rs.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then
                If rs.EditMode <> ADODB.EditModeEnum.adEditNone Then rs.CancelUpdate()
                rs.Close()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Inserts the FC Headings row. The title names the number of actual and budget columns and the
    ''' budget set, padded to 64 characters. Each report column then gets a heading from Get_Period,
    ''' passed Year End Month plus the periods up to that column's end; for Columns 3 and 1 the
    ''' offsets are 3 and 4. It must run after GetColumns.
    ''' </summary>
    Public Sub SetHeadings()
        Dim ctr, X As Short
        Dim Y As String
        Dim SQLSTR As String

        Params.Open("SELECT * FROM [Business Parameters]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)

        SQLSTR = "INSERT INTO [FC Headings] ([Set Number],[Title]"
        For ctr = 1 To TotalColumns
            SQLSTR = SQLSTR & ",[Heading" & Str(ctr) & "]"
        Next ctr
        SQLSTR = SQLSTR & ") VALUES (" & RepNo
        Y = ""
        ' Str adds a leading space, so the title reads, for example, " 2 Periods of Actuals. 1
        ' Periods of Budgets (...)."
        If NoOfActuals > 0 Then Y = Str(NoOfActuals) & " Periods of Actuals."
        If NoOfBudgets > 0 Then Y = Y & Str(NoOfBudgets) & " Periods of Budgets (" & Trim(ProfitSets("Budget Set").Value) & ")."
        SQLSTR = SQLSTR & ",'" & LSet(Y, 64) & "'"
        X = 0
        For ctr = 1 To TotalColumns
            X = X + Columns(ctr)
            SQLSTR = SQLSTR & ",'" & Get_Period(Params("Year End Month").Value + X, Year(Params("Year End Date").Value), "MMM") & "'"
        Next ctr
        SQLSTR = SQLSTR & ")"
        cn.Execute(SQLSTR)
        Params.Close()
    End Sub
    ''' <summary>
    ''' Opens Profit on the row for RepNo and aggregate code X, cut or padded to three characters,
    ''' adding a row with fields 1 to 5 zeroed if none exists. Profit is left open, positioned or in
    ''' add mode, so the caller sets its fields and must call Update and Close before the next
    ''' SetProfit.
    ''' </summary>
    Public Sub SetProfit(ByVal X As String)
        Dim Z As Short
        Dim SQLSTR As String

        SQLSTR = "SELECT * FROM [Profit and Loss] WHERE [Set Number] = " & RepNo
        SQLSTR = SQLSTR & " AND [Aggregate Code] = '" & LSet(X, 3) & "'"
        Profit.Open(SQLSTR, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        If Profit.EOF Then
            Profit.AddNew()
            Profit("Set Number").Value = RepNo
            Profit("Aggregate Code").Value = LSet(X, 3)
            For Z = 1 To 5
                With Profit
                    .Fields("Opening Balance" & Str(Z)).Value = 0
                    .Fields("Opening Valuation" & Str(Z)).Value = 0
                    .Fields("Purchases" & Str(Z)).Value = 0
                    .Fields("Sales" & Str(Z)).Value = 0
                    .Fields("Closing Valuation" & Str(Z)).Value = 0
                    .Fields("Closing Balance" & Str(Z)).Value = 0
                    .Fields("Valuations" & Str(Z)).Value = 0
                End With
            Next Z
        End If
    End Sub
End Module
