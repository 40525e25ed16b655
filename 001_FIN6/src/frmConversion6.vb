' Converts each business's financial database from version 5 to version 7 by rebuilding it in a
' new file and copying the old data across. The Start button reads how many business folders
' exist, and for every folder whose database reports version 5 it sets up a temporary database,
' opens it on cn and the original on cn2, and runs one Update_ routine per table. Each routine
' reads the old table through the shared Table1 recordset and writes into the new file with INSERT
' or UPDATE statements built as text, giving fixed starting values to columns the old layout
' lacks. When all tables are done, both connections close and the temporary file is copied over
' the original. Show_ProgressBar and Update_ProgressBar share RecNo and RecCount to drive the
' progress bar for each table.
Option Strict Off
Option Explicit On
Public Class frmConversion6
    ''' <summary>
    ''' Connection to the original database during a conversion; every Update_ routine reads from
    ''' it, while all writes go through cn to the temporary file.
    ''' </summary>
    Dim cn2 As New ADODB.Connection
    ''' <summary>
    ''' One recordset shared by IsVersion_OK, every Update_ routine and Show_ProgressBar; each user
    ''' opens it and closes it before returning, because ADO will not open a recordset that is still
    ''' open.
    ''' </summary>
    Dim Table1 As New ADODB.Recordset
    ''' <summary>
    ''' Row count of the table now being copied, set by Show_ProgressBar and used as the divisor in
    ''' Update_ProgressBar.
    ''' </summary>
    Dim RecCount As Integer
    ''' <summary>
    ''' Progress counter for the current table; it starts at 1 and is advanced after each copied
    ''' row.
    ''' </summary>
    Dim RecNo As Integer

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Show_Help(Me, 0)
    End Sub
    ''' <summary>
    ''' Runs the conversion for all business folders and then closes the form; a business's original
    ''' file is replaced only after all its tables have been written to the temporary copy.
    ''' </summary>
    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        Dim i As Short
        ' FreeFile returns a file number not in use, which the FileOpen, Input and FileClose calls
        ' below share.
        i = FreeFile()
        ' Makes the progress labels and bar visible for the run; Label3 shows the business number
        ' and Label5 the table being copied.
        Label2.Visible = True
        Label3.Visible = True
        Label4.Visible = True
        Label5.Visible = True
        ProgressBar1.Visible = True
        'Determine Which Data Folders to Convert.
        FileOpen(i, DRVR_FILE, OpenMode.Input)
        ' The first value in the driver file is the number of business folders, read into No; with
        ' 0 the loop below does nothing and the completion message still appears.
        Input(i, No)
        FileClose(i)

        Dim Tmp_BUS_FILE As String
        Dim Cnt As Short
        ' BusStr and BUS_FILE are reset on each pass for business Cnt, so the path takes the form
        ' DATA_PATH followed by BUSn\FINANCAL.MDB.
        For Cnt = 1 To No
            ' Trim drops the leading space that Str puts before a positive number, so business 3
            ' gives folder BUS3 rather than BUS 3.
            BusStr = Trim(Str(Cnt))
            BUS_FILE = DATA_PATH & "BUS" & BusStr & "\FINANCAL.MDB"
            ' IsVersion_OK opens BUS_FILE itself, so it must run while BUS_FILE still names the
            ' original file; folders at any version other than 5 are skipped and left untouched.
            If IsVersion_OK() Then
                ' Keeps the original path, because BUS_FILE is pointed at a temporary file before
                ' Create_BusDb and the cn connection below use it.
                Tmp_BUS_FILE = BUS_FILE
                BUS_FILE = Get_TempFile("FIN")
                Label3.Text = Cnt
                Create_BusDb()
                'Open DB's.
                cn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BUS_FILE)
                cn2.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Tmp_BUS_FILE)

                ' One routine per table; each reads its whole source table through Table1 and
                ' closes it before the next starts. Update_Parameters stamps version 7 into the
                ' new file.
                Update_AggregateCodes()
                Update_AnalysisCodes()
                Update_BankBalances()
                Update_BudgetSets()
                Update_Budgets()
                Update_CashAndBank()
                Update_CashFlow()
                Update_Closing()
                Update_ControlCodes()
                Update_ControlValues()
                Update_FCHeadings()
                Update_Headings()
                Update_InterestRates()
                Update_Misc()
                Update_Names()
                Update_Opening()
                Update_Parameters()
                Update_ProfitAndLossSets()
                Update_ProfitAndLoss()
                Update_QuantityCodes()
                Update_SpecialCodes()
                Update_SubAnalysisCodes()
                Update_Transactions()
                Update_TransactionAnalysis()
                Update_Valuations()
                Update_VatCodes()

                ' Both connections are closed before the copy, so Jet holds neither database file
                ' open while one is overwritten by the other.
                cn.Close()
                cn2.Close()
                ' Overwrites the original with the converted file. Until here the original has
                ' only been read, so a failure in an earlier step leaves it as it was.
                My.Computer.FileSystem.CopyFile(BUS_FILE, Tmp_BUS_FILE, True)

            End If
        Next
        ' Shown after the loop whether or not any business was converted.
        MsgBox("Conversion Complete.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Swaps each apostrophe for a backtick so that text placed inside the single-quoted SQL
    ''' literals cannot end the literal early; for example Farmer's Loan becomes Farmer`s Loan.
    ''' </summary>
    Private Function Check_String(ByVal X As String) As String
        Check_String = Replace(X, "'", "`")
    End Function

    Private Sub frmConversion6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, whether from Cancel or after a completed conversion.
        Clean_UpFiles()
    End Sub

    ''' <summary>
    ''' Prepares the globals the conversion relies on; ButtonStart needs DRVR_FILE, which is set
    ''' here.
    ''' </summary>
    Private Sub frmConversion6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitialiseExceptionHandling()
        Get_Setup()
        Get_Config()
        Get_DataFolder()
        Get_TempFolder()
        ' These paths are built after the Get_ calls, so they use whatever PROG_PATH and DATA_PATH
        ' hold by then.
        CODE_FILE = PROG_PATH & "DAT\FINCODE.DAT"
        DRVR_FILE = DATA_PATH & "DAT\FINDRVR.DAT"

    End Sub
    Private Sub Get_Setup()
        ' PRODUCT must be assigned first, because APP_NAME is built from it by appending "data".
        PRODUCT = "FINANCIAL"
        ' APP_NAME becomes "DorviRia", the same text as the form title.
        APP_NAME = PRODUCT & "data"
    End Sub
    ''' <summary>
    ''' Returns True only when the Version Number of the first Business Parameters row in BUS_FILE
    ''' is 5; any other value leaves the function at its default False.
    ''' </summary>
    Private Function IsVersion_OK() As Boolean
        Dim Version As Short

        ' Opens and closes cn itself, so cn must be closed on entry; it is closed again on return,
        ' ready for ButtonStart to reopen it on the temporary file.
        cn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BUS_FILE)

        ' A forward-only cursor is enough here, because only the first row is read and no record
        ' count is needed.
        Table1.Open("SELECT * FROM [Business Parameters]", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
        ' Under Option Strict Off the field value is converted to Short implicitly; a value
        ' outside the Short range would raise an overflow.
        Version = Table1.Fields("Version Number").Value
        Table1.Close()
        cn.Close()
        If Version = 5 Then
            IsVersion_OK = True
        End If

    End Function
    ''' <summary>
    ''' Called just after Table1 is opened on a source table: it resets the counter, records the
    ''' table's row count for Update_ProgressBar and shows Title in Label5.
    ''' </summary>
    Public Sub Show_ProgressBar(ByVal Title As String)
        RecNo = 1
        ' RecordCount is known because every caller opens Table1 with a static cursor; with a
        ' forward-only cursor ADO reports -1.
        RecCount = Table1.RecordCount
        Label5.Text = Title
    End Sub

    ''' <summary>
    ''' Copies every Aggregate Codes row and gives the columns missing from the old layout starting
    ''' values: zero for closing value, depreciation type and depreciation value, and three spaces
    ''' for the depreciation code.
    ''' </summary>
    Public Sub Update_AggregateCodes()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Aggregate Codes]"
        ' A static cursor lets Show_ProgressBar read RecordCount; every looping Update_ routine
        ' opens its source this way.
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Aggregate Codes")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Aggregate Codes] ([Code],[Desc],[Vat Code],[Protected]"
            SQL1 = SQL1 & ",[Control 1],[Control 2],[Closing Value],[Depreciation Type]"
            SQL1 = SQL1 & ",[Depreciation Value],[Depreciation Code])"
            ' Code and the two control codes are written as quoted text, Desc passes through
            ' Check_String, and Vat Code and Protected go in unquoted.
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Code").Value & "','" & Check_String(Table1.Fields("Desc").Value) & "'"
            SQL1 = SQL1 & "," & Table1.Fields("Vat Code").Value & "," & Table1.Fields("Protected").Value
            SQL1 = SQL1 & ",'" & Table1.Fields("Control 1").Value & "','" & Table1.Fields("Control 2").Value & "'"
            SQL1 = SQL1 & ",0,0,0,'" & Space(3) & "')"
            cn.Execute(SQL1)
            Table1.MoveNext()
            ' The bar is updated after MoveNext, so each call counts the row just written.
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Same row-by-row copy as Aggregate Codes; the new Closing Quantity and Closing Value columns
    ''' start at 0.
    ''' </summary>
    Public Sub Update_AnalysisCodes()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Analysis Codes]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Analysis Codes")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Analysis Codes] ([Type],[Code],[Desc],[Aggregate Code]"
            SQL1 = SQL1 & ",[Quantity Code],[Vat Code],[Sub Codes],[Protected]"
            SQL1 = SQL1 & ",[Closing Quantity],[Closing Value])"
            SQL1 = SQL1 & " VALUES (" & Table1.Fields("Type").Value & ",'" & Table1.Fields("Code").Value & "'"
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Desc").Value) & "','" & Table1.Fields("Aggregate Code").Value & "'"
            SQL1 = SQL1 & ",'" & Table1.Fields("Quantity Code").Value & "'," & Table1.Fields("Vat Code").Value
            SQL1 = SQL1 & "," & Table1.Fields("Sub Codes").Value & "," & Table1.Fields("Protected").Value
            SQL1 = SQL1 & ",0,0)"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Copies a single row: Table1 stays on the first source row, and the UPDATE has no WHERE, so
    ''' every row of the new Bank Balances table takes these values. An empty source table leaves
    ''' Table1 at EOF, and reading its fields then raises an ADO error.
    ''' </summary>
    Public Sub Update_BankBalances()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Bank Balances]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        SQL1 = "UPDATE [Bank Balances] SET [Opening Bank Balance] = " & Table1.Fields("Opening Bank Balance").Value
        SQL1 = SQL1 & ",[Adjusted Bank Balance] = " & Table1.Fields("Adjusted Bank Balance").Value
        SQL1 = SQL1 & ",[Actual Bank Balance] = " & Table1.Fields("Actual Bank Balance").Value
        SQL1 = SQL1 & ",[Closing Bank Balance] = " & Table1.Fields("Closing Bank Balance").Value
        SQL1 = SQL1 & ",[BOY Bank Balance] = " & Table1.Fields("BOY Bank Balance").Value
        SQL1 = SQL1 & ",[BOY Cash In Hand] = " & Table1.Fields("BOY Cash In Hand").Value
        SQL1 = SQL1 & ",[Total New Debits] = " & Table1.Fields("Total New Debits").Value
        SQL1 = SQL1 & ",[Total New Credits] = " & Table1.Fields("Total New Credits").Value
        ' Dates go through Format_Date and are wrapped in # because Jet SQL delimits date literals
        ' that way.
        SQL1 = SQL1 & ",[Last Reconcilliation Date] = #" & Format_Date(Table1.Fields("Last Reconcilliation Date").Value) & "#"
        SQL1 = SQL1 & ",[Previous Reconcilliation Date] = #" & Format_Date(Table1.Fields("Previous Reconcilliation Date").Value) & "#"
        SQL1 = SQL1 & ",[Outstanding] = " & Table1.Fields("Outstanding").Value
        SQL1 = SQL1 & ",[Protected] = " & Table1.Fields("Protected").Value
        cn.Execute(SQL1)
        Table1.Close()
    End Sub
    Public Sub Update_BudgetSets()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Budget Sets]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("BudgetSets")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Budget Sets] ([Set Number],[Desc],[BOY Bank Balance]"
            SQL1 = SQL1 & ",[BOY Cash in Hand],[Own Opening Balances],[Own Opening Valuations]"
            SQL1 = SQL1 & ",[Own Depreciation],[Modified])"
            ' Set Number is written quoted here, as in Budgets, Closing, Opening Balances and
            ' Valuations, while Cash And Bank, Cash Flow, FC Headings, Misc Values and both Profit
            ' and Loss tables write it unquoted.
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Set Number").Value & "','" & Check_String(Table1.Fields("Desc").Value) & "'"
            SQL1 = SQL1 & "," & Table1.Fields("BOY Bank Balance").Value & "," & Table1.Fields("BOY Cash in Hand").Value
            SQL1 = SQL1 & "," & Table1.Fields("Own Opening Balances").Value & "," & Table1.Fields("Own Opening Valuations").Value
            SQL1 = SQL1 & "," & Table1.Fields("Own Depreciation").Value & "," & Table1.Fields("Modified").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Copies each budget line with its twelve quantity and value pairs plus total and closing
    ''' figures: 5 + 24 + 4 = 33 columns.
    ''' </summary>
    Public Sub Update_Budgets()
        Dim SQL1, CntStr As String
        Dim Cnt As Short

        SQL1 = "SELECT * FROM [Budgets]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Budgets")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Budgets] ([Set Number],[Type],[Analysis Code],[Sub Code],[Desc]"
            ' Str(Cnt) keeps its leading space, so the columns are [Quantity 1], [Value 1] up to
            ' [Quantity 12], [Value 12]; the value loop below reads source fields by the same
            ' names in the same order, keeping the two lists in step.
            For Cnt = 1 To 12
                CntStr = Str(Cnt)
                SQL1 = SQL1 & ",[Quantity" & CntStr & "],[Value" & CntStr & "]"
            Next
            SQL1 = SQL1 & ",[Total Quantity],[Total Value],[Closing Quantity],[Closing Value])"
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Set Number").Value & "'," & Table1.Fields("Type").Value
            SQL1 = SQL1 & ",'" & Table1.Fields("Analysis Code").Value & "','" & Check_String(Table1.Fields("Sub Code").Value) & "'"
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Desc").Value) & "'"
            For Cnt = 1 To 12
                CntStr = Str(Cnt)
                SQL1 = SQL1 & "," & Table1.Fields("Quantity" & CntStr).Value & "," & Table1.Fields("Value" & CntStr).Value
            Next
            SQL1 = SQL1 & "," & Table1.Fields("Total Quantity").Value & "," & Table1.Fields("Total Value").Value
            SQL1 = SQL1 & "," & Table1.Fields("Closing Quantity").Value & "," & Table1.Fields("Closing Value").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Each row carries thirteen groups of five figures, 65 in all, plus the set number, the two
    ''' BOY figures and two totals, so 70 columns.
    ''' </summary>
    Public Sub Update_CashAndBank()
        Dim SQL1, CntStr As String
        Dim Cnt As Short

        SQL1 = "SELECT * FROM [Cash And Bank]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Cash and Bank")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Cash And Bank] ([Set Number],[BOY Cash in Hand],[BOY Bank Balance]"
            ' The column order built here must match the second loop, which reads Cash, Bank, Net
            ' Cash Flow, Cash in Hand and Bank Balance in the same sequence for each period.
            For Cnt = 1 To 13
                CntStr = Str(Cnt)
                SQL1 = SQL1 & ",[Cash" & CntStr & "],[Bank" & CntStr & "],[Net Cash Flow" & CntStr & "]"
                SQL1 = SQL1 & ",[Cash in Hand" & CntStr & "],[Bank Balance" & CntStr & "]"
            Next
            SQL1 = SQL1 & ",[Cash Total],[Bank Total])"
            SQL1 = SQL1 & " VALUES (" & Table1.Fields("Set Number").Value & "," & Table1.Fields("BOY Cash in Hand").Value
            SQL1 = SQL1 & "," & Table1.Fields("BOY Bank Balance").Value
            For Cnt = 1 To 13
                CntStr = Str(Cnt)
                SQL1 = SQL1 & "," & Table1.Fields("Cash" & CntStr).Value & "," & Table1.Fields("Bank" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Net Cash Flow" & CntStr).Value & "," & Table1.Fields("Cash in Hand" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Bank Balance" & CntStr).Value
            Next
            SQL1 = SQL1 & "," & Table1.Fields("Cash Total").Value & "," & Table1.Fields("Bank Total").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Copies cash flow lines with thirteen quantity and value pairs, 26 figures, plus total and
    ''' overall figures.
    ''' </summary>
    Public Sub Update_CashFlow()
        Dim SQL1, CntStr As String
        Dim Cnt As Short

        SQL1 = "SELECT * FROM [Cash Flow]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Cash Flow")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Cash Flow] ([Set Number],[Type],[Title],[Sequence]"
            SQL1 = SQL1 & ",[Aggregate Code],[Analysis Code],[Sub Code],[Flow Number]"
            For Cnt = 1 To 13
                CntStr = Str(Cnt)
                SQL1 = SQL1 & ",[Quantity" & CntStr & "],[Value" & CntStr & "]"
            Next
            SQL1 = SQL1 & ",[Total Quantity],[Total Value],[Overall Quantity],[Overall Value])"
            ' Set Number, Type, Sequence and Flow Number go in unquoted; Title and Sub Code pass
            ' through Check_String inside quotes.
            SQL1 = SQL1 & " VALUES (" & Table1.Fields("Set Number").Value & "," & Table1.Fields("Type").Value
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Title").Value) & "'," & Table1.Fields("Sequence").Value
            SQL1 = SQL1 & ",'" & Table1.Fields("Aggregate Code").Value & "','" & Table1.Fields("Analysis Code").Value & "'"
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Sub Code").Value) & "'," & Table1.Fields("Flow Number").Value
            For Cnt = 1 To 13
                CntStr = Str(Cnt)
                SQL1 = SQL1 & "," & Table1.Fields("Quantity" & CntStr).Value & "," & Table1.Fields("Value" & CntStr).Value
            Next
            SQL1 = SQL1 & "," & Table1.Fields("Total Quantity").Value & "," & Table1.Fields("Total Value").Value
            SQL1 = SQL1 & "," & Table1.Fields("Overall Quantity").Value & "," & Table1.Fields("Overall Value").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Builds the new Closing table from the old Budgets table, taking only lines whose closing
    ''' quantity or value is nonzero; a budget line with both at 0 gets no Closing row.
    ''' </summary>
    Public Sub Update_Closing()
        Dim SQL1 As String

        ' The filter runs against the original database, because Table1 is opened on cn2.
        SQL1 = "SELECT * FROM [Budgets] WHERE [Closing Quantity] <> 0 Or [Closing Value] <> 0"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Closing")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Closing] ([Set Number],[Type],[Analysis Code],[Sub Code]"
            SQL1 = SQL1 & ",[Desc],[Closing Quantity],[Closing Value])"
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Set Number").Value & "'," & Table1.Fields("Type").Value
            SQL1 = SQL1 & ",'" & Table1.Fields("Analysis Code").Value & "','" & Check_String(Table1.Fields("Sub Code").Value) & "'"
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Desc").Value) & "'," & Table1.Fields("Closing Quantity").Value
            SQL1 = SQL1 & "," & Table1.Fields("Closing Value").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Plain two-column copy of code and description; Quantity Codes, Sub Analysis Codes and Vat
    ''' Codes follow the same shape.
    ''' </summary>
    Public Sub Update_ControlCodes()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Control Codes]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Control Codes")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Control Codes] ([Code],[Desc])"
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Code").Value & "','" & Check_String(Table1.Fields("Desc").Value) & "')"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Updates rather than inserts: each source row changes the new row with the same Year. A Year
    ''' with no row in the new file matches nothing, so its values are not carried over.
    ''' </summary>
    Public Sub Update_ControlValues()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Control Values]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Control Values")

        While Not Table1.EOF
            SQL1 = "UPDATE [Control Values] SET [No of Payments] = " & Table1.Fields("No of Payments").Value
            SQL1 = SQL1 & ",[No of Receipts] = " & Table1.Fields("No of Receipts").Value
            SQL1 = SQL1 & ",[Debits Recon To] = " & Table1.Fields("Debits Recon To").Value
            SQL1 = SQL1 & ",[Credits Recon To] = " & Table1.Fields("Credits Recon To").Value
            SQL1 = SQL1 & ",[Debits in Recon] = " & Table1.Fields("Debits in Recon").Value
            SQL1 = SQL1 & ",[Credits in Recon] = " & Table1.Fields("Credits in Recon").Value
            SQL1 = SQL1 & ",[Debits Vat To] = " & Table1.Fields("Debits Vat To").Value
            SQL1 = SQL1 & ",[Credits Vat To] = " & Table1.Fields("Credits Vat To").Value
            SQL1 = SQL1 & ",[Last Period in Recon] = " & Table1.Fields("Last Period in Recon").Value
            ' Year is unquoted, so it is compared as a number.
            SQL1 = SQL1 & " WHERE [Year] = " & Table1.Fields("Year").Value
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub

    ''' <summary>
    ''' Copies each FC Headings row with its title and twelve heading texts; Set Number goes in
    ''' unquoted.
    ''' </summary>
    Public Sub Update_FCHeadings()
        Dim SQL1 As String
        Dim Cnt As Short

        SQL1 = "SELECT * FROM [FC Headings]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("FC Headings")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [FC Headings] ([Set Number],[Title]"
            ' Twelve heading columns, [Heading 1] to [Heading 12], each copied as a text literal. The
            ' calculator fills only the columns it shows, so the others are Null and go in blank.
            For Cnt = 1 To 12
                SQL1 = SQL1 & ",[Heading" & Str(Cnt) & "]"
            Next
            SQL1 = SQL1 & ") VALUES (" & Table1.Fields("Set Number").Value & ",'" & Check_String(Table1.Fields("Title").Value) & "'"
            For Cnt = 1 To 12
                SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Heading" & Str(Cnt)).Value & "") & "'"
            Next
            SQL1 = SQL1 & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub

    Public Sub Update_Headings()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Headings]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        SQL1 = "UPDATE [Headings] SET [Copyright] = '" & Table1.Fields("Copyright").Value & "'"
        cn.Execute(SQL1)
        Table1.Close()
    End Sub

    ''' <summary>
    ''' Reads the old Interest Codes table and changes only Desc on the new row with the same
    ''' numeric Code; a code with no row in the new file changes nothing.
    ''' </summary>
    Public Sub Update_InterestRates()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Interest Codes]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Interest Codes")

        While Not Table1.EOF
            SQL1 = "UPDATE [Interest Codes] SET [Desc] = '" & Check_String(Table1.Fields("Desc").Value) & "'"
            SQL1 = SQL1 & " WHERE [Code] = " & Table1.Fields("Code").Value
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Each Misc Values row carries seven single figures, two numbered groups of 21 columns and Non
    ''' Farming: 50 values in all.
    ''' </summary>
    Public Sub Update_Misc()
        Dim SQL1, CntStr As String
        Dim Cnt As Short

        SQL1 = "SELECT * FROM [Misc Values]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Misc Values")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Misc Values] ([Set Number],[Trading Payments],[Trading Receipts]"
            SQL1 = SQL1 & ",[Trading Creditors],[Trading Debtors],[Payments in Advance Actioned]"
            SQL1 = SQL1 & ",[Receipts in Advance Actioned]"
            ' Cnt 1 and 2 give the suffixes " 1" and " 2", as in [Creditors BOY 1]; the value loop
            ' below reads the fields in the same order.
            For Cnt = 1 To 2
                CntStr = Str(Cnt)
                SQL1 = SQL1 & ",[Creditors BOY" & CntStr & "],[Debtors BOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Creditors EOY" & CntStr & "],[Debtors EOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Payments in Advance BOY" & CntStr & "],[Payments in Advance EOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Receipts in Advance BOY" & CntStr & "],[Receipts in Advance EOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Net Profit EOY" & CntStr & "],[Valuations BOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Valuations EOY" & CntStr & "],[Bank Overdraft BOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Bank Overdraft EOY" & CntStr & "],[Cash in Hand BOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Cash in Hand EOY" & CntStr & "],[Cash in Bank BOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Cash in Bank EOY" & CntStr & "],[Liabilities BOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Liabilities EOY" & CntStr & "],[Assets BOY" & CntStr & "]"
                SQL1 = SQL1 & ",[Assets EOY" & CntStr & "]"
            Next
            SQL1 = SQL1 & ",[Non Farming])"
            SQL1 = SQL1 & " VALUES (" & Table1.Fields("Set Number").Value & "," & Table1.Fields("Trading Payments").Value
            SQL1 = SQL1 & "," & Table1.Fields("Trading Receipts").Value & "," & Table1.Fields("Trading Creditors").Value
            SQL1 = SQL1 & "," & Table1.Fields("Trading Debtors").Value
            ' These field names differ in case from the column list ("In" against "in"); ADO looks
            ' up fields by name without regard to case, so they still find the same columns.
            SQL1 = SQL1 & "," & Table1.Fields("Payments In Advance Actioned").Value
            SQL1 = SQL1 & "," & Table1.Fields("Receipts In Advance Actioned").Value
            For Cnt = 1 To 2
                CntStr = Str(Cnt)
                SQL1 = SQL1 & "," & Table1.Fields("Creditors BOY" & CntStr).Value & "," & Table1.Fields("Debtors BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Creditors EOY" & CntStr).Value & "," & Table1.Fields("Debtors EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Payments In Advance BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Payments In Advance EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Receipts In Advance BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Receipts In Advance EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Net Profit EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Valuations BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Valuations EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Bank Overdraft BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Bank Overdraft EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Cash In Hand BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Cash In Hand EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Cash In Bank BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Cash In Bank EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Liabilities BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Liabilities EOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Assets BOY" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Assets EOY" & CntStr).Value
            Next
            SQL1 = SQL1 & "," & Table1.Fields("Non Farming").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub

    ''' <summary>
    ''' Copies each name record with four address lines, telephone and fax, all escaped with
    ''' Check_String; Ref and Type go in unquoted.
    ''' </summary>
    Public Sub Update_Names()
        Dim SQL1 As String
        Dim Cnt As Short

        SQL1 = "SELECT * FROM [Names]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Names")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Names] ([Code],[Ref]"
            For Cnt = 1 To 4
                SQL1 = SQL1 & ",[Address" & Str(Cnt) & "]"
            Next
            SQL1 = SQL1 & ",[Tel Number],[Fax Number],[Type])"
            SQL1 = SQL1 & " VALUES ('" & Check_String(Table1.Fields("Code").Value) & "'," & Table1.Fields("Ref").Value
            For Cnt = 1 To 4
                SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Address" & Str(Cnt)).Value) & "'"
            Next
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Tel Number").Value) & "'"
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Fax Number").Value) & "'"
            SQL1 = SQL1 & "," & Table1.Fields("Type").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub

    ''' <summary>
    ''' Copies the opening balance of each set and aggregate code, with Value unquoted.
    ''' </summary>
    Public Sub Update_Opening()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Opening Balances]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Opening Balances")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Opening Balances] ([Set Number],[Aggregate Code],[Desc],[Value])"
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Set Number").Value & "','" & Table1.Fields("Aggregate Code").Value & "'"
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Desc").Value) & "'," & Table1.Fields("Value").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Copies the first Business Parameters row into every row of the new table, since there is no
    ''' WHERE, and sets Version Number to 7 instead of copying it.
    ''' </summary>
    Public Sub Update_Parameters()
        Dim SQL1 As String
        Dim Cnt As Short
        Dim CntStr As String

        SQL1 = "SELECT * FROM [Business Parameters]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)

        SQL1 = "UPDATE [Business Parameters] SET [Business Name] = '" & Check_String(Table1.Fields("Business Name").Value) & "'"
        ' Builds the assignments [Address 1] to [Address 4], again with the space that Str leaves
        ' before the digit.
        For Cnt = 1 To 4
            CntStr = Str(Cnt)
            SQL1 = SQL1 & ",[Address" & CntStr & "] = '" & Check_String(Table1.Fields("Address" & CntStr).Value) & "'"
        Next
        SQL1 = SQL1 & ",[Tel Number] = '" & Check_String(Table1.Fields("Tel Number").Value) & "'"
        SQL1 = SQL1 & ",[Fax Number] = '" & Check_String(Table1.Fields("Fax Number").Value) & "'"
        SQL1 = SQL1 & ",[Vat Reg Number] = '" & Check_String(Table1.Fields("Vat Reg Number").Value) & "'"
        SQL1 = SQL1 & ",[Password] = '" & Table1.Fields("Password").Value & "'"
        ' Year End Date and Vat Date use Format_Date inside # delimiters, like the other date
        ' columns.
        SQL1 = SQL1 & ",[Year End Date] = #" & Format_Date(Table1.Fields("Year End Date").Value) & "#"
        SQL1 = SQL1 & ",[Year End Month] = " & Table1.Fields("Year End Month").Value
        SQL1 = SQL1 & ",[Last Period] = " & Table1.Fields("Last Period").Value
        SQL1 = SQL1 & ",[Vat Date] = #" & Format_Date(Table1.Fields("Vat Date").Value) & "#"
        SQL1 = SQL1 & ",[Vat Type] = " & Table1.Fields("Vat Type").Value
        SQL1 = SQL1 & ",[Vat Month] = " & Table1.Fields("Vat Month").Value
        SQL1 = SQL1 & ",[Interest Month] = " & Table1.Fields("Interest Month").Value
        SQL1 = SQL1 & ",[Interest Period] = " & Table1.Fields("Interest Period").Value
        SQL1 = SQL1 & ",[Verify Cheque Numbers] = " & Table1.Fields("Verify Cheque Numbers").Value
        SQL1 = SQL1 & ",[Generate Cheque Numbers] = " & Table1.Fields("Generate Cheque Numbers").Value
        SQL1 = SQL1 & ",[Last Cheque Number] = '" & Table1.Fields("Last Cheque Number").Value & "'"
        SQL1 = SQL1 & ",[Other Descriptions on Reports] = " & Table1.Fields("Other Descriptions on Reports").Value
        SQL1 = SQL1 & ",[Plant And Machinery Dep Type] = " & Table1.Fields("Plant And Machinery Dep Type").Value
        SQL1 = SQL1 & ",[Plant And Machinery Dep Value] = " & Table1.Fields("Plant And Machinery Dep Value").Value
        SQL1 = SQL1 & ",[Buildings Dep Type] = " & Table1.Fields("Buildings Dep Type").Value
        SQL1 = SQL1 & ",[Buildings Dep Value] = " & Table1.Fields("Buildings Dep Value").Value
        SQL1 = SQL1 & ",[No of Names] = " & Table1.Fields("No of Names").Value
        SQL1 = SQL1 & ",[Control Flag] = " & Table1.Fields("Control Flag").Value
        SQL1 = SQL1 & ",[Progress Flag] = " & Table1.Fields("Progress Flag").Value
        SQL1 = SQL1 & ",[Budget Set] = '" & Table1.Fields("Budget Set").Value & "'"
        SQL1 = SQL1 & ",[Budget Set 1] = '" & Table1.Fields("Budget Set 1").Value & "'"
        ' The version written is fixed, not read, so IsVersion_OK, which accepts only 5, skips
        ' this file on any later run.
        SQL1 = SQL1 & ",[Version Number] = 7"
        cn.Execute(SQL1)
        Table1.Close()
    End Sub

    ''' <summary>
    ''' Copies each report set definition, including its Date Modified and twelve column settings,
    ''' which go in unquoted.
    ''' </summary>
    Public Sub Update_ProfitAndLossSets()
        Dim SQL1 As String
        Dim Cnt As Short

        SQL1 = "SELECT * FROM [Profit and Loss Sets]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Profit and Loss Sets")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Profit and Loss Sets] ([Set Number],[Desc]"
            SQL1 = SQL1 & ",[Show Actuals],[Show Budgets],[No of Actuals],[No of Budgets]"
            SQL1 = SQL1 & ",[Budget Set],[Show Comparisons],[Comparison Set]"
            SQL1 = SQL1 & ",[Show Sub Analysis],[Show Quantities],[Calculate Vat]"
            SQL1 = SQL1 & ",[Calculate Interest],[Date Modified]"
            For Cnt = 1 To 12
                SQL1 = SQL1 & ",[Column" & Str(Cnt) & "]"
            Next
            SQL1 = SQL1 & ") VALUES (" & Table1.Fields("Set Number").Value & ",'" & Check_String(Table1.Fields("Desc").Value) & "'"
            SQL1 = SQL1 & "," & Table1.Fields("Show Actuals").Value & "," & Table1.Fields("Show Budgets").Value
            SQL1 = SQL1 & "," & Table1.Fields("No of Actuals").Value & "," & Table1.Fields("No of Budgets").Value
            SQL1 = SQL1 & ",'" & Table1.Fields("Budget Set").Value & "'," & Table1.Fields("Show Comparisons").Value
            SQL1 = SQL1 & ",'" & Table1.Fields("Comparison Set").Value & "'," & Table1.Fields("Show Sub Analysis").Value
            SQL1 = SQL1 & "," & Table1.Fields("Show Quantities").Value & "," & Table1.Fields("Calculate Vat").Value
            SQL1 = SQL1 & "," & Table1.Fields("Calculate Interest").Value
            SQL1 = SQL1 & ",#" & Format_Date(Table1.Fields("Date Modified").Value) & "#"
            For Cnt = 1 To 12
                SQL1 = SQL1 & "," & Table1.Fields("Column" & Str(Cnt)).Value
            Next
            SQL1 = SQL1 & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Five numbered groups of seven figures each, 35 values, follow Set Number and Aggregate Code.
    ''' </summary>
    Public Sub Update_ProfitAndLoss()
        Dim SQL1, CntStr As String
        Dim Cnt As Short

        SQL1 = "SELECT * FROM [Profit and Loss]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Profit and Loss")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Profit and Loss] ([Set Number],[Aggregate Code]"
            For Cnt = 1 To 5
                CntStr = Str(Cnt)
                SQL1 = SQL1 & ",[Opening Balance" & CntStr & "],[Opening Valuation" & CntStr & "]"
                SQL1 = SQL1 & ",[Purchases" & CntStr & "],[Sales" & CntStr & "],[Closing Valuation" & CntStr & "]"
                SQL1 = SQL1 & ",[Closing Balance" & CntStr & "],[Valuations" & CntStr & "]"
            Next
            SQL1 = SQL1 & ") VALUES (" & Table1.Fields("Set Number").Value
            SQL1 = SQL1 & ",'" & Table1.Fields("Aggregate Code").Value & "'"
            For Cnt = 1 To 5
                CntStr = Str(Cnt)
                SQL1 = SQL1 & "," & Table1.Fields("Opening Balance" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Opening Valuation" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Purchases" & CntStr).Value & "," & Table1.Fields("Sales" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Closing Valuation" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Closing Balance" & CntStr).Value
                SQL1 = SQL1 & "," & Table1.Fields("Valuations" & CntStr).Value
            Next
            SQL1 = SQL1 & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub

    ''' <summary>
    ''' Advances the counter and moves the bar. RecNo starts at 1 and is incremented before use, so
    ''' with RecCount 4 the bar shows 50, 75 and 100 after the first three rows, and the fourth
    ''' gives 125, capped at 100. A table with no rows never calls this, so RecCount 0 is never a
    ''' divisor.
    ''' </summary>
    Public Sub Update_ProgressBar()
        RecNo = RecNo + 1
        ' The division is floating point; the result is converted implicitly to the Integer Value
        ' under Option Strict Off.
        ProgressBar1.Value = Math.Min(100, (RecNo / RecCount) * 100)
        ' DoEvents lets the form repaint the bar and labels during the long copy loops, which
        ' otherwise run without returning to the message loop.
        Application.DoEvents()
    End Sub
    Public Sub Update_QuantityCodes()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Quantity Codes]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Quantity Codes")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Quantity Codes] ([Code],[Desc])"
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Code").Value & "','" & Check_String(Table1.Fields("Desc").Value) & "')"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub

    ''' <summary>
    ''' Single-row copy like Bank Balances: every Special Codes column is taken from the first
    ''' source row, written as quoted text, and applied to all rows of the new table.
    ''' </summary>
    Public Sub Update_SpecialCodes()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Special Codes]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)

        SQL1 = "UPDATE [Special Codes] SET [Vat Paid] = '" & Table1.Fields("Vat Paid").Value & "'"
        SQL1 = SQL1 & ",[Vat Received] = '" & Table1.Fields("Vat Received").Value & "'"
        SQL1 = SQL1 & ",[Cash From Bank] = '" & Table1.Fields("Cash From Bank").Value & "'"
        SQL1 = SQL1 & ",[Cash To Bank] = '" & Table1.Fields("Cash To Bank").Value & "'"

        SQL1 = SQL1 & ",[Creditors At Start] = '" & Table1.Fields("Creditors At Start").Value & "'"
        SQL1 = SQL1 & ",[Debtors At Start] = '" & Table1.Fields("Debtors At Start").Value & "'"
        ' The ampersand sits inside a bracketed column name, so Jet reads [Vat From C & E] as one
        ' identifier.
        SQL1 = SQL1 & ",[Vat From C & E] = '" & Table1.Fields("Vat From C & E").Value & "'"
        SQL1 = SQL1 & ",[Vat To C & E] = '" & Table1.Fields("Vat To C & E").Value & "'"
        SQL1 = SQL1 & ",[Receipts in Advance] = '" & Table1.Fields("Receipts in Advance").Value & "'"
        SQL1 = SQL1 & ",[Payments in Advance] = '" & Table1.Fields("Payments in Advance").Value & "'"
        SQL1 = SQL1 & ",[Bank Interest Charged] = '" & Table1.Fields("Bank Interest Charged").Value & "'"
        SQL1 = SQL1 & ",[Bank Interest Received] = '" & Table1.Fields("Bank Interest Received").Value & "'"

        SQL1 = SQL1 & ",[Outputs] = '" & Table1.Fields("Outputs").Value & "'"
        SQL1 = SQL1 & ",[Variable Costs] = '" & Table1.Fields("Variable Costs").Value & "'"
        SQL1 = SQL1 & ",[Fixed Costs] = '" & Table1.Fields("Fixed Costs").Value & "'"
        SQL1 = SQL1 & ",[Private] = '" & Table1.Fields("Private").Value & "'"
        SQL1 = SQL1 & ",[Liabilities] = '" & Table1.Fields("Liabilities").Value & "'"
        SQL1 = SQL1 & ",[Assets] = '" & Table1.Fields("Assets").Value & "'"
        SQL1 = SQL1 & ",[Plant And Machinery] = '" & Table1.Fields("Plant And Machinery").Value & "'"
        SQL1 = SQL1 & ",[Buildings] = '" & Table1.Fields("Buildings").Value & "'"
        SQL1 = SQL1 & ",[Plant And Machinery Depreciation] = '" & Table1.Fields("Plant And Machinery Depreciation").Value & "'"
        SQL1 = SQL1 & ",[Buildings Depreciation] = '" & Table1.Fields("Buildings Depreciation").Value & "'"
        SQL1 = SQL1 & ",[Bank Balance] = '" & Table1.Fields("Bank Balance").Value & "'"
        SQL1 = SQL1 & ",[Cash in Hand] = '" & Table1.Fields("Cash in Hand").Value & "'"
        cn.Execute(SQL1)
        Table1.Close()
    End Sub

    Public Sub Update_SubAnalysisCodes()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Sub Analysis Codes]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Sub Analysis Codes")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Sub Analysis Codes] ([Code],[Desc])"
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Code").Value & "','" & Check_String(Table1.Fields("Desc").Value) & "')"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Copies every transaction, with Date and Date Reconcilled turned into # literals by
    ''' Format_Date; Name, Contra, Cash, Bank, Contra Number and Bank Number go in unquoted.
    ''' </summary>
    Public Sub Update_Transactions()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Transactions]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Transactions")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Transactions] ([Year],[Type],[Transaction Number]"
            SQL1 = SQL1 & ",[Period],[Date],[Desc],[Name],[Contra],[Cash],[Bank]"
            SQL1 = SQL1 & ",[Cheque Number],[Main or Contra],[Contra Number]"
            SQL1 = SQL1 & ",[Bank Number],[Status],[Date Reconcilled])"
            SQL1 = SQL1 & " VALUES (" & Table1.Fields("Year").Value & "," & Table1.Fields("Type").Value
            SQL1 = SQL1 & "," & Table1.Fields("Transaction Number").Value & "," & Table1.Fields("Period").Value
            SQL1 = SQL1 & ",#" & Format_Date(Table1.Fields("Date").Value) & "#"
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Desc").Value) & "'," & Table1.Fields("Name").Value
            SQL1 = SQL1 & "," & Table1.Fields("Contra").Value & "," & Table1.Fields("Cash").Value
            SQL1 = SQL1 & "," & Table1.Fields("Bank").Value & ",'" & Check_String(Table1.Fields("Cheque Number").Value) & "'"
            SQL1 = SQL1 & ",'" & Table1.Fields("Main or Contra").Value & "'," & Table1.Fields("Contra Number").Value
            SQL1 = SQL1 & "," & Table1.Fields("Bank Number").Value & ",'" & Table1.Fields("Status").Value & "'"
            SQL1 = SQL1 & ",#" & Format_Date(Table1.Fields("Date Reconcilled").Value) & "#)"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Copies each analysis line of a transaction, carrying the same Year, Type and Transaction
    ''' Number fields as Transactions; Sub Code and Desc pass through Check_String.
    ''' </summary>
    Public Sub Update_TransactionAnalysis()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Transaction Analysis]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Transaction Analysis")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Transaction Analysis] ([Year],[Type],[Transaction Number]"
            SQL1 = SQL1 & ",[Sub Type],[Sequence],[Analysis Code],[Sub code],[Desc]"
            SQL1 = SQL1 & ",[Action Year],[Quantity],[Value])"
            SQL1 = SQL1 & " VALUES (" & Table1.Fields("Year").Value & "," & Table1.Fields("Type").Value
            SQL1 = SQL1 & "," & Table1.Fields("Transaction Number").Value & ",'" & Table1.Fields("Sub Type").Value & "'"
            SQL1 = SQL1 & "," & Table1.Fields("Sequence").Value & ",'" & Table1.Fields("Analysis Code").Value & "'"
            SQL1 = SQL1 & ",'" & Check_String(Table1.Fields("Sub Code").Value) & "','" & Check_String(Table1.Fields("Desc").Value) & "'"
            SQL1 = SQL1 & "," & Table1.Fields("Action Year").Value & "," & Table1.Fields("Quantity").Value
            SQL1 = SQL1 & "," & Table1.Fields("Value").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Copies each valuation line's opening and closing quantity, value and total unchanged.
    ''' </summary>
    Public Sub Update_Valuations()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Valuations]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Valuations")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Valuations] ([Set Number],[Aggregate Code],[Sub Code],[Sequence]"
            SQL1 = SQL1 & ",[Desc],[Opening Quantity],[Opening Value],[Opening Total]"
            SQL1 = SQL1 & ",[Closing Quantity],[Closing Value],[Closing Total])"
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Set Number").Value & "'"
            SQL1 = SQL1 & ",'" & Table1.Fields("Aggregate Code").Value & "','" & Check_String(Table1.Fields("Sub Code").Value) & "'"
            SQL1 = SQL1 & "," & Table1.Fields("Sequence").Value & ",'" & Check_String(Table1.Fields("Desc").Value) & "'"
            SQL1 = SQL1 & "," & Table1.Fields("Opening Quantity").Value & "," & Table1.Fields("Opening Value").Value
            SQL1 = SQL1 & "," & Table1.Fields("Opening Total").Value & "," & Table1.Fields("Closing Quantity").Value
            SQL1 = SQL1 & "," & Table1.Fields("Closing Value").Value & "," & Table1.Fields("Closing Total").Value & ")"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub
    ''' <summary>
    ''' Same two-column code and description copy as Control Codes.
    ''' </summary>
    Public Sub Update_VatCodes()
        Dim SQL1 As String

        SQL1 = "SELECT * FROM [Vat Codes]"
        Table1.Open(SQL1, cn2, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Show_ProgressBar("Vat Codes")

        While Not Table1.EOF
            SQL1 = "INSERT INTO [Vat Codes] ([Code],[Desc])"
            SQL1 = SQL1 & " VALUES ('" & Table1.Fields("Code").Value & "','" & Check_String(Table1.Fields("Desc").Value) & "')"
            cn.Execute(SQL1)
            Table1.MoveNext()
            Update_ProgressBar()
        End While
        Table1.Close()
    End Sub

End Class
