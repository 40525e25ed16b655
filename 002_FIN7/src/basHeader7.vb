''' <summary>
''' Holds the program's shared paths, file names, registry location and database connections, and
''' builds a new, empty business database file. Get_Config needs PRODUCT to be set first. It must
''' run before the registry helpers and Get_DataFolder, because they read the REG_KEY it builds.
''' Get_TempFolder fills TEMP_PATH for the temp-file helpers. Create_BusDb creates a Jet database at
''' BUS_FILE and opens the shared NewBusiness connection on it. It then runs a fixed series of
''' Create_ steps, each issuing CREATE TABLE, CREATE INDEX and sometimes seed INSERT statements on
''' that connection, with dates passed through Format_Date and numbered column names built in loops.
''' </summary>
Module basHeader7

    ''' <summary>
    ''' APP_NAME is the title of the message box shown by Get_DataFolder. PRODUCT forms part of
    ''' REG_KEY in Get_Config, so it must be assigned before that call.
    ''' </summary>
    Public APP_NAME As String
    Public PRODUCT As String

    ''' <summary>
    ''' Each of these folder paths ends in a backslash once set, by Get_DataFolder, Get_Config and
    ''' Get_TempFolder in that order, so file names are appended to them directly.
    ''' </summary>
    Public DATA_PATH As String
    Public PROG_PATH As String
    Public TEMP_PATH As String

    ''' <summary>
    ''' BUS_FILE is the full path of the database file that Create_BusDb builds, and it must be
    ''' assigned before Create_BlankDb or Create_BusDb runs. Get_Config fills HELP_FILE, and
    ''' Create_BlankDb fills CODE_FILE.
    ''' </summary>
    Public BUS_FILE As String
    Public CODE_FILE As String
    Public DRVR_FILE As String
    Public HELP_FILE As String
    Public LOG_FILE As String
    Public NAMES_FILE As String

    Public cn As New ADODB.Connection
    ''' <summary>
    ''' Every Create_ table step except Create_Closing writes through this shared connection. Only
    ''' Create_BusDb opens and closes it, so those steps work only while Create_BusDb is running
    ''' them.
    ''' </summary>
    Public NewBusiness As New ADODB.Connection
    Public BusNum As Short
    Public No As Short
    Public BusStr As String

    Public REG_KEY As String

    ''' <summary>
    ''' Changes the caller's variable in place (ByRef). Trailing spaces are trimmed only when a
    ''' backslash has to be added: C:\Data followed by two spaces becomes C:\Data\, while a path
    ''' that already ends in a backslash keeps any spaces after it. An empty string becomes a lone
    ''' backslash.
    ''' </summary>
    Public Sub Add_Slash(ByRef strPathName As String)

        If Right$(RTrim(strPathName), 1) <> "\" Then
            strPathName = RTrim$(strPathName) & "\"
        End If
    End Sub
    ''' <summary>
    ''' Deletes the .MDB files directly inside TEMP_PATH, so Get_TempFolder must have run first. The
    ''' Dir$ test skips Kill when nothing matches. Error trapping starts only after that test, so a
    ''' failure inside Kill does not raise to the caller.
    ''' </summary>
    Public Sub Clean_UpFiles()
        If Dir$(TEMP_PATH & "*.MDB") <> "" Then
            On Error Resume Next
            Kill(TEMP_PATH & "*.MDB")
        End If
    End Sub
    ''' <summary>
    ''' The three-character Code is the primary key. Control 1, Control 2 and Depreciation Code use
    ''' the same three-character width as Control Codes.Code and the Aggregate Code columns
    ''' elsewhere.
    ''' </summary>
    Public Sub Create_Aggregate()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Aggregate Codes] ([Code] TEXT (3)"
        sqlstr = sqlstr & ",[Desc] TEXT (32), [Vat Code] INTEGER"
        sqlstr = sqlstr & ",[Protected] INTEGER, [Control 1] TEXT (3)"
        sqlstr = sqlstr & ",[Control 2] TEXT (3), [Closing Value] CURRENCY"
        sqlstr = sqlstr & ",[Depreciation Type] INTEGER, [Depreciation Value] CURRENCY"
        sqlstr = sqlstr & ",[Depreciation Code] TEXT (3)"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Rows are keyed by Type plus a four-character Code, so the same Code may appear once under
    ''' each Type. The two extra indexes give lookups by Aggregate Code and by Quantity Code alone.
    ''' </summary>
    Public Sub Create_Analysis()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Analysis Codes] ([Type] INTEGER"
        sqlstr = sqlstr & ",[Code] TEXT (4), [Desc] TEXT (32)"
        sqlstr = sqlstr & ",[Aggregate Code] TEXT (3), [Quantity Code] TEXT (5)"
        sqlstr = sqlstr & ",[Vat Code] INTEGER, [Sub Codes] INTEGER"
        sqlstr = sqlstr & ",[Protected] INTEGER, [Closing Quantity] CURRENCY"
        sqlstr = sqlstr & ",[Closing Value] CURRENCY"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Type],[Code]))"

        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Aggregate Index] ON [Analysis Codes] ([Aggregate Code])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Quantity Index] ON [Analysis Codes] ([Quantity Code])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Creates a single-row table with no key. The insert seeds every amount and counter with 0 and
    ''' both reconciliation dates with the current date, written as #MM/dd/yyyy# by Format_Date so
    ''' Jet reads the month before the day whatever the local settings.
    ''' </summary>
    Public Sub Create_Bank()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Bank Balances] ([Opening Bank Balance] CURRENCY"
        sqlstr = sqlstr & ",[Adjusted Bank Balance] CURRENCY, [Actual Bank Balance] CURRENCY"
        sqlstr = sqlstr & ",[Closing Bank Balance] CURRENCY, [BOY Bank Balance] CURRENCY"
        sqlstr = sqlstr & ",[BOY Cash In Hand] CURRENCY, [Total New Debits] CURRENCY"
        sqlstr = sqlstr & ",[Total New Credits] CURRENCY, [Last Reconcilliation Date] DATETIME"
        sqlstr = sqlstr & ",[Previous Reconcilliation Date] DATETIME, [Outstanding] INTEGER"
        sqlstr = sqlstr & ",[Protected] INTEGER)"

        NewBusiness.Execute(sqlstr)

        sqlstr = "INSERT INTO [Bank Balances] ([Opening Bank Balance],[Adjusted Bank Balance]"
        sqlstr = sqlstr & ",[Actual Bank Balance],[Closing Bank Balance],[BOY Bank Balance]"
        sqlstr = sqlstr & ",[BOY Cash In Hand],[Total New Debits],[Total New Credits]"
        sqlstr = sqlstr & ",[Last Reconcilliation Date],[Previous Reconcilliation Date]"
        sqlstr = sqlstr & ",[Outstanding],[Protected])"
        sqlstr = sqlstr & " VALUES (0,0,0,0,0,0,0,0,#" & Format_Date(Today) & "#"
        sqlstr = sqlstr & ",#" & Format_Date(Today) & "#,0,0)"

        NewBusiness.Execute(sqlstr)
    End Sub

    ''' <summary>
    ''' Points CODE_FILE at the DAT subfolder of the program folder, then builds the database.
    ''' BUS_FILE still has to be set beforehand, because Create_BusDb reads only that path.
    ''' </summary>
    Public Sub Create_BlankDb()

        CODE_FILE = PROG_PATH & "DAT\FINCODE.DAT"
        Create_BusDb()

    End Sub

    ''' <summary>
    ''' Str(i) returns the number with a leading space, so the loop produces columns named Quantity
    ''' 1 and Value 1 through Quantity 12 and Value 12, 24 in all. Those spaced names are the ones
    ''' to use when reading the columns.
    ''' </summary>
    Public Sub Create_Budgets()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Budgets] ([Set Number] TEXT (5)"
        sqlstr = sqlstr & ",[Type] INTEGER, [Analysis Code] TEXT (4)"
        sqlstr = sqlstr & ",[Sub Code] TEXT (3), [Desc] TEXT (32)"

        For i = 1 To 12
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Quantity" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Value" & StrNo & "] CURRENCY"
        Next i

        sqlstr = sqlstr & ",[Total Quantity] CURRENCY, [Total Value] CURRENCY"
        sqlstr = sqlstr & ",[Closing Quantity] CURRENCY, [Closing Value] CURRENCY"
        ' There is one row per set, type, analysis code and sub code. The three indexes created
        ' below give lookups by parts of that key.
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number],[Type],[Analysis Code],[Sub Code]))"

        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Analysis Index] ON [Budgets] ([Type],[Analysis Code])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Set Index] ON [Budgets] ([Set Number])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Sub Index] ON [Budgets] ([Sub Code])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Keyed by a five-character Set Number, the same width as Set Number in Budgets, Cash
    ''' Balances, Closing, Opening Balances and Valuations.
    ''' </summary>
    Public Sub Create_BudgetSets()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Budget Sets] ([Set Number] TEXT (5)"
        sqlstr = sqlstr & ",[Desc] TEXT (32), [BOY Bank Balance] CURRENCY"
        sqlstr = sqlstr & ",[BOY Cash in Hand] CURRENCY, [Own Opening Balances] INTEGER"
        sqlstr = sqlstr & ",[Own Opening Valuations] INTEGER, [Own Depreciation] INTEGER"
        sqlstr = sqlstr & ",[Modified] INTEGER"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"

        NewBusiness.Execute(sqlstr)
    End Sub
    Public Sub Create_BusDb()

        Dim catNew As ADOX.Catalog
        catNew = New ADOX.Catalog
        ' Engine Type=5 makes ADOX create the file in Jet 4.0 format.
        catNew.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BUS_FILE & ";Jet OLEDB:Engine Type=5")
        ' The catalog's own connection is closed before NewBusiness opens the same file, which
        ' leaves NewBusiness as the only connection this method holds on it while the steps run.
        catNew.ActiveConnection.Close()
        NewBusiness.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BUS_FILE)
        ' None of these steps reads a table made by another, so a new table step can be added
        ' anywhere in the list.
        Try
            Create_Aggregate()
            Create_Analysis()
            Create_Bank()
            Create_Budgets()
            Create_BudgetSets()
            Create_Cash()
            Create_CashAndBank()
            Create_CashFlow()
            ' This is the only step that is handed its connection explicitly; the rest use
            ' NewBusiness directly.
            Create_Closing(NewBusiness)
            Create_Controls()
            Create_Headings()
            Create_Headings2()
            Create_Interest()
            Create_Misc()
            Create_Misc2()
            Create_Names()
            Create_Opening()
            Create_OtherParams()
            Create_Params()
            Create_ProfitAndLoss()
            Create_ProfitAndLossSets()
            Create_Quantities()
            Create_SpecialCodes()
            Create_SubAnalysis()
            Create_Transactions()
            Create_TransactionAnalysis()
            Create_TransactionDetails()
            Create_Valuations()
            Create_Vat()
            ' If any statement above fails, the error still raises out, but only after NewBusiness
            ' is closed on the partly built file.
        Finally
            NewBusiness.Close()
        End Try
        catNew = Nothing
    End Sub
    ''' <summary>
    ''' Builds twelve amount columns, Value 1 to Value 12 (spaced names from Str), with one row per
    ''' text Set Number.
    ''' </summary>
    Public Sub Create_Cash()

        Dim sqlstr As String
        Dim i As Short
        sqlstr = "CREATE TABLE [Cash Balances] ([Set Number] TEXT (5)"

        For i = 1 To 12
            sqlstr = sqlstr & ",[Value" & Str(i) & "] CURRENCY"
        Next i

        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Thirteen periods with five columns each give 65 numbered columns, such as Cash 13 and Bank
    ''' Balance 13, after the two BOY amounts. The key here is an integer Set Number.
    ''' </summary>
    Public Sub Create_CashAndBank()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short
        sqlstr = "CREATE TABLE [Cash And Bank] ([Set Number] INTEGER"
        sqlstr = sqlstr & ",[BOY Cash in Hand] CURRENCY, [BOY Bank Balance] CURRENCY"

        For i = 1 To 13
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Cash" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Bank" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Net Cash Flow" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Cash In Hand" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Bank Balance" & StrNo & "] CURRENCY"
        Next i

        sqlstr = sqlstr & ",[Cash Total] CURRENCY, [Bank Total] CURRENCY"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Each row holds thirteen quantity and value pairs. The primary key adds Flow Number to set,
    ''' type, analysis code and sub code, so one analysis line can hold several flows.
    ''' </summary>
    Public Sub Create_CashFlow()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Cash Flow] ([Set Number] INTEGER"
        sqlstr = sqlstr & ",[Type] INTEGER, [Title] TEXT (10)"
        sqlstr = sqlstr & ",[Sequence] INTEGER, [Aggregate Code] TEXT (3)"
        sqlstr = sqlstr & ",[Analysis Code] TEXT (4), [Sub Code] TEXT (3)"
        sqlstr = sqlstr & ",[Flow Number] INTEGER"

        For i = 1 To 13
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Quantity" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Value" & StrNo & "] CURRENCY"
        Next i

        sqlstr = sqlstr & ",[Total Quantity] CURRENCY, [Total Value] CURRENCY"
        sqlstr = sqlstr & ",[Overall Quantity] CURRENCY, [Overall Value] CURRENCY"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number],[Type],[Analysis Code],[Sub Code],[Flow Number]))"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Aggregate Index] ON [Cash Flow] ([Aggregate Code])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Analysis Index] ON [Cash Flow] ([Type],[Analysis Code])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Sub Index] ON [Cash Flow] ([Sub Code])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Unlike the other steps, this one writes through the connection passed in, so it can add a
    ''' Closing table to any open Jet connection, not only NewBusiness. The CREATE TABLE fails if
    ''' that database already has a table named Closing.
    ''' </summary>
    Public Sub Create_Closing(ByVal Conn As ADODB.Connection)

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Closing] ([Set Number] TEXT (5)"
        sqlstr = sqlstr & ",[Type] INTEGER, [Analysis Code] TEXT (4)"
        sqlstr = sqlstr & ",[Sub Code] TEXT (3), [Desc] TEXT (32)"
        sqlstr = sqlstr & ",[Closing Quantity] CURRENCY, [Closing Value] CURRENCY"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number],[Type],[Analysis Code],[Sub Code]))"

        Conn.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Analysis Index] ON [Closing] ([Type],[Analysis Code])"
        Conn.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Set Index] ON [Closing] ([Set Number])"
        Conn.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Sub Index] ON [Closing] ([Sub Code])"
        Conn.Execute(sqlstr)
    End Sub

    ''' <summary>
    ''' Creates a table of three-character codes with descriptions; no rows are seeded.
    ''' </summary>
    Public Sub Create_Controls()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Control Codes] ([Code] TEXT (3)"
        sqlstr = sqlstr & ",[Desc] TEXT (32)"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(sqlstr)
    End Sub
    Public Sub Create_Headings()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short
        sqlstr = "CREATE TABLE [Headings] ("

        For i = 1 To 4
            StrNo = Str(i)
            sqlstr = sqlstr & "[Heading" & StrNo & "] TEXT (64),"
        Next i

        sqlstr = sqlstr & "[Copyright] TEXT (64), [Total Value] CURRENCY)"
        NewBusiness.Execute(sqlstr)

        sqlstr = "INSERT INTO [Headings] ("

        For i = 1 To 4
            ' These names use the same Str spacing as the CREATE TABLE above, so they match
            ' Heading 1 to Heading 4.
            sqlstr = sqlstr & "[Heading" & Str(i) & "],"
        Next i

        sqlstr = sqlstr & "[Copyright],[Total Value]) VALUES ("

        For i = 1 To 4
            ' Each text column is seeded with 64 spaces, its full width, and Total Value gets 0 in
            ' the single row.
            sqlstr = sqlstr & "'" & Space(64) & "',"
        Next i

        sqlstr = sqlstr & "'" & Space(64) & "',0)"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Holds one row per integer Set Number, with a title and twelve headings named Heading 1 to
    ''' Heading 12.
    ''' </summary>
    Public Sub Create_Headings2()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short

        sqlstr = "CREATE TABLE [FC Headings] ([Set Number] INTEGER"
        sqlstr = sqlstr & ",[Title] TEXT (64)"

        For i = 1 To 12
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Heading" & StrNo & "] TEXT (64)"
        Next i

        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"

        NewBusiness.Execute(sqlstr)
    End Sub
    Public Sub Create_Interest()

        Dim sqlstr As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Interest Codes] ([Code] INTEGER, [Desc] TEXT (32)"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"

        NewBusiness.Execute(sqlstr)

        ' Seeds twelve rows with codes 1 through 12, all given the same Desc value. The number i
        ' is concatenated into the SQL unquoted.
        For i = 1 To 12
            sqlstr = "INSERT INTO [Interest Codes] ([Code],[Desc])"
            sqlstr = sqlstr & " VALUES (" & i & ",10)"
            NewBusiness.Execute(sqlstr)
        Next i
    End Sub
    Public Sub Create_Misc()

        Dim sqlstr As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Control Values] ([Year] INTEGER, [No of Payments] INTEGER"
        sqlstr = sqlstr & ",[No of Receipts] INTEGER, [Debits Recon To] INTEGER"
        sqlstr = sqlstr & ",[Credits Recon To] INTEGER, [Debits in Recon] INTEGER"
        sqlstr = sqlstr & ",[Credits in Recon] INTEGER, [Debits Vat To] INTEGER"
        sqlstr = sqlstr & ",[Credits Vat To] INTEGER, [Last Period in Recon] INTEGER"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Year]))"

        NewBusiness.Execute(sqlstr)

        ' Seeds three rows keyed Year 0, 1 and 2 with every counter at zero. The key allows at
        ' most one row for each Year value.
        For i = 0 To 2
            sqlstr = "INSERT INTO [Control Values] ([Year],[No of Payments],[No of Receipts]"
            sqlstr = sqlstr & ",[Debits Recon To],[Credits Recon To]"
            sqlstr = sqlstr & ",[Debits in Recon],[Credits in Recon]"
            sqlstr = sqlstr & ",[Debits Vat To],[Credits Vat To]"
            sqlstr = sqlstr & ",[Last Period in Recon])"
            sqlstr = sqlstr & " VALUES (" & i & ",0,0,0,0,0,0,0,0,0)"

            NewBusiness.Execute(sqlstr)
        Next i
    End Sub
    Public Sub Create_Misc2()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Misc Values] ([Set Number] INTEGER"
        sqlstr = sqlstr & ",[Trading Payments] CURRENCY, [Trading Receipts] CURRENCY"
        sqlstr = sqlstr & ",[Trading Creditors] CURRENCY, [Trading Debtors] CURRENCY"
        sqlstr = sqlstr & ",[Payments In Advance Actioned] CURRENCY, [Receipts in Advance Actioned] CURRENCY"

        ' The loop runs twice, adding 21 columns per pass with the suffix 1 or 2, for example
        ' Creditors BOY 1 and Creditors BOY 2. That gives 42 columns between the six trading
        ' columns and Non Farming.
        For i = 1 To 2
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Creditors BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Debtors BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Creditors EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Debtors EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Payments In Advance BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Payments In Advance EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Receipts In Advance BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Receipts In Advance EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Net Profit EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Valuations BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Valuations EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Bank Overdraft BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Bank Overdraft EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Cash In Hand BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Cash In Hand EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Cash In Bank BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Cash In Bank EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Liabilities BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Liabilities EOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Assets BOY" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Assets EOY" & StrNo & "] CURRENCY"
        Next i

        sqlstr = sqlstr & ",[Non Farming] CURRENCY"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Code, up to 32 characters, is unique. Ref is indexed with no uniqueness rule, so several
    ''' names may share one Ref value.
    ''' </summary>
    Public Sub Create_Names()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Names] ([Code] TEXT (32), [Ref] INTEGER"

        For i = 1 To 4
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Address" & StrNo & "] TEXT (32)"
        Next i

        sqlstr = sqlstr & ",[Tel Number] TEXT (20), [Fax Number] TEXT (20)"
        sqlstr = sqlstr & ",[Type] INTEGER"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"

        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Cross Index] ON [Names] ([Ref])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Holds one balance per set and aggregate code. The separate indexes give lookups by either
    ''' column alone.
    ''' </summary>
    Public Sub Create_Opening()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Opening Balances] ([Set Number] TEXT (5)"
        sqlstr = sqlstr & ",[Aggregate Code] TEXT (3), [Desc] TEXT (32)"
        sqlstr = sqlstr & ",[Value] CURRENCY"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number],[Aggregate Code]))"

        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Aggregate Index] ON [Opening Balances] ([Aggregate Code])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Set Index] ON [Opening Balances] ([Set Number])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Creates a single unkeyed row seeded with 0 and a ten-space prefix that fills the column's
    ''' width.
    ''' </summary>
    Public Sub Create_OtherParams()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Other Parameters] ([Last Non Cheque Number] INTEGER"
        sqlstr = sqlstr & ",[Non Cheque Prefix] TEXT (10))"
        NewBusiness.Execute(sqlstr)

        sqlstr = "INSERT INTO [Other Parameters] ([Last Non Cheque Number]"
        sqlstr = sqlstr & ",[Non Cheque Prefix]) VALUES (0,'" & Space(10) & "')"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Builds the one-row parameters table and seeds it. The INSERT's value list is positional, so
    ''' it must stay in step with its column list.
    ''' </summary>
    Public Sub Create_Params()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Business Parameters] ([Business Name] TEXT (32)"

        For i = 1 To 4
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Address" & StrNo & "] TEXT (32)"
        Next i

        sqlstr = sqlstr & ",[Tel Number] TEXT (20), [Fax Number] TEXT (20)"
        sqlstr = sqlstr & ",[Vat Reg Number] TEXT (20), [Password] TEXT (10)"
        sqlstr = sqlstr & ",[Year End Date] DATETIME, [Year End Month] INTEGER"
        sqlstr = sqlstr & ",[Last Period] INTEGER, [Vat Date] DATETIME"
        sqlstr = sqlstr & ",[Vat Type] INTEGER, [Vat Month] INTEGER"
        sqlstr = sqlstr & ",[Interest Month] INTEGER, [Interest Period] INTEGER"
        sqlstr = sqlstr & ",[Verify Cheque Numbers] INTEGER, [Generate Cheque Numbers] INTEGER"
        sqlstr = sqlstr & ",[Last Cheque Number] INTEGER, [Other Descriptions on Reports] INTEGER"
        sqlstr = sqlstr & ",[Plant and Machinery Dep Type] INTEGER"
        sqlstr = sqlstr & ",[Plant and Machinery Dep Value] CURRENCY"
        sqlstr = sqlstr & ",[Buildings Dep Type] INTEGER, [Buildings Dep Value] CURRENCY"
        sqlstr = sqlstr & ",[No of Names] INTEGER, [Control Flag] INTEGER"
        sqlstr = sqlstr & ",[Progress Flag] INTEGER, [Budget Set] TEXT (5)"
        sqlstr = sqlstr & ",[Budget Set 1] TEXT (5), [Version Number] INTEGER)"

        NewBusiness.Execute(sqlstr)

        sqlstr = "INSERT INTO [Business Parameters] ([Business Name]"

        For i = 1 To 4
            sqlstr = sqlstr & ",[Address" & Str(i) & "]"
        Next i

        sqlstr = sqlstr & ",[Tel Number],[Fax Number],[Vat Reg Number]"
        sqlstr = sqlstr & ",[Password],[Year End Date],[Year End Month]"
        sqlstr = sqlstr & ",[Last Period],[Vat Date],[Vat Type],[Vat Month]"
        sqlstr = sqlstr & ",[Interest Month],[Interest Period],[Verify Cheque Numbers]"
        sqlstr = sqlstr & ",[Generate Cheque Numbers],[Last Cheque Number]"
        sqlstr = sqlstr & ",[Other Descriptions on Reports],[Plant and Machinery Dep Type]"
        sqlstr = sqlstr & ",[Plant and Machinery Dep Value]"
        sqlstr = sqlstr & ",[Buildings Dep Type],[Buildings Dep Value]"
        sqlstr = sqlstr & ",[No of Names],[Control Flag],[Progress Flag],[Budget Set]"
        sqlstr = sqlstr & ",[Budget Set 1],[Version Number])"
        ' Text columns are seeded with as many spaces as they are wide: 32 for the name and each
        ' address, 20 for the phone, fax and VAT numbers, and 10 for the password.
        sqlstr = sqlstr & " VALUES ('" & Space(32) & "'"

        For i = 1 To 4
            sqlstr = sqlstr & ",'" & Space(32) & "'"
        Next i

        sqlstr = sqlstr & ",'" & Space(20) & "','" & Space(20) & "'"
        sqlstr = sqlstr & ",'" & Space(20) & "','" & Space(10) & "'"
        ' Year End Date gets today's date, formatted by Format_Date, and Year End Month gets
        ' today's month number, 1 to 12. Last Period gets 0.
        sqlstr = sqlstr & ",#" & Format_Date(Today) & "#," & Month(Today) & ",0"
        ' After Vat Date, the 15 numbers map in order to: Vat Type 0, Vat Month 0, Interest Month
        ' 1, Interest Period 1, Verify Cheque Numbers 1, Generate Cheque Numbers 0, Last Cheque
        ' Number 0, Other Descriptions on Reports 0, Plant and Machinery Dep Type 1 and Value 0,
        ' Buildings Dep Type 1 and Value 0, No of Names 0, Control Flag 0 and Progress Flag 0.
        sqlstr = sqlstr & ",#" & Format_Date(Today) & "#,0,0,1,1,1,0,0,0,1,0,1,0,0,0,0"
        ' Both budget set columns get five spaces, their full width, and Version Number gets 7.
        sqlstr = sqlstr & ",'" & Space(5) & "','" & Space(5) & "',7)"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Builds five numbered groups of seven columns, Opening Balance 1 through Valuations 5, 35 in
    ''' all, per set and aggregate code. In each group Valuations is an integer and the other six
    ''' columns are currency.
    ''' </summary>
    Public Sub Create_ProfitAndLoss()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Profit And Loss] ([Set Number] INTEGER"
        sqlstr = sqlstr & ",[Aggregate Code] TEXT (3)"

        For i = 1 To 5
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Opening Balance" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Opening Valuation" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Purchases" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Sales" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Closing Valuation" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Closing Balance" & StrNo & "] CURRENCY"
            sqlstr = sqlstr & ",[Valuations" & StrNo & "] INTEGER"
        Next i

        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number],[Aggregate Code]))"

        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Aggregate Index] ON [Profit And Loss] ([Aggregate Code])"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Adds twelve integer columns, Column 1 to Column 12. Budget Set and Comparison Set are
    ''' five-character texts, the width of a Budget Sets Set Number, and each gets its own index
    ''' below.
    ''' </summary>
    Public Sub Create_ProfitAndLossSets()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short
        sqlstr = "CREATE TABLE [Profit And Loss Sets] ([Set Number] INTEGER"
        sqlstr = sqlstr & ",[Desc] TEXT (32), [Show Actuals] INTEGER"
        sqlstr = sqlstr & ",[Show Budgets] INTEGER, [No of Actuals] INTEGER"
        sqlstr = sqlstr & ",[No of Budgets] INTEGER, [Budget Set] TEXT (5)"
        sqlstr = sqlstr & ",[Show Comparisons] INTEGER, [Comparison Set] TEXT (5)"
        sqlstr = sqlstr & ",[Show Sub Analysis] INTEGER, [Show Quantities] INTEGER"
        sqlstr = sqlstr & ",[Calculate Vat] INTEGER, [Calculate Interest] INTEGER"
        sqlstr = sqlstr & ",[Date Modified] DATETIME"

        For i = 1 To 12
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Column" & StrNo & "] INTEGER"
        Next i

        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"

        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Budget Index] ON [Profit And Loss Sets] ([Budget Set])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Comparison Index] ON [Profit And Loss Sets] ([Comparison Set])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Holds five-character codes, the width used by the Quantity Code column of Analysis Codes.
    ''' </summary>
    Public Sub Create_Quantities()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Quantity Codes] ([Code] TEXT (5), [Desc] TEXT (32)"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Creates a single unkeyed row. The first twelve columns are four characters wide, the width
    ''' of an analysis code, and the last twelve are three, the width of an aggregate code.
    ''' </summary>
    Public Sub Create_SpecialCodes()

        Dim sqlstr As String
        Dim i As Short
        sqlstr = "CREATE TABLE [Special Codes] ([Vat Paid] TEXT (4)"
        sqlstr = sqlstr & ",[Vat Received] TEXT (4), [Cash From Bank] TEXT (4)"
        sqlstr = sqlstr & ",[Cash To Bank] TEXT (4), [Creditors At Start] TEXT (4)"
        sqlstr = sqlstr & ",[Debtors At Start] TEXT (4), [Vat To C & E] TEXT (4)"
        sqlstr = sqlstr & ",[Vat From C & E] TEXT (4), [Receipts In Advance] TEXT (4)"
        sqlstr = sqlstr & ",[Payments In Advance] TEXT (4), [Bank Interest Charged] TEXT (4)"
        sqlstr = sqlstr & ",[Bank Interest Received] TEXT (4), [Outputs] TEXT (3)"
        sqlstr = sqlstr & ",[Variable Costs] TEXT (3), [Fixed Costs] TEXT (3)"
        sqlstr = sqlstr & ",[Private] TEXT (3), [Liabilities] TEXT (3)"
        sqlstr = sqlstr & ",[Assets] TEXT (3), [Plant and Machinery] TEXT (3)"
        sqlstr = sqlstr & ",[Buildings] TEXT (3), [Plant and Machinery Depreciation] TEXT (3)"
        sqlstr = sqlstr & ",[Buildings Depreciation] TEXT (3), [Bank Balance] TEXT (3)"
        sqlstr = sqlstr & ",[Cash in Hand] TEXT (3))"

        NewBusiness.Execute(sqlstr)

        ' Some names here differ in case from the CREATE TABLE, such as Cash from Bank against
        ' Cash From Bank. Jet column names are not case-sensitive, so they still match.
        sqlstr = "INSERT INTO [Special Codes] ([Vat Paid],[Vat Received]"
        sqlstr = sqlstr & ",[Cash from Bank],[Cash to Bank],[Creditors at Start]"
        sqlstr = sqlstr & ",[Debtors at Start],[Vat to C & E],[Vat from C & E]"
        sqlstr = sqlstr & ",[Receipts in Advance],[Payments in Advance]"
        sqlstr = sqlstr & ",[Bank Interest Charged],[Bank Interest Received],[Outputs]"
        sqlstr = sqlstr & ",[Variable Costs],[Fixed Costs],[Private],[Liabilities]"
        sqlstr = sqlstr & ",[Assets],[Plant and Machinery],[Buildings],[Plant and Machinery Depreciation]"
        sqlstr = sqlstr & ",[Buildings Depreciation],[Bank Balance],[Cash in Hand])"
        sqlstr = sqlstr & " VALUES ("

        ' Exactly 24 values for the 24 columns listed, each as many spaces as its column is wide:
        ' four for the first 12, three for the rest. The count must change whenever that list
        ' changes.
        For i = 1 To 24
            sqlstr = sqlstr & "'" & Space(If(i <= 12, 4, 3)) & "'"
            If i < 24 Then
                sqlstr = sqlstr & ","
            Else
                sqlstr = sqlstr & ")"
            End If
        Next i

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Holds three-character codes, the width used by every Sub Code column.
    ''' </summary>
    Public Sub Create_SubAnalysis()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Sub Analysis Codes] ([Code] TEXT (3)"
        sqlstr = sqlstr & ",[Desc] TEXT (32)"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Year, Type and Transaction Number form the key. The same three columns begin the keys of
    ''' Transaction Analysis and Transaction Details, so their rows line up with one transaction
    ''' here.
    ''' </summary>
    Public Sub Create_Transactions()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Transactions] ([Year] INTEGER"
        sqlstr = sqlstr & ",[Type] INTEGER, [Transaction Number] INTEGER"
        sqlstr = sqlstr & ",[Period] INTEGER, [Date] DATETIME"
        sqlstr = sqlstr & ",[Desc] TEXT (32), [Name] INTEGER"
        sqlstr = sqlstr & ",[Contra] CURRENCY, [Cash] CURRENCY"
        sqlstr = sqlstr & ",[Bank] CURRENCY, [Cheque Number] TEXT (12)"
        sqlstr = sqlstr & ",[Main or Contra] TEXT (1), [Contra Number] INTEGER"
        sqlstr = sqlstr & ",[Bank Number] INTEGER, [Status] TEXT (1)"
        sqlstr = sqlstr & ",[Date Reconcilled] DATETIME"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Year],[Type],[Transaction Number]))"

        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Name Index] ON [Transactions] ([Name])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Cheque Index] ON [Transactions] ([Cheque Number])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Holds several analysis lines per transaction, told apart by Sub Type and Sequence.
    ''' Transaction Index gives lookups by the transaction's three columns alone.
    ''' </summary>
    Public Sub Create_TransactionAnalysis()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Transaction Analysis] ([Year] INTEGER"
        sqlstr = sqlstr & ",[Type] INTEGER, [Transaction Number] INTEGER"
        sqlstr = sqlstr & ",[Sub Type] TEXT (1), [Sequence] INTEGER"
        sqlstr = sqlstr & ",[Analysis Code] TEXT (4), [Sub Code] TEXT (3)"
        sqlstr = sqlstr & ",[Desc] TEXT (32), [Action Year] INTEGER"
        sqlstr = sqlstr & ",[Quantity] CURRENCY, [Value] CURRENCY"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Year],[Type],[Transaction Number],[Sub Type],[Sequence]))"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Transaction Index] ON [Transaction Analysis] ([Year],[Type],[Transaction Number])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Analysis Index] ON [Transaction Analysis] ([Type],[Analysis Code])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Sub Index] ON [Transaction Analysis] ([Sub Code])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Holds one row per transaction: twelve numbered groups of Period, Day, Selected and Activated
    ''' (48 integers), plus Suspended.
    ''' </summary>
    Public Sub Create_TransactionDetails()

        Dim sqlstr As String
        Dim StrNo As String
        Dim i As Short

        sqlstr = "CREATE TABLE [Transaction Details] ([Year] INTEGER"
        sqlstr = sqlstr & ",[Type] INTEGER, [Transaction Number] INTEGER"
        sqlstr = sqlstr & ",[Starting Date] DATETIME, [Ending Date] DATETIME"

        For i = 1 To 12
            StrNo = Str(i)
            sqlstr = sqlstr & ",[Period" & StrNo & "] INTEGER"
            sqlstr = sqlstr & ",[Day" & StrNo & "] INTEGER"
            sqlstr = sqlstr & ",[Selected" & StrNo & "] INTEGER"
            sqlstr = sqlstr & ",[Activated" & StrNo & "] INTEGER"
        Next i

        sqlstr = sqlstr & ",[Suspended] INTEGER"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Year],[Type],[Transaction Number]))"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' The key ends in Sequence, so a single aggregate and sub code in one set can hold several
    ''' valuation lines.
    ''' </summary>
    Public Sub Create_Valuations()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Valuations] ([Set Number] TEXT (5)"
        sqlstr = sqlstr & ",[Aggregate Code] TEXT (3), [Sub Code] TEXT (3)"
        sqlstr = sqlstr & ",[Sequence] INTEGER, [Desc] TEXT (32)"
        sqlstr = sqlstr & ",[Opening Quantity] CURRENCY, [Opening Value] CURRENCY"
        sqlstr = sqlstr & ",[Opening Total] CURRENCY, [Closing Quantity] CURRENCY"
        sqlstr = sqlstr & ",[Closing Value] CURRENCY, [Closing Total] CURRENCY"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number],[Aggregate Code],[Sub Code],[Sequence]))"

        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Aggregate Index] ON [Valuations] ([Aggregate Code])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Sub Index] ON [Valuations] ([Sub Code])"
        NewBusiness.Execute(sqlstr)

        sqlstr = "CREATE INDEX [Set Index] ON [Valuations] ([Set Number])"
        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Creates a table of integer codes with descriptions; no rows are seeded.
    ''' </summary>
    Public Sub Create_Vat()

        Dim sqlstr As String
        sqlstr = "CREATE TABLE [Vat Codes] ([Code] INTEGER, [Desc] TEXT (32)"
        sqlstr = sqlstr & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"

        NewBusiness.Execute(sqlstr)
    End Sub
    ''' <summary>
    ''' Always puts the month first, with a two-digit month and day and a four-digit year. The
    ''' invariant culture means local separators and order do not apply. Callers wrap the result in
    ''' # to make a Jet date literal; a date on the fifth day of the third month gives 03/05
    ''' followed by the year.
    ''' </summary>
    Public Function Format_Date(ByVal Date1 As Date) As String
        Format_Date = Date1.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Builds REG_KEY from PRODUCT, so PRODUCT must be set first. This must run before
    ''' Get_RegistryKey, Set_RegistryKey or Get_DataFolder.
    ''' </summary>
    Public Sub Get_Config()

        Dim I As String

        I = System.Reflection.Assembly.GetExecutingAssembly.Location
        ' InStrRev finds the last backslash and Left$ keeps everything up to and including it, so
        ' the trailing backslash stays. For C:\App\Prog.exe, InStrRev gives 7 and PROG_PATH
        ' becomes C:\App\.
        PROG_PATH = Left$(I, InStrRev(I, "\"))
        HELP_FILE = PROG_PATH & "DorviRia.chm"
        REG_KEY = "Software\\Solrevo\\" & PRODUCT & "data"
    End Sub


    ''' <summary>
    ''' Uses the stored folder when it holds non-blank text. Otherwise it stores the built-in
    ''' default under REG_KEY and uses that.
    ''' </summary>
    Public Sub Get_DataFolder()

        DATA_PATH = Get_RegistryKey("Folder for Data Files")
        If Trim(DATA_PATH) = "" Then
            'default location
            DATA_PATH = "C:\SOLREVO\FINANCAL32\"
            ' Writing the default back means later runs read it from the registry instead of
            ' taking this branch.
            Set_RegistryKey("Folder for Data Files", DATA_PATH)
        End If
        If Not My.Computer.FileSystem.DirectoryExists(DATA_PATH) Then
            MsgBox("The folder '" & DATA_PATH & "' specified for the Data Files cannot be found.", _
                                    MsgBoxStyle.Exclamation, APP_NAME)
            ' EndApp stops the whole application at once when the folder is missing, so code after
            ' this call only ever sees an existing folder.
            CompilerServices.ProjectData.EndApp()
        End If
        ' Runs after the existence check, so a stored value without a trailing backslash still
        ' works when file names are appended.
        Add_Slash(DATA_PATH)
    End Sub

    ''' <summary>
    ''' Opens the key under HKEY_CURRENT_USER read-only. A missing key or a missing value both give
    ''' an empty string, which Get_DataFolder treats as not set.
    ''' </summary>
    Public Function Get_RegistryKey(ByVal strKey As String) As String

        Dim reg_set As Microsoft.Win32.RegistryKey
        Get_RegistryKey = ""
        reg_set = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(REG_KEY, False)
        If Not reg_set Is Nothing Then
            Get_RegistryKey = CStr(reg_set.GetValue(strKey, ""))
            reg_set.Close()
        End If

    End Function

    ''' <summary>
    ''' Counts up from 1 and returns the first name in TEMP_PATH, made of X, the counter and .MDB,
    ''' that does not yet exist. With X1.MDB and X2.MDB present it returns X3.MDB. It does not
    ''' create the file, so a second call made before the first name is used returns the same path.
    ''' </summary>
    Public Function Get_TempFile(ByVal X As String) As String

        Dim I As Short
        Dim ok As Boolean

        I = 1
        ok = False
        Do Until ok
            If Dir$(TEMP_PATH & X & ToStr(I) & ".MDB") = "" Then
                ok = True
            Else
                I = I + 1S
            End If
        Loop

        Get_TempFile = TEMP_PATH & X & ToStr(I) & ".MDB"

    End Function
    ''' <summary>
    ''' Takes the current user's temporary folder and adds the trailing backslash that Get_TempFile
    ''' and Clean_UpFiles rely on when appending names.
    ''' </summary>
    Public Sub Get_TempFolder()

        TEMP_PATH = My.Computer.FileSystem.SpecialDirectories.Temp
        Add_Slash(TEMP_PATH)

    End Sub

    ''' <summary>
    ''' Opens the key for writing and creates it when it does not exist, so the first save works on
    ''' a fresh profile. The value is stored as a string.
    ''' </summary>
    Public Sub Set_RegistryKey(ByVal strKey As String, ByVal strValue As String)

        Dim reg_set As Microsoft.Win32.RegistryKey
        reg_set = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(REG_KEY, True)
        If reg_set Is Nothing Then
            reg_set = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(REG_KEY)
        End If
        reg_set.SetValue(strKey, strValue)
        reg_set.Close()

    End Sub
    ''' <summary>
    ''' Opens the compiled help file named in Get_Config at the topic with the given ID, with
    ''' parentForm as its owner.
    ''' </summary>
    Public Sub Show_Help(ByVal parentForm As Windows.Forms.Control, ByVal HelpID As String)

        System.Windows.Forms.Help.ShowHelp(parentForm, HELP_FILE, Windows.Forms.HelpNavigator.TopicId, HelpID)

    End Sub
    ''' <summary>
    ''' Str puts a leading space before non-negative numbers, and trimming removes it: ToStr(3)
    ''' gives "3" where Str(3) gives " 3". Get_TempFile relies on this so its file names contain no
    ''' space.
    ''' </summary>
    Public Function ToStr(ByVal X As Short) As String
        ToStr = Trim(Str(X))
    End Function

End Module
