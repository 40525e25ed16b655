Option Explicit On

Imports ADODB
Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' Shared state and helpers for the whole program. The paths, file names and registry key below are
''' filled in at start-up, by Get_Config, Get_TempFolder, Get_DataFolder and Get_Names. The two ADO
''' connections and the flags are read and set by forms and by the routines in this module.
''' </summary>
Module basHeader
    Public APP_NAME As String
    Public APP_STRING As String
    Public COPYRIGHT As String
    Public CHK_TRANS As Boolean

    Public PRODUCT As String
    Public DATA_PATH As String
    Public PROG_PATH As String
    Public TEMP_PATH As String

    Public BUS_FILE As String
    Public CODE_FILE As String
    Public DRVR_FILE As String
    Public HELP_FILE As String
    Public LOG_FILE As String
    Public NAMES_FILE As String
    Public REG_KEY As String

    ''' <summary>
    ''' Fixed at 32 characters so that FileGet and FilePut move exactly one 32-byte record of
    ''' NAMES_FILE, which is opened with a record length of 32. Record N holds the name of business
    ''' folder BUS&lt;N&gt;.
    ''' </summary>
    <VBFixedString(32)> Public BusName As String = Space(32)
    ''' <summary>
    ''' Connection to the business that is open now. Start and New_Business open it on BUS_FILE, and
    ''' the Get_/Reset_ status routines, Check_Special and Reset_Controls run their queries through
    ''' it.
    ''' </summary>
    Public cn As New Connection
    ''' <summary>
    ''' Connection used only while Create_BusDb builds a new database. Each Create_ and Set_Code
    ''' routine writes through it, so it must be open before any of them runs.
    ''' </summary>
    Public NewBusiness As New Connection
    <VBFixedString(32)> Public RepName As String = Space(32)

    Public AllowPeriodAmendment As Boolean
    Public BusNum As Short, BusStr As String
    Public CancelFlag As Boolean, ErrorFlag As Boolean
    Public GridRowHeight As Short
    ''' <summary>
    ''' No holds the number of business folders. Check_DataFiles sets it to the count found and
    ''' New_Business sets it to the newly created number.
    ''' </summary>
    Public NewYearFlag As Boolean, NoShow As Boolean, NoSpecial As Boolean, No As Short
    ''' <summary>
    ''' Indexed by transaction type: 0 gives "Payment" and 1 gives "Receipt". Set_Code1 and
    ''' Check_Special use the same 0/1 split.
    ''' </summary>
    Public OtherType As Short, PayOrRec() As String = {"Payment", "Receipt"}
    Public RepNo As Short
    ''' <summary>
    ''' SelectionString passes the starting item to the list dialogs opened by Get_AggregateCodes,
    ''' Get_AnalysisCodes and Get_SubCodes. SetNumber and SetNo are filled from Business Parameters
    ''' by Get_SubStatus. SetupFlag tells frmSetup which mode it was opened in.
    ''' </summary>
    Public SelectionString As String, SetNo As String, SetNumber As String, SetupFlag As Short
    Public TransType As Short, TransYear As Short
    Public UnRestricted As Boolean

    ''' <summary>
    ''' Returns the magnitude of a Short; for example, -5 gives 5 and 7 gives 7.
    ''' </summary>
    Function Abs(ByVal X As Short) As Short
        If X < 0 Then Abs = -X Else Abs = X
    End Function

    ''' <summary>
    ''' Trailing spaces are trimmed first, then one backslash is added only if the path does not
    ''' already end with one. The argument is ByRef and is changed in place, so "C:\Data  " becomes
    ''' "C:\Data\".
    ''' </summary>
    Public Sub Add_Slash(ByRef strPathName As String)
        If Right(RTrim(strPathName), 1) <> "\" Then strPathName = RTrim(strPathName) & "\"
    End Sub

    ''' <summary>
    ''' Renumbers the BUS folders under DATA_PATH so that they run 1..No with no gaps. It moves each
    ''' business name to the matching record in NAMES_FILE and then writes the new count to
    ''' DRVR_FILE, which New_Business later reads as the last business number.
    ''' </summary>
    Public Sub Check_DataFiles()
        Dim I As Short, J As Short, N As Short, JJ As String
        Dim BusArray As New ListBox

        ' A sorted ListBox is used only as a sorting container and is never shown. Numbers are
        ' zero-padded to three digits so that the text sort matches the numeric order: "002" comes
        ' before "010", but "2" would sort after "10".
        BusArray.Sorted = True
        ' Passing Directory to Dir makes folders appear in the listing. The GetAttr test below
        ' then keeps folders only, so a plain file named BUS* is ignored.
        JJ = Dir(DATA_PATH & "BUS*", FileAttribute.Normal + FileAttribute.Directory)
        No = 0
        While JJ <> ""
            ' Mid from position 4 takes up to three characters after "BUS", so folder "BUS12"
            ' gives Val("12"), which is stored as "012".
            If (GetAttr(DATA_PATH & JJ) And FileAttribute.Directory) <> 0 Then _
                BusArray.Items.Add(Format(Val(Mid(JJ, 4, 3)), "000"))
            JJ = Dir()
        End While
        ' No is set from the count of folders found, not from the previous value in DRVR_FILE.
        No = BusArray.Items.Count
        I = FreeFile()
        FileOpen(I, NAMES_FILE, OpenMode.Random, , , 32)
        ' This walk relies on the sorted order. For example, with folders BUS1, BUS3 and BUS4: J=1
        ' matches N=1; J=2 finds N=3, so BUS3 is renamed BUS2 and name record 3 is copied to
        ' record 2; J=3 finds N=4 and moves it to BUS3. Because each target J is always at most N
        ' and earlier slots are already filled, no rename hits an existing folder.
        For J = 1 To No
            N = Val(BusArray.Items(J - 1).ToString)
            If J <> N Then
                FileGet(I, BusName, N, True)
                Rename(DATA_PATH & "BUS" & ToStr(N), DATA_PATH & "BUS" & ToStr(J))
                FilePut(I, BusName, J, True)
            End If
        Next J
        FileClose(I)

        FileOpen(I, DRVR_FILE, OpenMode.Output)
        PrintLine(I, No)
        FileClose(I)
        BusArray = Nothing
    End Sub

    Public Sub Check_DirectoryExists(ByVal DirectoryName As String)
        If Not My.Computer.FileSystem.DirectoryExists(DirectoryName) Then
            My.Computer.FileSystem.CreateDirectory(DirectoryName)
        End If
    End Sub

    ''' <summary>
    ''' Builds the path of &lt;ProgramName&gt;.exe inside FolderName, which sits beside the
    ''' program's own folder under the same parent. It returns "" when PROG_PATH has no parent or
    ''' the file does not exist. For example, with PROG_PATH "C:\Apps\Fin\" and FolderName "Tools",
    ''' the result is "C:\Apps\Tools\&lt;ProgramName&gt;.exe".
    ''' </summary>
    Public Function Check_Download(ByVal FolderName As String _
            , ByVal ProgramName As String) As String
        Dim Pos As Short, ProgramFile As String

        Check_Download = ""
        ' PROG_PATH always ends with a separator, as Get_Config cuts it at the last one. The
        ' separator is dropped here so that InStrRev finds the parent folder's backslash instead.
        ProgramFile = Left$(PROG_PATH, Len(PROG_PATH) - 1)
        Pos = InStrRev(ProgramFile, "\")
        If Pos > 0 Then
            Check_Download = Left$(PROG_PATH, Pos) & FolderName & "\" & ProgramName & ".exe"
            If Dir(Check_Download) = "" Then Check_Download = ""
        End If
    End Function

    ''' <summary>
    ''' First-run check. A missing registry key opens setup in mode 3, and a key whose "Setup
    ''' Complete" value is "0" opens it in mode 4. Cancelling either dialog ends the program at
    ''' once.
    ''' </summary>
    Sub Check_FirstTime()
        Dim SetupRegKey As RegistryKey
        SetupRegKey = Registry.CurrentUser.OpenSubKey(REG_KEY, True)
        If SetupRegKey Is Nothing Then
            Show_Setup(3)
            If CancelFlag Then End
        Else
            SetupRegKey.Close()
            ' Get_RegistryKey returns "" for a missing value, so only an explicit "0" reopens
            ' setup; a key without the value is treated as complete.
            If Get_RegistryKey("Setup Complete") = "0" Then
            Show_Setup(4)
            If CancelFlag Then End
            End If
        End If
    End Sub

    Function Check_Samples() As String
        Check_Samples = Dir(PROG_PATH & "DAT\SAMPLES.DAT")
    End Function

    ''' <summary>
    ''' Returns MsgBoxResult.No without asking when there is nothing to save. Otherwise it returns
    ''' the Yes/No/Cancel answer. The No value is 7 in both MsgBoxResult and DialogResult, so
    ''' callers can test either enum.
    ''' </summary>
    Function Check_Save(ByVal Save_Flag As Boolean) As Short
        'called from grid validation procedures
        Check_Save = MsgBoxResult.No
        If Save_Flag Then Check_Save = MessageBox.Show("Save Changes ?" _
                , "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
    End Function

    ''' <summary>
    ''' Returns which special payment or receipt account X is: 2 for the at-start account, 3 for the
    ''' in-advance account, 4 for the cash/bank transfer account, and 0 if none. TrType 0 selects
    ''' the payment-side columns and any other value selects the receipt side.
    ''' </summary>
    Function Check_Special(ByVal X As String, ByVal TrType As Integer) As Integer
        Dim Action_Rec As New Recordset
        Dim I As Short, Title As String = ""

        'check whether account no is a set special account
        Check_Special = 0
        ' Only the current row is read. Special Codes holds the single row inserted by
        ' Create_SpecialCodes, so the first row is the whole table.
        Action_Rec.Open("SELECT * FROM [Special Codes]", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        ' Every case is tested and a later match overwrites an earlier one. If X were stored in
        ' two of these columns, the higher number would win.
        For I = 2 To 4
            Select Case I
                Case 2
                    If TrType = 0 Then Title = "Creditors at Start" Else Title = "Debtors at Start"
                Case 3
                    If TrType = 0 Then Title = "Payments in Advance" Else Title = "Receipts in Advance"
                Case 4
                    If TrType = 0 Then Title = "Cash From Bank" Else Title = "Cash To Bank"
            End Select
            ' X is padded to four characters because these special-code columns hold
            ' four-character values padded with spaces. An unpadded "12" would never equal the
            ' stored "12  ".
            If LSet(X, 4) = Action_Rec.Fields(Title).Value Then Check_Special = I
        Next I
        Action_Rec.Close()
        Action_Rec = Nothing
    End Function

    Sub CleanUp_Files()

        'removes Temporary files
        If Dir(TEMP_PATH & "*.MDB") <> "" Then
            ' Errors from Kill, such as a temporary database still held open, are ignored so that
            ' clean-up never stops the caller. The Dir test above makes sure Kill is not called
            ' when there are no matching files.
            On Error Resume Next
            Kill(TEMP_PATH & "*.MDB")
        End If
    End Sub

    ''' <summary>
    ''' Source and Destination are joined directly to FileName, so both must end with a backslash.
    ''' The destination folder is created if it is missing, and an existing copy there is
    ''' overwritten.
    ''' </summary>
    Sub Copy_File(ByVal Source As String, ByVal Destination As String _
                , ByVal FileName As String, ByVal DeleteOriginal As Boolean)

        Call Check_DirectoryExists(Destination)
        ' When the source file does not exist, nothing is copied and no error is raised. The later
        ' delete also checks for the file first, so it does nothing in that case too.
        If My.Computer.FileSystem.FileExists(Source & FileName) Then _
            My.Computer.FileSystem.CopyFile(Source & FileName, Destination _
            & FileName, True)
        'delete source
        If DeleteOriginal Then Call Delete_File(Source & FileName)
    End Sub

    ''' <summary>
    ''' Each Create_ routine adds one table to the new database through NewBusiness. It first
    ''' advances the progress bar with a step value measured against the 2900 total that
    ''' Create_BusDb passes to Show_Status, so this first table shows about 3%.
    ''' </summary>
    Sub Create_Aggregate()
        Dim SQL As String

        Call Update_Status(100)
        SQL = "CREATE TABLE [Aggregate Codes] ([Code] TEXT (3)"
        SQL = SQL & ",[Desc] TEXT (32), [Vat Code] INTEGER"
        SQL = SQL & ",[Protected] INTEGER, [Control 1] TEXT (3)"
        SQL = SQL & ",[Control 2] TEXT (3), [Closing Value] CURRENCY"
        SQL = SQL & ",[Depreciation Type] INTEGER, [Depreciation Value] CURRENCY"
        SQL = SQL & ",[Depreciation Code] TEXT (3)"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Analysis codes are keyed by Type together with Code. This lets the same four-character code
    ''' exist once as a payment (Type 0) and once as a receipt (Type 1), which is how Set_Code1
    ''' fills the table.
    ''' </summary>
    Sub Create_Analysis()

        Dim SQL As String

        Call Update_Status(200)
        SQL = "CREATE TABLE [Analysis Codes] ([Type] INTEGER"
        SQL = SQL & ",[Code] TEXT (4), [Desc] TEXT (32)"
        SQL = SQL & ",[Aggregate Code] TEXT (3), [Quantity Code] TEXT (5)"
        SQL = SQL & ",[Vat Code] INTEGER, [Sub Codes] INTEGER"
        SQL = SQL & ",[Protected] INTEGER, [Closing Quantity] CURRENCY"
        SQL = SQL & ",[Closing Value] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Type],[Code]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Aggregate Index] ON [Analysis Codes] ([Aggregate Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Quantity Index] ON [Analysis Codes] ([Quantity Code])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the bank balance table and one row of zero balances, with both reconciliation dates
    ''' set to today.
    ''' </summary>
    Sub Create_Bank()
        Dim SQL As String

        Call Update_Status(300)
        SQL = "CREATE TABLE [Bank Balances] ([Opening Bank Balance] CURRENCY"
        SQL = SQL & ",[Adjusted Bank Balance] CURRENCY, [Actual Bank Balance] CURRENCY"
        SQL = SQL & ",[Closing Bank Balance] CURRENCY, [BOY Bank Balance] CURRENCY"
        SQL = SQL & ",[BOY Cash In Hand] CURRENCY, [Total New Debits] CURRENCY"
        SQL = SQL & ",[Total New Credits] CURRENCY, [Last Reconcilliation Date] DATETIME"
        SQL = SQL & ",[Previous Reconcilliation Date] DATETIME, [Outstanding] INTEGER"
        SQL = SQL & ",[Protected] INTEGER)"
        NewBusiness.Execute(SQL)
        SQL = "INSERT INTO [Bank Balances] ([Opening Bank Balance],[Adjusted Bank Balance]"
        SQL = SQL & ",[Actual Bank Balance],[Closing Bank Balance],[BOY Bank Balance]"
        SQL = SQL & ",[BOY Cash In Hand],[Total New Debits],[Total New Credits]"
        SQL = SQL & ",[Last Reconcilliation Date],[Previous Reconcilliation Date]"
        SQL = SQL & ",[Outstanding],[Protected])"
        ' Jet date literals between # signs are read month first. Format_Date supplies MM/dd/yyyy
        ' with invariant slashes, so the date is stored correctly whatever the Windows regional
        ' settings are.
        SQL = SQL & " VALUES (0,0,0,0,0,0,0,0,#" & Format_Date(Today) & "#"
        SQL = SQL & ",#" & Format_Date(Today) & "#,0,0)"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Builds a database at the current BUS_FILE from the default code file shipped with the
    ''' program. It then closes the progress window that Create_BusDb opened. Start calls this from
    ''' its error handler and then retries opening the database.
    ''' </summary>
    Sub Create_BlankDb()
        CODE_FILE = PROG_PATH & "DAT\FINCODE.DAT"
        Call Create_BusDb()
        frmMessage.Dispose()
    End Sub

    ''' <summary>
    ''' Budgets hold twelve monthly quantity/value pairs per set, type, analysis code and sub code,
    ''' plus totals and closing figures.
    ''' </summary>
    Sub Create_Budgets()
        Dim SQL As String, I As Short, N As String

        Call Update_Status(400)
        SQL = "CREATE TABLE [Budgets] ([Set Number] TEXT (5)"
        SQL = SQL & ",[Type] INTEGER, [Analysis Code] TEXT (4)"
        SQL = SQL & ",[Sub Code] TEXT (3), [Desc] TEXT (32)"
        I = 1
        Do
            ' Str$ puts a leading space before positive numbers, so the columns are named
            ' "Quantity 1" and "Value 1", through to "Quantity 12". Code that reads these columns
            ' by name must include that space.
            N = Str$(I)
            SQL = SQL & ",[Quantity" & N & "] CURRENCY"
            SQL = SQL & ",[Value" & N & "] CURRENCY"
            I = I + 1
        Loop Until I > 12
        SQL = SQL & ",[Total Quantity] CURRENCY, [Total Value] CURRENCY"
        SQL = SQL & ",[Closing Quantity] CURRENCY, [Closing Value] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]"
        SQL = SQL & ",[Type],[Analysis Code],[Sub Code]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Analysis Index] ON [Budgets] ([Type],[Analysis Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Set Index] ON [Budgets] ([Set Number])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Sub Index] ON [Budgets] ([Sub Code])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the budget set table with one default set. Its set number is five spaces and its
    ''' description is "This Year" padded to 32 characters.
    ''' </summary>
    Sub Create_BudgetSets()
        Dim SQL As String

        Call Update_Status(500)
        SQL = "CREATE TABLE [Budget Sets] ([Set Number] TEXT (5)"
        SQL = SQL & ",[Desc] TEXT (32), [BOY Bank Balance] CURRENCY"
        SQL = SQL & ",[BOY Cash in Hand] CURRENCY, [Own Opening Balances] INTEGER"
        SQL = SQL & ",[Own Opening Valuations] INTEGER, [Own Depreciation] INTEGER"
        SQL = SQL & ",[Modified] INTEGER"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"
        NewBusiness.Execute(SQL)
        SQL = "INSERT INTO [Budget Sets] ([Set Number],[Desc],[BOY Bank Balance]"
        SQL = SQL & ",[BOY Cash in Hand],[Own Opening Balances],[Own Opening Valuations]"
        SQL = SQL & ",[Own Depreciation],[Modified])"
        ' The default set's key is five spaces, the same blank value that Create_Params writes
        ' into [Budget Set] and [Budget Set 1]. This makes the new business point at this set.
        SQL = SQL & " VALUES ('" & New String(" ", 5) & "','" & LSet("This Year", 32) & "'"
        SQL = SQL & ",0,0,0,0,0,0)"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the Access file at BUS_FILE, adds every table, and then loads the chart of accounts
    ''' from CODE_FILE. BUS_FILE and CODE_FILE must be set first. CODE_FILE is read sequentially in
    ''' a fixed block order: aggregate codes, payment analysis codes, receipt analysis codes,
    ''' control codes, quantity codes, sub analysis codes, VAT codes, and an optional names block.
    ''' Each block starts with its item count, so the Set_Code calls must stay in this order.
    ''' </summary>
    Sub Create_BusDb()

        Dim Catalog As New ADOX.Catalog
        Dim FileNo As Short

        ' Opens the progress window and stores 2900 as the total that Update_Status divides by.
        ' The last step reported is also 2900, which shows 100%.
        Call Show_Status("Creating Database", APP_NAME, 2900, False)
        'Create the Access Database
        Catalog.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BUS_FILE & _
                        ";Jet OLEDB:Engine Type=5")

        ' The catalog's own connection is closed so that NewBusiness can open the freshly created
        ' file on its own.
        Catalog.ActiveConnection.Close()
        NewBusiness.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BUS_FILE)
        ' All tables are created before any data is loaded. Set_Code, Set_Code1 and Set_Code2 run
        ' UPDATE statements against Special Codes, so that table and its single row must exist
        ' first.
        Try
            Call Create_Aggregate()
            Call Create_Analysis()
            Call Create_Bank()
            Call Create_Budgets()
            Call Create_BudgetSets()
            Call Create_Cash()
            Call Create_CashAndBank()
            Call Create_CashFlow()
            Call Create_Closing()
            Call Create_Controls()
            Call Create_Headings()
            Call Create_Headings2()
            Call Create_Interest()
            Call Create_Misc()
            Call Create_Misc2()
            Call Create_Names()
            Call Create_Opening()
            Call Create_OtherParams()
            Call Create_Params()
            Call Create_ProfitAndLoss()
            Call Create_ProfitAndLossSets()
            Call Create_Quantities()
            Call Create_SpecialCodes()
            Call Create_SubAnalysis()
            Call Create_Transactions()
            Call Create_TransactionAnalysis()
            Call Create_TransactionDetails()
            Call Create_Valuations()
            Call Create_Vat()

            'transfer data from CODE file
            FileNo = FreeFile()
            ' The same FileNo is passed to every Set_Code routine. Each one reads its block from
            ' where the previous one stopped.
            FileOpen(FileNo, CODE_FILE, OpenMode.Input)
            ' Loads aggregate codes and writes four of their codes into Special Codes.
            Call Set_Code(FileNo)

            'aggregate codes and analysis codes
            Call Set_Code1(FileNo, 0)
            Call Update_Status(2900)

            ' Set_Code1 is called with 0 for the payment block and here with 1 for the receipt
            ' block.
            Call Set_Code1(FileNo, 1)
            ' Set_Code2 clears and reloads Control Codes before Get_Controls runs. Get_Controls
            ' needs the control codes in place to fill each aggregate code's Control 1 and Control
            ' 2.
            Call Set_Code2(NewBusiness, FileNo)
            Call Set_Code3(FileNo, "Quantity Codes", 5)
            Call Set_Code3(FileNo, "Sub Analysis Codes", 3)
            Call Set_Code4(FileNo, "Vat Codes")
            Call Get_Controls(NewBusiness)
            ' The names block is optional. Set_Code5 checks for end of file before reading, so a
            ' code file can end after the VAT codes.
            Call Set_Code5(FileNo, "Names")

        Finally
            ' The connection is closed even if a statement fails. The exception still propagates
            ' to the caller after this Finally block runs.
            NewBusiness.Close()
        End Try
        ' This runs only when the Try block finished without an exception.
        FileClose(FileNo)
        Catalog.ActiveConnection = Nothing
        Catalog = Nothing
    End Sub

    ''' <summary>
    ''' Creates the twelve monthly cash values per budget set; the columns are named "Value 1" to
    ''' "Value 12", with the space that Str adds.
    ''' </summary>
    Sub Create_Cash()
        Dim SQL As String

        Call Update_Status(600)
        Dim I As Short

        SQL = "CREATE TABLE [Cash Balances] ([Set Number] TEXT (5)"
        For I = 1 To 12
            SQL = SQL & ",[Value" & Str(I) & "] CURRENCY"
        Next I
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates thirteen groups of five period columns per set, plus beginning-of-year balances and
    ''' totals.
    ''' </summary>
    Sub Create_CashAndBank()
        Dim SQL As String

        Call Update_Status(700)
        Dim I As Short, N As String

        SQL = "CREATE TABLE [Cash And Bank] ([Set Number] INTEGER"
        SQL = SQL & ",[BOY Cash in Hand] CURRENCY, [BOY Bank Balance] CURRENCY"
        ' Thirteen periods are created here, against the twelve in Budgets. Cash Flow and FC
        ' Headings use thirteen and twelve respectively, so loops over these columns must use each
        ' table's own count.
        For I = 1 To 13
            N = Str$(I)
            SQL = SQL & ",[Cash" & N & "] CURRENCY"
            SQL = SQL & ",[Bank" & N & "] CURRENCY"
            SQL = SQL & ",[Net Cash Flow" & N & "] CURRENCY"
            SQL = SQL & ",[Cash In Hand" & N & "] CURRENCY"
            SQL = SQL & ",[Bank Balance" & N & "] CURRENCY"
        Next I
        SQL = SQL & ",[Cash Total] CURRENCY, [Bank Total] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Cash flow rows are keyed down to the flow number within a set, type, analysis code and sub
    ''' code, with thirteen quantity/value pairs and totals.
    ''' </summary>
    Sub Create_CashFlow()
        Dim SQL As String

        Call Update_Status(800)
        Dim I As Short, N As String

        SQL = "CREATE TABLE [Cash Flow] ([Set Number] INTEGER"
        SQL = SQL & ",[Type] INTEGER, [Title] TEXT (10)"
        SQL = SQL & ",[Sequence] INTEGER, [Aggregate Code] TEXT (3)"
        SQL = SQL & ",[Analysis Code] TEXT (4), [Sub Code] TEXT (3)"
        SQL = SQL & ",[Flow Number] INTEGER"
        For I = 1 To 13
            N = Str$(I)
            SQL = SQL & ",[Quantity" & N & "] CURRENCY"
            SQL = SQL & ",[Value" & N & "] CURRENCY"
        Next I
        SQL = SQL & ",[Total Quantity] CURRENCY, [Total Value] CURRENCY"
        SQL = SQL & ",[Overall Quantity] CURRENCY, [Overall Value] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]"
        SQL = SQL & ",[Type],[Analysis Code],[Sub Code],[Flow Number]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Aggregate Index] ON [Cash Flow] ([Aggregate Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Analysis Index] ON [Cash Flow] ([Type],[Analysis Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Sub Index] ON [Cash Flow] ([Sub Code])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Unlike the other Create_ routines, this one does not call Update_Status. The progress bar
    ''' keeps the value set by Create_CashFlow until Create_Controls runs.
    ''' </summary>
    Sub Create_Closing()
        Dim SQL As String

        SQL = "CREATE TABLE [Closing] ([Set Number] TEXT (5)"
        SQL = SQL & ",[Type] INTEGER, [Analysis Code] TEXT (4)"
        SQL = SQL & ",[Sub Code] TEXT (3), [Desc] TEXT (32)"
        SQL = SQL & ",[Closing Quantity] CURRENCY, [Closing Value] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]"
        SQL = SQL & ",[Type],[Analysis Code],[Sub Code]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Analysis Index] ON [Closing] ([Type],[Analysis Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Set Index] ON [Closing] ([Set Number])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Sub Index] ON [Closing] ([Sub Code])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Control codes are the headings that aggregate codes are grouped under. Set_Code2 fills this
    ''' table and Get_Controls links each aggregate code to it.
    ''' </summary>
    Sub Create_Controls()
        Dim SQL As String

        Call Update_Status(900)
        SQL = "CREATE TABLE [Control Codes] ([Code] TEXT (3)"
        SQL = SQL & ",[Desc] TEXT (32)"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(SQL)
    End Sub

    Sub Create_Headings()
        Dim SQL As String

        Call Update_Status(1000)
        Dim I As Short

        SQL = "CREATE TABLE [Headings] ("
        For I = 1 To 4
            SQL = SQL & "[Heading" & Str(I) & "] TEXT (64),"
        Next I
        SQL = SQL & "[Copyright] TEXT (64), [Total Value] CURRENCY)"
        NewBusiness.Execute(SQL)

        SQL = "INSERT INTO [Headings] ("
        For I = 1 To 4
            SQL = SQL & "[Heading" & Str(I) & "],"
        Next I
        SQL = SQL & "[Copyright],[Total Value]) VALUES ("
        For I = 1 To 4
            SQL = SQL & "'" & New String(" ", 64) & "',"
        Next I
        SQL = SQL & "'" & LSet(COPYRIGHT, 64) & "',0)"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the FC Headings table, keyed by set number, holding a title and twelve headings
    ''' named "Heading 1" to "Heading 12".
    ''' </summary>
    Sub Create_Headings2()
        Dim SQL As String

        Call Update_Status(1100)
        Dim I As Short

        SQL = "CREATE TABLE [FC Headings] ([Set Number] INTEGER"
        SQL = SQL & ",[Title] TEXT (64)"
        For I = 1 To 12
            SQL = SQL & ",[Heading" & Str(I) & "] TEXT (64)"
        Next I
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the interest code table and fills it with twelve rows.
    ''' </summary>
    Sub Create_Interest()

        Dim SQL As String

        Call Update_Status(1200)
        Dim I As Short
        SQL = "CREATE TABLE [Interest Codes] ([Code] INTEGER, [Desc] TEXT (32)"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(SQL)

        ' The codes run from 1 to 12. Each row's description is set from the literal 10.
        For I = 1 To 12
            SQL = "INSERT INTO [Interest Codes] ([Code],[Desc])"
            SQL = SQL & " VALUES (" & I & ",10)"
            NewBusiness.Execute(SQL)
        Next I
    End Sub

    ''' <summary>
    ''' Creates one row of counters for each of the three year slots 0, 1 and 2. The row is keyed by
    ''' [Year], so a later INSERT for one of these years would fail on the primary key.
    ''' </summary>
    Sub Create_Misc()
        Dim SQL As String

        Call Update_Status(1300)
        Dim I As Short
        SQL = "CREATE TABLE [Control Values] ([Year] INTEGER, [No of Payments] INTEGER"
        SQL = SQL & ",[No of Receipts] INTEGER, [Debits Recon To] INTEGER"
        SQL = SQL & ",[Credits Recon To] INTEGER, [Debits in Recon] INTEGER"
        SQL = SQL & ",[Credits in Recon] INTEGER, [Debits Vat To] INTEGER"
        SQL = SQL & ",[Credits Vat To] INTEGER, [Last Period in Recon] INTEGER"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Year]))"
        NewBusiness.Execute(SQL)

        'default values
        For I = 0 To 2
            ' Every counter starts at zero. Later code updates these rows; it does not insert
            ' them.
            SQL = "INSERT INTO [Control Values] ([Year],[No of Payments],[No of Receipts]"
            SQL = SQL & ",[Debits Recon To],[Credits Recon To]"
            SQL = SQL & ",[Debits in Recon],[Credits in Recon]"
            SQL = SQL & ",[Debits Vat To],[Credits Vat To]"
            SQL = SQL & ",[Last Period in Recon])"
            SQL = SQL & " VALUES (" & I & ",0,0,0,0,0,0,0,0,0)"
            NewBusiness.Execute(SQL)
        Next I
    End Sub

    ''' <summary>
    ''' Creates the single-key table of miscellaneous set totals. It has two copies, suffixes " 1"
    ''' and " 2", of each beginning/end-of-year figure, plus one non-farming figure.
    ''' </summary>
    Sub Create_Misc2()
        Dim SQL As String

        Call Update_Status(1400)
        Dim I As Short, N As String

        SQL = "CREATE TABLE [Misc Values] ([Set Number] INTEGER"
        SQL = SQL & ",[Trading Payments] CURRENCY, [Trading Receipts] CURRENCY"
        SQL = SQL & ",[Trading Creditors] CURRENCY, [Trading Debtors] CURRENCY"
        SQL = SQL & ",[Payments In Advance Actioned] CURRENCY, [Receipts in Advance Actioned] CURRENCY"
        For I = 1 To 2
            N = Str$(I)
            SQL = SQL & ",[Creditors BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Debtors BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Creditors EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Debtors EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Payments In Advance BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Payments In Advance EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Receipts In Advance BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Receipts In Advance EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Net Profit EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Valuations BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Valuations EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Bank Overdraft BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Bank Overdraft EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Cash In Hand BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Cash In Hand EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Cash In Bank BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Cash In Bank EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Liabilities BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Liabilities EOY" & N & "] CURRENCY"
            SQL = SQL & ",[Assets BOY" & N & "] CURRENCY"
            SQL = SQL & ",[Assets EOY" & N & "] CURRENCY"
        Next I
        SQL = SQL & ",[Non Farming] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the Names table. [Code] is the 32-character unique key and [Ref] is the number that
    ''' transactions store in [Name]. Set_Code5 fills [Ref] starting from 0.
    ''' </summary>
    Sub Create_Names()
        Dim SQL As String
        Call Update_Status(1500)
        Dim I As Short

        SQL = "CREATE TABLE [Names] ([Code] TEXT (32), [Ref] INTEGER"
        For I = 1 To 4
            SQL = SQL & ",[Address" & Str(I) & "] TEXT (32)"
        Next I
        SQL = SQL & ",[Tel Number] TEXT (20), [Fax Number] TEXT (20)"
        SQL = SQL & ",[Type] INTEGER"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Cross Index] ON [Names] ([Ref])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the Opening Balances table, which holds one value per budget set and aggregate code.
    ''' </summary>
    Sub Create_Opening()
        Dim SQL As String

        Call Update_Status(1600)
        SQL = "CREATE TABLE [Opening Balances] ([Set Number] TEXT (5)"
        SQL = SQL & ",[Aggregate Code] TEXT (3), [Desc] TEXT (32)"
        SQL = SQL & ",[Value] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]"
        SQL = SQL & ",[Aggregate Code]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Aggregate Index] ON [Opening Balances] ([Aggregate Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Set Index] ON [Opening Balances] ([Set Number])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates a single-row table for the last non-cheque number, starting at 0, and a blank
    ''' ten-character prefix.
    ''' </summary>
    Sub Create_OtherParams()
        Dim SQL As String

        Call Update_Status(1700)
        SQL = "CREATE TABLE [Other Parameters] ([Last Non Cheque Number] INTEGER"
        SQL = SQL & ",[Non Cheque Prefix] TEXT (10))"
        NewBusiness.Execute(SQL)
        SQL = "INSERT INTO [Other Parameters] ([Last Non Cheque Number]"
        SQL = SQL & ",[Non Cheque Prefix]) VALUES (0,'" & New String(" ", 10) & "')"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the single-row business parameter table that Start, Get_Status, Get_SubStatus and
    ''' Get_Year read. The INSERT below fills blank padded text, today's date and default flags.
    ''' </summary>
    Sub Create_Params()
        Dim SQL As String

        Call Update_Status(1800)
        Dim I As Short
        SQL = "CREATE TABLE [Business Parameters] ([Business Name] TEXT (32)"
        For I = 1 To 4
            SQL = SQL & ",[Address" & Str(I) & "] TEXT (32)"
        Next I
        SQL = SQL & ",[Tel Number] TEXT (20), [Fax Number] TEXT (20)"
        SQL = SQL & ",[Vat Reg Number] TEXT (20), [Password] TEXT (10)"
        SQL = SQL & ",[Year End Date] DATETIME, [Year End Month] INTEGER"
        SQL = SQL & ",[Last Period] INTEGER, [Vat Date] DATETIME"
        SQL = SQL & ",[Vat Type] INTEGER, [Vat Month] INTEGER"
        SQL = SQL & ",[Interest Month] INTEGER, [Interest Period] INTEGER"
        SQL = SQL & ",[Verify Cheque Numbers] INTEGER, [Generate Cheque Numbers] INTEGER"
        SQL = SQL & ",[Last Cheque Number] INTEGER, [Other Descriptions on Reports] INTEGER"
        SQL = SQL & ",[Plant and Machinery Dep Type] INTEGER"
        SQL = SQL & ",[Plant and Machinery Dep Value] CURRENCY"
        SQL = SQL & ",[Buildings Dep Type] INTEGER, [Buildings Dep Value] CURRENCY"
        SQL = SQL & ",[No of Names] INTEGER, [Control Flag] INTEGER"
        SQL = SQL & ",[Progress Flag] INTEGER, [Budget Set] TEXT (5)"
        SQL = SQL & ",[Budget Set 1] TEXT (5), [Version Number] INTEGER)"
        NewBusiness.Execute(SQL)
        SQL = "INSERT INTO [Business Parameters] ([Business Name]"
        For I = 1 To 4
            SQL = SQL & ",[Address" & Str(I) & "]"
        Next I
        SQL = SQL & ",[Tel Number],[Fax Number],[Vat Reg Number]"
        SQL = SQL & ",[Password],[Year End Date],[Year End Month]"
        SQL = SQL & ",[Last Period],[Vat Date],[Vat Type],[Vat Month]"
        SQL = SQL & ",[Interest Month],[Interest Period],[Verify Cheque Numbers]"
        SQL = SQL & ",[Generate Cheque Numbers],[Last Cheque Number]"
        SQL = SQL & ",[Other Descriptions on Reports],[Plant and Machinery Dep Type]"
        SQL = SQL & ",[Plant and Machinery Dep Value]"
        SQL = SQL & ",[Buildings Dep Type],[Buildings Dep Value]"
        SQL = SQL & ",[No of Names],[Control Flag],[Progress Flag],[Budget Set]"
        SQL = SQL & ",[Budget Set 1],[Version Number])"
        SQL = SQL & " VALUES ('" & New String(" ", 32) & "'"
        For I = 1 To 4
            SQL = SQL & ",'" & New String(" ", 32) & "'"
        Next I
        SQL = SQL & ",'" & New String(" ", 20) & "','" & New String(" ", 20) & "'"
        SQL = SQL & ",'" & New String(" ", 20) & "','" & New String(" ", 10) & "'"
        ' The year end starts as today, with its month in [Year End Month]. [Last Period] starts
        ' at 0, so Start leaves NewYearFlag False for a new business.
        SQL = SQL & ",#" & Format_Date(Today) & "#," & Month(Today) & ",0"
        SQL = SQL & ",#" & Format_Date(Today) & "#,0,0,1,1,1,0,0,0,1,0,1,0,0,0,0"
        ' The closing 7 is written to [Version Number]. Start accepts exactly this value; a lower
        ' one runs a conversion program and a higher one offers an update.
        SQL = SQL & ",'" & New String(" ", 5) & "','" & New String(" ", 5) & "',7)"

        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Five repeated column groups hold balances, valuations, purchases and sales per set and
    ''' aggregate code. The groups are named with the Str space, for example "Sales 1".
    ''' </summary>
    Sub Create_ProfitAndLoss()
        Dim SQL As String

        Call Update_Status(1900)
        Dim I As Short, N As String
        SQL = "CREATE TABLE [Profit And Loss] ([Set Number] INTEGER"
        SQL = SQL & ",[Aggregate Code] TEXT (3)"
        ' The column set built in this loop is repeated five times, once for each group suffix 1
        ' to 5.
        For I = 1 To 5
            N = Str$(I)
            SQL = SQL & ",[Opening Balance" & N & "] CURRENCY"
            SQL = SQL & ",[Opening Valuation" & N & "] CURRENCY"
            SQL = SQL & ",[Purchases" & N & "] CURRENCY"
            SQL = SQL & ",[Sales" & N & "] CURRENCY"
            SQL = SQL & ",[Closing Valuation" & N & "] CURRENCY"
            SQL = SQL & ",[Closing Balance" & N & "] CURRENCY"
            SQL = SQL & ",[Valuations" & N & "] INTEGER"
        Next I
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]"
        SQL = SQL & ",[Aggregate Code]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Aggregate Index] ON [Profit And Loss] ([Aggregate Code])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Each P&amp;L set records which columns to show and which budget and comparison sets to use.
    ''' Column 1 to Column 12 hold integer column choices.
    ''' </summary>
    Sub Create_ProfitAndLossSets()
        Dim SQL As String

        Call Update_Status(2000)
        Dim I As Short
        SQL = "CREATE TABLE [Profit And Loss Sets] ([Set Number] INTEGER"
        SQL = SQL & ",[Desc] TEXT (32), [Show Actuals] INTEGER"
        SQL = SQL & ",[Show Budgets] INTEGER, [No of Actuals] INTEGER"
        SQL = SQL & ",[No of Budgets] INTEGER, [Budget Set] TEXT (5)"
        SQL = SQL & ",[Show Comparisons] INTEGER, [Comparison Set] TEXT (5)"
        SQL = SQL & ",[Show Sub Analysis] INTEGER, [Show Quantities] INTEGER"
        SQL = SQL & ",[Calculate Vat] INTEGER, [Calculate Interest] INTEGER"
        SQL = SQL & ",[Date Modified] DATETIME"
        For I = 1 To 12
            SQL = SQL & ",[Column" & Str(I) & "] INTEGER"
        Next I
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Budget Index] ON [Profit And Loss Sets] ([Budget Set])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Comparison Index] ON [Profit And Loss Sets] ([Comparison Set])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the Quantity Codes table, whose keys are five characters long. Set_Code3 pads each
    ''' code to that length.
    ''' </summary>
    Sub Create_Quantities()
        Dim SQL As String

        Call Update_Status(2100)
        SQL = "CREATE TABLE [Quantity Codes] ([Code] TEXT (5), [Desc] TEXT (32)"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Special Codes is a single row that maps each special role to a code. The first twelve
    ''' columns hold four-character analysis codes. The last twelve hold three-character aggregate
    ''' or control codes.
    ''' </summary>
    Sub Create_SpecialCodes()
        Dim SQL As String

        Call Update_Status(2200)
        Dim I As Short

        SQL = "CREATE TABLE [Special Codes] ([Vat Paid] TEXT (4)"
        SQL = SQL & ",[Vat Received] TEXT (4), [Cash From Bank] TEXT (4)"
        SQL = SQL & ",[Cash To Bank] TEXT (4), [Creditors At Start] TEXT (4)"
        SQL = SQL & ",[Debtors At Start] TEXT (4), [Vat To C & E] TEXT (4)"
        SQL = SQL & ",[Vat From C & E] TEXT (4), [Receipts In Advance] TEXT (4)"
        SQL = SQL & ",[Payments In Advance] TEXT (4), [Bank Interest Charged] TEXT (4)"
        SQL = SQL & ",[Bank Interest Received] TEXT (4), [Outputs] TEXT (3)"
        SQL = SQL & ",[Variable Costs] TEXT (3), [Fixed Costs] TEXT (3)"
        SQL = SQL & ",[Private] TEXT (3), [Liabilities] TEXT (3)"
        SQL = SQL & ",[Assets] TEXT (3), [Plant and Machinery] TEXT (3)"
        SQL = SQL & ",[Buildings] TEXT (3), [Plant and Machinery Depreciation] TEXT (3)"
        SQL = SQL & ",[Buildings Depreciation] TEXT (3), [Bank Balance] TEXT (3)"
        SQL = SQL & ",[Cash in Hand] TEXT (3))"
        NewBusiness.Execute(SQL)

        SQL = "INSERT INTO [Special Codes] ([Vat Paid],[Vat Received]"
        SQL = SQL & ",[Cash from Bank],[Cash to Bank],[Creditors at Start]"
        SQL = SQL & ",[Debtors at Start],[Vat to C & E],[Vat from C & E]"
        SQL = SQL & ",[Receipts in Advance],[Payments in Advance]"
        SQL = SQL & ",[Bank Interest Charged],[Bank Interest Received],[Outputs]"
        SQL = SQL & ",[Variable Costs],[Fixed Costs],[Private],[Liabilities]"
        SQL = SQL & ",[Assets],[Plant and Machinery],[Buildings],[Plant and Machinery Depreciation]"
        SQL = SQL & ",[Buildings Depreciation],[Bank Balance],[Cash in Hand])"
        SQL = SQL & " VALUES ("
        ' Writes 24 blank values in column order. Columns 1 to 12 get four spaces and 13 to 24 get
        ' three, matching the TEXT widths above. The last value closes the list with ")" instead
        ' of a comma.
        For I = 1 To 24
            SQL = SQL & "'" & New String(" ", If(I <= 12, 4, 3)) & "'"
            If I < 24 Then SQL = SQL & "," Else SQL = SQL & ")"
        Next I
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the Sub Analysis Codes table, whose keys are three characters long.
    ''' </summary>
    Sub Create_SubAnalysis()
        Dim SQL As String

        Call Update_Status(2300)
        SQL = "CREATE TABLE [Sub Analysis Codes] ([Code] TEXT (3)"
        SQL = SQL & ",[Desc] TEXT (32)"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Transactions are keyed by year, type (payment or receipt) and a running number. The cash,
    ''' bank and contra amounts are held on the row, and the analysis lines are in Transaction
    ''' Analysis.
    ''' </summary>
    Sub Create_Transactions()
        Dim SQL As String

        Call Update_Status(2400)
        SQL = "CREATE TABLE [Transactions] ([Year] INTEGER"
        SQL = SQL & ",[Type] INTEGER, [Transaction Number] INTEGER"
        SQL = SQL & ",[Period] INTEGER, [Date] DATETIME"
        SQL = SQL & ",[Desc] TEXT (32), [Name] INTEGER"
        SQL = SQL & ",[Contra] CURRENCY, [Cash] CURRENCY"
        SQL = SQL & ",[Bank] CURRENCY, [Cheque Number] TEXT (12)"
        SQL = SQL & ",[Main or Contra] TEXT (1), [Contra Number] INTEGER"
        SQL = SQL & ",[Bank Number] INTEGER, [Status] TEXT (1)"
        SQL = SQL & ",[Date Reconcilled] DATETIME"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Year]"
        SQL = SQL & ",[Type],[Transaction Number]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Name Index] ON [Transactions] ([Name])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Cheque Index] ON [Transactions] ([Cheque Number])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the analysis lines of a transaction, which share its Year, Type and Transaction
    ''' Number. They are told apart by Sub Type and Sequence, and the extra index supports fetching
    ''' all lines of one transaction.
    ''' </summary>
    Sub Create_TransactionAnalysis()
        Dim SQL As String

        Call Update_Status(2500)
        SQL = "CREATE TABLE [Transaction Analysis] ([Year] INTEGER"
        SQL = SQL & ",[Type] INTEGER, [Transaction Number] INTEGER"
        SQL = SQL & ",[Sub Type] TEXT (1), [Sequence] INTEGER"
        SQL = SQL & ",[Analysis Code] TEXT (4), [Sub Code] TEXT (3)"
        SQL = SQL & ",[Desc] TEXT (32), [Action Year] INTEGER"
        SQL = SQL & ",[Quantity] CURRENCY, [Value] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Year]"
        SQL = SQL & ",[Type],[Transaction Number],[Sub Type],[Sequence]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Transaction Index] ON [Transaction Analysis] ([Year]"
        SQL = SQL & ",[Type],[Transaction Number])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Analysis Index] ON [Transaction Analysis] ([Type],[Analysis Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Sub Index] ON [Transaction Analysis] ([Sub Code])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates one schedule row per transaction. Twelve groups of period, day, selected and
    ''' activated flags are named with the Str space, for example "Period 1".
    ''' </summary>
    Sub Create_TransactionDetails()
        Dim SQL As String

        Call Update_Status(2600)
        Dim I As Short, N As String

        SQL = "CREATE TABLE [Transaction Details] ([Year] INTEGER"
        SQL = SQL & ",[Type] INTEGER, [Transaction Number] INTEGER"
        SQL = SQL & ",[Starting Date] DATETIME, [Ending Date] DATETIME"
        For I = 1 To 12
            N = Str(I)
            SQL = SQL & ",[Period" & N & "] INTEGER"
            SQL = SQL & ",[Day" & N & "] INTEGER"
            SQL = SQL & ",[Selected" & N & "] INTEGER"
            SQL = SQL & ",[Activated" & N & "] INTEGER"
        Next I
        SQL = SQL & ",[Suspended] INTEGER"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Year]"
        SQL = SQL & ",[Type],[Transaction Number]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Valuation lines are keyed by set, aggregate code, sub code and sequence, so one code can
    ''' carry several numbered lines.
    ''' </summary>
    Sub Create_Valuations()
        Dim SQL As String

        Call Update_Status(2700)
        SQL = "CREATE TABLE [Valuations] ([Set Number] TEXT (5)"
        SQL = SQL & ",[Aggregate Code] TEXT (3), [Sub Code] TEXT (3)"
        SQL = SQL & ",[Sequence] INTEGER, [Desc] TEXT (32)"
        SQL = SQL & ",[Opening Quantity] CURRENCY, [Opening Value] CURRENCY"
        SQL = SQL & ",[Opening Total] CURRENCY, [Closing Quantity] CURRENCY"
        SQL = SQL & ",[Closing Value] CURRENCY, [Closing Total] CURRENCY"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Set Number]"
        SQL = SQL & ",[Aggregate Code],[Sub Code],[Sequence]))"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Aggregate Index] ON [Valuations] ([Aggregate Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Sub Index] ON [Valuations] ([Sub Code])"
        NewBusiness.Execute(SQL)
        SQL = "CREATE INDEX [Set Index] ON [Valuations] ([Set Number])"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Creates the VAT Codes table. Its [Code] is numeric; Set_Code4 fills it from 0 upward in file
    ''' order.
    ''' </summary>
    Sub Create_Vat()
        Dim SQL As String

        Call Update_Status(2800)
        SQL = "CREATE TABLE [Vat Codes] ([Code] INTEGER, [Desc] TEXT (32)"
        SQL = SQL & ",CONSTRAINT [Main Index] PRIMARY KEY ([Code]))"
        NewBusiness.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Removes the folder together with everything inside it.
    ''' </summary>
    Sub Delete_Directory(ByVal Directory As String)
        'delete directory
        My.Computer.FileSystem.DeleteDirectory(Directory, _
            FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Sub

    ''' <summary>
    ''' Deletes permanently, without using the Recycle Bin. A missing file is skipped, and only an
    ''' error raises a dialog.
    ''' </summary>
    Sub Delete_File(ByVal FileName As String)
        If My.Computer.FileSystem.FileExists(FileName) Then _
            My.Computer.FileSystem.DeleteFile(FileName _
            , FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
    End Sub

    ''' <summary>
    ''' Removes one named value under REG_KEY; the key itself is kept. Nothing happens when the key
    ''' is absent.
    ''' </summary>
    Sub Delete_RegistryKey(ByVal strKey As String)
        Dim RegKey As RegistryKey
        RegKey = Registry.CurrentUser.OpenSubKey(REG_KEY, True)
        If RegKey IsNot Nothing Then
            ' The False argument stops DeleteValue from raising an error when the value does not
            ' exist.
            RegKey.DeleteValue(strKey, False)
            RegKey.Close()
        End If
    End Sub

    ''' <summary>
    ''' Owner-draw handler shared by tab controls. Whichever tab raised the event, it redraws every
    ''' tab title, centred and nudged down three pixels. Access-key underlines are shown, so titles
    ''' with "&amp;" display the underline.
    ''' </summary>
    Sub Draw_TabTitles(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs, ByVal TabControl1 As System.Windows.Forms.TabControl)
        Dim I As Short, tr As RectangleF, sfmt As New System.Drawing.StringFormat()
        sfmt.Alignment = StringAlignment.Center
        sfmt.HotkeyPrefix = System.Drawing.Text.HotkeyPrefix.Show
        ' Looping over all tabs, not only e.Index, means one event repaints every title in the
        ' control.
        For I = 0 To TabControl1.TabCount - 1
            tr = TabControl1.GetTabRect(I)
            tr.Y = tr.Y + 3 'offset title slightly to allow room for border
            e.Graphics.DrawString(TabControl1.TabPages(I).Text, e.Font, System.Drawing.Brushes.Black, tr, sfmt)
        Next
    End Sub

    ''' <summary>
    ''' Opens the find dialog centred over the active form, then searches one of two combo boxes
    ''' with List_Seek. When the dialog's own selector is at index 1 the search runs on CBox1;
    ''' otherwise it runs on CBox. The two check boxes pass the whole-word and match-case choices.
    ''' </summary>
    Sub Find_Code(ByVal Title As String, ByVal Prompt As String _
        , ByVal Item1 As String, ByVal Item2 As String, ByRef CBox As ComboBox _
        , ByRef CBox1 As ComboBox, ByVal MaxChars As String)
        frmFind.Text = Title
        frmFind.Label1.Text = Prompt
        frmFind.TextBoxInput.Text = ""
        frmFind.TextBoxInput.MaxLength = MaxChars
        ' Centering uses Form.ActiveForm, so a form must be active when this runs; the dialog is
        ' placed before ShowDialog.
        frmFind.Left = Form.ActiveForm.Left + (Form.ActiveForm.Width _
            - frmFind.Width) / 2
        frmFind.Top = Form.ActiveForm.Top _
            + (Form.ActiveForm.Height - frmFind.Height) / 2
        If frmFind.ShowDialog() = DialogResult.OK Then
            If frmFind.ComboBox1.SelectedIndex = 1 Then
                Call List_Seek(CBox1, frmFind.TextBoxInput.Text _
                        , frmFind.CheckBox1.Checked, frmFind.CheckBox2.Checked)
            Else
                Call List_Seek(CBox, frmFind.TextBoxInput.Text _
                        , frmFind.CheckBox1.Checked, frmFind.CheckBox2.Checked)
            End If
        End If
        frmFind.Dispose()
    End Sub

    ''' <summary>
    ''' Always returns month/day/year with "/" separators whatever the current culture, which is the
    ''' form used inside # date literals in the SQL here.
    ''' </summary>
    Function Format_Date(ByVal Date1 As Date) As String
        Format_Date = Date1.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Opens the aggregate code picker with Item as its starting point. It returns the chosen code,
    ''' or Item unchanged if the dialog is cancelled, padded or cut to three characters.
    ''' </summary>
    Function Get_AggregateCodes(ByVal Item As String, ByVal NoSpecial As Integer) As String
        SelectionString = Item
        If frmAggregateList.ShowDialog() = DialogResult.OK Then
            Item = CStr(frmAggregateList.ListBox1.SelectedItem)
        End If
        frmAggregateList.Dispose()
        ' LSet both pads and truncates, so the result is always exactly three characters, the
        ' width of an aggregate code.
        Return LSet(Item, 3)
    End Function

    ''' <summary>
    ''' Works the same way as Get_AggregateCodes, except that TrType is passed to the list form
    ''' through OtherType and the result is sized to four characters, the width of an analysis code.
    ''' </summary>
    Function Get_AnalysisCodes(ByVal Item As String, ByVal TrType As Integer, ByVal NoSpecial As Integer) As String
        SelectionString = Item
        OtherType = TrType
        If frmAnalysisList.ShowDialog() = DialogResult.OK Then
            Item = CStr(frmAnalysisList.ListBox1.SelectedItem)
        End If
        frmAnalysisList.Dispose()
        Return LSet(Item, 4)
    End Function

    Function Get_AppNumber() As String
        Get_AppNumber = My.Application.Info.Version.ToString
    End Function

    ''' <summary>
    ''' Sets the program folder, help file and registry key from the running assembly's location.
    ''' This must run before any registry call, because every registry helper opens REG_KEY.
    ''' </summary>
    Sub Get_Config()
        Dim Loc As String

        Loc = System.Reflection.Assembly.GetExecutingAssembly.Location()
        ' The cut keeps the final separator, so PROG_PATH always ends with "\" and can be joined
        ' directly to file names.
        PROG_PATH = Left(Loc, InStrRev(Loc, IO.Path.DirectorySeparatorChar))
        HELP_FILE = PROG_PATH & PRODUCT & "data.chm"
        REG_KEY = "Software\\Solrevo\\" & PRODUCT & "data"
    End Sub

    ''' <summary>
    ''' For every aggregate code, fills [Control 1] and [Control 2] from Control Codes through
    ''' Set_Controls and saves the row. A dynamic cursor with optimistic locking lets each row be
    ''' updated in place as the loop goes.
    ''' </summary>
    Sub Get_Controls(ByVal Conn As Connection)
        Dim RS As New Recordset

        RS.Open("SELECT * FROM [Aggregate Codes]", Conn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        Do While Not RS.EOF
            ' Control 1 is looked up with "00" plus the code's first character. For code "310"
            ' this searches for the highest control code not above "003".
            RS.Fields().Item("Control 1").Value() = Set_Controls(Conn _
                    , "00" & Left$(RS.Fields().Item("Code").Value(), 1), "", 0)
            ' Control 2 uses the full aggregate code and the Control 1 just found. For code "310"
            ' it takes the highest control code not above "310", but keeps it only if it starts
            ' with "3", the third character of Control 1.
            RS.Fields().Item("Control 2").Value() = Set_Controls(Conn _
                    , RS.Fields().Item("Code").Value(), RS.Fields().Item("Control 1").Value(), True)
            RS.Update()
            RS.MoveNext()
        Loop
        RS.Close()
        RS = Nothing
    End Sub

    ''' <summary>
    ''' Reads the data folder from the registry. When it is empty, a default is stored. When the
    ''' folder is missing, the setup dialog opens, and cancelling it ends the program. The path is
    ''' then normalised and the data file names are derived from it.
    ''' </summary>
    Sub Get_DataFolder()
        DATA_PATH = Get_RegistryKey("Folder for Data Files")
        ' A blank or missing value is replaced by the default folder, which is also written back
        ' so later runs read it from the registry.
        If Trim$(DATA_PATH) = "" Then
            DATA_PATH = "C:\SOLREVO\FINANCAL32\"
            Call Set_RegistryKey("Folder for Data Files", DATA_PATH)
        End If

        ' The folder is checked only after the default is applied, so a missing default folder
        ' also leads to the setup dialog.
        If My.Computer.FileSystem.DirectoryExists(DATA_PATH) = False Then
            MessageBox.Show("The folder '" & DATA_PATH & "' specified for the Data Files cannot be found.", APP_NAME, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Call Show_Setup(1)
            If CancelFlag Then End
        End If
        ' Add_Slash must run before Get_Names, which joins DATA_PATH directly to "DAT\...".
        Add_Slash(DATA_PATH)
        Call Get_Names()
    End Sub

    ''' <summary>
    ''' The row height is read from the registry but never goes below 22. A missing value gives
    ''' Val("") = 0, so the height is 22.
    ''' </summary>
    Sub Get_Defaults()
        'grid row height
        GridRowHeight = Math.Max(22, Val(Get_RegistryKey("GridRow Height")))
    End Sub

    ''' <summary>
    ''' Returns FileName up to and including its last backslash. It returns "C:\" for an empty name
    ''' or a name with no backslash. For example, "D:\Work\a.mdb" gives "D:\Work\".
    ''' </summary>
    Public Function Get_Folder(ByVal FileName As String) As String
        Dim Pos As Short

        Get_Folder = "C:\"
        If Len(FileName) = 0 Then Exit Function
        ' The search starts from the end of the string and compares characters exactly (binary
        ' comparison).
        Pos = InStrRev(FileName, "\", Len(FileName), CompareMethod.Binary)
        If Pos > 0 Then Get_Folder = Left(FileName, Pos)
    End Function

    ''' <summary>
    ''' Shows the one-line input dialog and returns the text padded or cut to MaxChars. On cancel it
    ''' returns MaxChars spaces, so callers test with Trim, not with "".
    ''' </summary>
    Function Get_Input(ByVal Title As String, ByVal Header As String _
                       , ByVal Prompt As String, ByVal MaxChars As Short _
                       , ByVal Password As String) As String

        frmInput.Text = Title
        frmInput.Label1.Text = Header
        frmInput.Label2.Text = Prompt
        frmInput.TextBoxInput.Text = ""
        frmInput.TextBoxInput.MaxLength = MaxChars
        ' In password mode the typed text is masked and the stored password is handed to the
        ' dialog's TextBoxPassword field. The dialog is then not re-centred, because Start calls
        ' this before the menu form is active.
        If Password <> "" Then
            frmInput.TextBoxInput.PasswordChar = "*"
            frmInput.TextBoxPassword.Text = Password
        Else
            frmInput.Left = Form.ActiveForm.Left + (Form.ActiveForm.Width - frmInput.Width) / 2
            frmInput.Top = Form.ActiveForm.Top + (Form.ActiveForm.Height - frmInput.Height) / 2
        End If
        ' LSet gives a result of exactly MaxChars characters, matching the fixed text widths used
        ' in the database.
        If frmInput.ShowDialog() = DialogResult.OK Then
            Get_Input = LSet(frmInput.TextBoxInput.Text, MaxChars)
        Else
            Get_Input = Space(MaxChars)
        End If
        frmInput.Dispose()
    End Function

    ''' <summary>
    ''' Derives the driver, log and names file paths under DATA_PATH. DATA_PATH must already end
    ''' with a backslash. If the backup log file does not exist yet, it is created with a starting
    ''' value of 0.
    ''' </summary>
    Sub Get_Names()

        DRVR_FILE = DATA_PATH & "DAT\FINDRVR.DAT"
        LOG_FILE = DATA_PATH & "DAT\FINBACKUP.LOG"
        ' Update_Log opens the file for Output, which creates it.
        If Dir(LOG_FILE) = "" Then Call Update_Log(0)
        NAMES_FILE = DATA_PATH & "DAT\FINNAMES.DAT"
    End Sub

    ''' <summary>
    ''' Formats period X of year Y, using "MMMM yyyy" when Fmt is empty.
    ''' </summary>
    Function Get_Period(ByVal X As Short, ByVal Y As Short, ByVal Fmt As String) As String
        If Fmt = "" Then Fmt = "MMMM yyyy"
        ' Periods past 12 roll into following years: X=14 with Y=5 becomes X=2 with Y=6, and X=25
        ' becomes X=1 with Y+2.
        Do While X > 12
            X = X - 12
            Y = Y + 1
        Loop
        Return Format(CDate(ToStr(X) & "/" & ToStr(X) & "/" & ToStr(Y)), Fmt)
    End Function

    ''' <summary>
    ''' Reads one value under HKEY_CURRENT_USER\REG_KEY. It returns "" when the key or the value is
    ''' missing, so callers treat empty and absent the same.
    ''' </summary>
    Public Function Get_RegistryKey(ByVal strKey As String) As String
        Dim RegKey As RegistryKey

        Get_RegistryKey = ""
        RegKey = Registry.CurrentUser.OpenSubKey(REG_KEY, False)
        If RegKey IsNot Nothing Then
            Get_RegistryKey = RegKey.GetValue(strKey, "")
            RegKey.Close()
        End If
    End Function

    ''' <summary>
    ''' Returns [Control Flag] from the first row of Business Parameters, which is the single row
    ''' Create_Params inserts. Reset_Status writes the same field.
    ''' </summary>
    Function Get_Status() As Short
        Dim Business_Rec As New Recordset

        Business_Rec.Open("SELECT * FROM [Business Parameters]", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        Get_Status = Business_Rec.Fields("Control Flag").Value
        Business_Rec.Close()
        Business_Rec = Nothing
    End Function

    ''' <summary>
    ''' Works the same way as Get_AggregateCodes, but with the sub code list; the result is sized to
    ''' three characters.
    ''' </summary>
    Function Get_SubCodes(ByVal Item As String) As String
        SelectionString = Item
        If frmSubCodesList.ShowDialog() = DialogResult.OK Then
            Item = CStr(frmSubCodesList.ListBox1.SelectedItem)
        End If
        frmSubCodesList.Dispose()
        Return LSet(Item, 3)
    End Function

    ''' <summary>
    ''' Returns [Progress Flag] and, as a side effect, loads the current budget set into SetNumber
    ''' and the comparison set into SetNo. Reset_SubStatus writes all three fields back.
    ''' </summary>
    Function Get_SubStatus() As Short
        Dim Business_Rec As New Recordset

        Business_Rec.Open("SELECT * FROM [Business Parameters]", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        SetNumber = Business_Rec.Fields("Budget Set").Value
        SetNo = Business_Rec.Fields("Budget Set 1").Value
        Get_SubStatus = Business_Rec.Fields("Progress Flag").Value
        Business_Rec.Close()
        Business_Rec = Nothing
    End Function

    ''' <summary>
    ''' Returns the first TEMP_PATH\&lt;X&gt;&lt;n&gt;.MDB name that does not exist, counting n up
    ''' from 0. For example, with REP0.MDB and REP1.MDB present, X="REP" gives REP2.MDB. The file is
    ''' not created here, so the name is only free when this returns.
    ''' </summary>
    Function Get_TempFile(ByVal X As String) As String
        Dim Number As Short, Key As Boolean

        'find non existent temporary file
        Number = 0
        Key = False
        Do Until Key
            Get_TempFile = TEMP_PATH & X & ToStr(Number) & ".MDB"
            If Dir(Get_TempFile) = "" Then
                Key = True
            Else
                Number = Number + 1
            End If
        Loop
    End Function

    ''' <summary>
    ''' Sets TEMP_PATH to the user's temporary folder with a trailing backslash. Get_TempFile and
    ''' CleanUp_Files depend on that backslash.
    ''' </summary>
    Sub Get_TempFolder()
        TEMP_PATH = My.Computer.FileSystem.SpecialDirectories.Temp()
        Call Add_Slash(TEMP_PATH)
    End Sub

    ''' <summary>
    ''' Builds the "Accounting Year" caption from the stored year end. With [Year End Month] 12 only
    ''' the following year is shown. Otherwise the year-end year and the following year are shown,
    ''' so a year end in year Y month 3 gives "Y - Y+1".
    ''' </summary>
    Function Get_Year() As String
        Dim strMonth As String
        Dim Business_Rec As New Recordset

        Business_Rec.Open("SELECT * FROM [Business Parameters]", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        ' A December year end gives an empty strMonth, so only the DateAdd year is shown.
        If Business_Rec.Fields("Year End Month").Value <> 12 Then
            strMonth = Format(Business_Rec.Fields("Year End Date").Value, "yyyy") & " - "
        Else
            strMonth = ""
        End If
        Get_Year = "Accounting Year : " & strMonth & Format(DateAdd("yyyy", 1, Business_Rec.Fields("Year End Date").Value), "yyyy")
        Business_Rec.Close()
        Business_Rec = Nothing
    End Function

    ''' <summary>
    ''' Asks for confirmation, then removes the current row. It returns True only if a row was
    ''' removed. Rows cannot be removed when the grid holds only its new-row placeholder, or when
    ''' the current row is that placeholder.
    ''' </summary>
    Function Grid_Delete(ByRef DataGridView1 As DataGridView, ByVal Item As String, ByVal Title As String) As Boolean
        Grid_Delete = False
        ' When AllowUserToAddRows is on, the last row is the empty new-row line, so at least two
        ' rows are needed for a real row to exist.
        If DataGridView1.RowCount > If(DataGridView1.AllowUserToAddRows, 1, 0) Then
            If DataGridView1.CurrentRow.IsNewRow = False Then
                If MessageBox.Show("Please confirm the deletion of this " & Item & " ?", Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                    Grid_Delete = True
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Grid_Delete on a grid bound to a BindingSource: Mono's grid takes the line off the screen
    ''' only, so the line is deleted from its list here and the grid bound again.
    ''' </summary>
    Function Grid_DeleteLine(ByVal DataGridView1 As DataGridView, ByVal Title As String) As Boolean
        Dim Source As BindingSource = DataGridView1.DataSource
        ' The current item is captured before Grid_Delete removes the grid row. After removal the
        ' BindingSource position may point at a different line.
        Dim Line As Object = Source.Current

        Grid_DeleteLine = Grid_Delete(DataGridView1, "Line", Title)
        If Grid_DeleteLine Then
            ' List-change events are paused while the row is deleted so that the grid does not
            ' react halfway. ResetBindings then refreshes it once.
            Source.RaiseListChangedEvents = False
            Line.Delete()
            Source.RaiseListChangedEvents = True
            Source.ResetBindings(False)
        End If
    End Function

    ''' <summary>
    ''' Moves the current cell to column StartCol of the last row, the new-row line, so typing
    ''' starts a new entry. It does nothing when the grid has only that line or is already on it.
    ''' </summary>
    Sub Grid_New(ByRef DataGridView1 As DataGridView, ByVal StartCol As Short)
        If DataGridView1.RowCount > 1 Then
            If DataGridView1.CurrentRow.IsNewRow = False Then
                DataGridView1.CurrentCell = DataGridView1.Item(StartCol, DataGridView1.RowCount - 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds a line to a grid that shows no new-row line of its own, with the current cell on its
    ''' first column. The line goes straight into the table: Mono shows a line committed from the
    ''' grid's new-row line, or from AddNew, twice.
    ''' </summary>
    Sub Grid_AddNew(ByVal DataGridView1 As DataGridView)
        ' This assumes the grid is bound through a BindingSource over a DataView; a different
        ' binding fails the casts.
        Dim Table As DataTable = CType(CType(DataGridView1.DataSource, BindingSource).List, DataView).Table

        ' Pending edits are committed, and blank new lines are dropped, before the new line is
        ' added. This keeps repeated clicks from piling up empty rows.
        Grid_EndEdit(DataGridView1)
        Table.Rows.Add(Table.NewRow())
        DataGridView1.CurrentCell = DataGridView1.Item(0, DataGridView1.RowCount - 1)
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Commits the lines typed into a grid, and leaves out the new ones whose code (the first
    ''' column) was never typed.
    ''' </summary>
    Sub Grid_EndEdit(ByVal DataGridView1 As DataGridView)
        Dim Source As BindingSource = DataGridView1.DataSource

        ' The grid edit and then the BindingSource edit are committed. The order matters, so the
        ' typed cell value reaches the DataRow before the blank-code search runs.
        DataGridView1.EndEdit()
        Source.EndEdit()
        ' Only rows in the Added state are checked, so existing rows whose code was blanked are
        ' kept. New rows with a null or all-space first column are deleted.
        For Each Row As DataRow In CType(Source.List, DataView).Table.Select("ISNULL(TRIM([" & DataGridView1.Columns(0).DataPropertyName & "]), '') = ''", "", DataViewRowState.Added)
            Row.Delete()
        Next
    End Sub

    ''' <summary>
    ''' Moves down one row in the same column, doing nothing on the last row or when there is no
    ''' current cell. Grid_Previous mirrors this upward.
    ''' </summary>
    Sub Grid_Next(ByRef DataGridView1 As DataGridView)
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        If DataGridView1.CurrentCell.RowIndex < DataGridView1.RowCount - 1 Then
            DataGridView1.CurrentCell = DataGridView1.Item(DataGridView1.CurrentCell.ColumnIndex, DataGridView1.CurrentCell.RowIndex + 1)
        End If
    End Sub

    Sub Grid_Previous(ByRef DataGridView1 As DataGridView)
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        If DataGridView1.CurrentCell.RowIndex > 0 Then
            DataGridView1.CurrentCell = DataGridView1.Item(DataGridView1.CurrentCell.ColumnIndex, DataGridView1.CurrentCell.RowIndex - 1)
        End If
    End Sub

    Sub Grid_SetValue(ByRef DataGridView1 As DataGridView, ByVal I As Short)
        If IsDBNull(DataGridView1.CurrentCell.Value) Then DataGridView1.CurrentCell.Value = ""
        DataGridView1.CurrentCell.Value = LSet(DataGridView1.CurrentCell.Value, I)
    End Sub

    ''' <summary>
    ''' Opens DB_FILE and reports whether Table1 has a column named Field1. The check fills a
    ''' DataTable with the whole table, so on a large table every row is read.
    ''' </summary>
    Function IsColumn_Present(ByVal Table1 As String, ByVal Field1 As String, ByVal DB_FILE As String) As Boolean
        Dim Connection1 As New System.Data.OleDb.OleDbConnection _
            ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DB_FILE)
        Dim DataTable1 As New DataTable
        Dim DataAdapter1 As New System.Data.OleDb.OleDbDataAdapter _
            ("SELECT * FROM [" & Table1 & "]", Connection1)
        Dim ColNumber As Short

        Connection1.Open()
        ' The column list comes from the filled DataTable's schema. IndexOf returns -1 when the
        ' column is not found.
        DataAdapter1.Fill(DataTable1)
        ColNumber = DataTable1.Columns.IndexOf(Field1)
        DataTable1.Dispose()
        Connection1.Close()
        Connection1.Dispose()
        Return ColNumber >= 0
    End Function

    ''' <summary>
    ''' Asks the Jet schema for the table named Table1. It returns True when at least one row
    ''' matches.
    ''' </summary>
    Function IsTable_Present(ByVal Table1 As String, ByVal DB_FILE As String) As Boolean
        Dim Criteria() As String
        ' The restriction order for the "Tables" schema is catalog, schema, table name, table
        ' type; only the name is filtered.
        Criteria = {Nothing, Nothing, Table1, Nothing}
        Dim Connection1 As New System.Data.OleDb.OleDbConnection _
            ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DB_FILE)
        Connection1.Open()
        Dim DataTable1 As DataTable = Connection1.GetSchema("Tables", Criteria)
        IsTable_Present = DataTable1.Rows.Count > 0
        DataTable1.Dispose()
        Connection1.Close()
        Connection1.Dispose()
    End Function

    ''' <summary>
    ''' Checks that Text1 holds a day that exists in month MonthNo. It shows an error next to the
    ''' box when it does not, using the box's Tag as the field name.
    ''' </summary>
    Function IsValid_Day(ByVal ErrorProvider1 As ErrorProvider, ByVal Text1 As TextBox, ByVal MonthNo As Short) As Boolean
        IsValid_Day = True
        ' The fixed year 2003 is not a leap year, so day 29 of month 2 is rejected. IsDate reads
        ' the string in the current culture's date order.
        If IsDate(Text1.Text & "/" & ToStr(MonthNo) & "/2003") = False Then
            ErrorProvider1.SetError(Text1, "Please enter the " & Text1.Tag)
            IsValid_Day = False
        End If
    End Function

    ''' <summary>
    ''' Accepts anything IsNumeric accepts, and shows the Tag-named error next to the box otherwise.
    ''' </summary>
    Function IsValid_Number(ByVal ErrorProvider1 As ErrorProvider, ByVal Text1 As TextBox) As Boolean
        IsValid_Number = True
        If IsNumeric(Text1.Text) = False Then
            ErrorProvider1.SetError(Text1, "Please enter the " & Text1.Tag)
            IsValid_Number = False
        End If
    End Function

    ''' <summary>
    ''' Selects the first item whose characters from StartPos, for SearchLength characters, equal
    ''' SearchString, ignoring case. When there is no match it selects item 0.
    ''' </summary>
    Sub List_Exact(ByRef CBox As ComboBox, ByVal SearchString As String _
            , ByVal StartPos As Short, ByVal SearchLength As Short)
        Dim I As Short

        For I = 0 To CBox.Items.Count - 1
            If UCase(Mid$(CBox.Items(I).ToString, StartPos, SearchLength)) = UCase(SearchString) Then
                CBox.SelectedIndex = I
                Exit Sub
            End If
        Next I
        ' This fallback assumes the list is not empty; an empty combo box cannot take index 0.
        CBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Moves the selection one item down, stopping at the last item, and gives the box focus.
    ''' List_Previous mirrors this upward.
    ''' </summary>
    Sub List_Next(ByRef CBox As ComboBox)
        If CBox.SelectedIndex < CBox.Items.Count - 1 Then CBox.SelectedIndex = CBox.SelectedIndex + 1
        CBox.Focus()
    End Sub

    Sub List_Previous(ByRef CBox As ComboBox)
        If CBox.SelectedIndex > 0 Then CBox.SelectedIndex = CBox.SelectedIndex - 1
        CBox.Focus()
    End Sub

    ''' <summary>
    ''' Finds and selects an item in CBox.
    ''' </summary>
    Sub List_Seek(ByRef CBox As ComboBox, ByVal SearchString As String _
        , ByVal WholeWord As Boolean, ByVal MatchCase As Boolean)
        Dim I As Short

        For I = 0 To CBox.Items.Count - 1
            If WholeWord = True Then
                ' In whole-word mode the first item that sorts at or after the search text is
                ' chosen, ignoring case. On a list sorted by code, searching "3" lands on the
                ' first item starting with "3" or later.
                If UCase(CBox.Items(I)) >= UCase(SearchString) Then
                    CBox.SelectedIndex = I
                    Exit Sub
                End If
            Else
                ' Otherwise any item containing the text matches. CompareMethod.Text ignores case
                ' unless MatchCase is set.
                If InStr(1, CBox.Items(I).ToString _
                , SearchString, If(MatchCase, CompareMethod.Binary, CompareMethod.Text)) Then
                    CBox.SelectedIndex = I
                    Exit Sub
                End If
            End If
        Next I
        CBox.SelectedIndex = I - 1
    End Sub

    ''' <summary>
    ''' Selects item 1 when there is more than one item, skipping item 0; otherwise it selects item
    ''' 0.
    ''' </summary>
    Sub List_Set(ByRef CBox As ComboBox)
        If CBox.Items.Count > 1 Then CBox.SelectedIndex = 1 Else CBox.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' Pads on the left to N characters, for example Lpad("42", 5) gives "   42". A longer string
    ''' keeps only its rightmost N characters, so Lpad("123456", 4) gives "3456".
    ''' </summary>
    Function Lpad(ByVal X As String, ByVal N As Short) As String
        'right justify X
        Lpad = Right(Space(N) & X, N)
    End Function

    ''' <summary>
    ''' Creates the folder only when it does not already exist.
    ''' </summary>
    Sub Make_Directory(ByVal DirectoryName As String)
        If My.Computer.FileSystem.DirectoryExists(DirectoryName) = False Then
            My.Computer.FileSystem.CreateDirectory(DirectoryName)
        End If
    End Sub

    ''' <summary>
    ''' Creates business number (current count + 1). It reads the count from DRVR_FILE, asks for
    ''' confirmation and a template, creates folder BUS&lt;n&gt; and its database, and writes a
    ''' blank name record. It then opens the business for the parameters dialog and finally stores
    ''' the new count. CancelFlag stays True unless the template dialog returns OK.
    ''' </summary>
    Sub New_Business()
        Dim N As String, FileNo As Short
        Dim MyMessage As String

        ' Set first so that any exit path other than a completed creation reports cancellation to
        ' the caller.
        CancelFlag = True
        FileNo = FreeFile()
        ' DRVR_FILE holds the business count written by Check_DataFiles or by the last
        ' New_Business.
        FileOpen(FileNo, DRVR_FILE, OpenMode.Input)
        Input(FileNo, BusNum)
        FileClose(FileNo)

        MyMessage = "Please confirm that you wish to create a new Business" _
                    & Str(BusNum + 1) & " ?"
        If MessageBox.Show(MyMessage, APP_NAME, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            If frmSelectTemplate.ShowDialog() = DialogResult.OK Then
                CancelFlag = False
                BusNum = BusNum + 1
                No = BusNum
                BusName = Space(32)
                BusStr = ToStr(BusNum)
                ' Make_Directory does nothing if BUS<n> already exists, so the folder may already
                ' be present.
                N = DATA_PATH & "BUS" & BusStr
                Make_Directory(N)
                BUS_FILE = DATA_PATH & "BUS" & BusStr & "\" & "FINANCAL.MDB"
                Call Create_BusDb()
                'write the business name to names file
                FileOpen(FileNo, NAMES_FILE, OpenMode.Random, , , 32)
                ' Record BusNum of NAMES_FILE is written with BusName, which was reset to 32
                ' spaces above, so the new business has a blank name entry.
                FilePut(FileNo, BusName, BusNum, True)
                FileClose(FileNo)
                frmMessage.Dispose()

                'open new business
                cn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BUS_FILE)
                ' cn is opened only for the duration of this dialog and closed again before the
                ' count is saved.
                frmParameters.ShowDialog()
                frmParameters.Dispose()
                cn.Close()

                'update DRVR file
                FileOpen(FileNo, DRVR_FILE, OpenMode.Output)
                ' The count is written only after the database and name record exist. A failure
                ' earlier leaves DRVR_FILE at the old count.
                PrintLine(FileNo, BusNum)
                FileClose(FileNo)
            End If
            frmSelectTemplate.Dispose()
        End If
        ' With no business existing and none created, the program ends.
        If BusNum = 0 Then End
    End Sub

    ''' <summary>
    ''' NumericBox is late-bound, so any control with a Select(start, length) method and a Value
    ''' property works. The whole length of the value's text is selected.
    ''' </summary>
    Sub NumericBox_SelectAll(ByVal NumericBox As Object)
        NumericBox.Select(0, Len(NumericBox.Value))
    End Sub

    ''' <summary>
    ''' Re-imports only the control codes from a chosen template into the open business. It then
    ''' recomputes every aggregate code's Control 1 and Control 2 through cn. Earlier blocks of the
    ''' code file are read and discarded so the file position reaches the control code block.
    ''' </summary>
    Sub Reset_Controls()
        Dim FileNo As Short, I As Short, J As Short, K As Short, CodArray() As String
        ReDim CodArray(7)

        'reset chart of accounts from code file
        If frmSelectTemplate.ShowDialog() = DialogResult.OK Then
            FileNo = FreeFile()
            FileOpen(FileNo, CODE_FILE, OpenMode.Input)
            Dim MyNum As Short
            Input(FileNo, MyNum)
            ' Skips the aggregate code block, which is a count followed by four fields per code,
            ' the same layout Set_Code reads.
            For J = 1 To MyNum
                For I = 1 To 4
                    Input(FileNo, CodArray(I))
                Next I
            Next J

            ' Skips the payment and receipt analysis blocks. Each is a count followed by seven
            ' fields per code, as Set_Code1 reads them.
            For J = 1 To 2
                Input(FileNo, MyNum)
                For I = 1 To MyNum
                    For K = 1 To 7
                        Input(FileNo, CodArray(K))
                    Next K
                Next I
            Next J
            ' Set_Code2 and Get_Controls are given cn here, not NewBusiness, so they update the
            ' open business.
            Call Set_Code2(cn, FileNo)
            Call Get_Controls(cn)
            FileClose(FileNo)
        End If
        frmSelectTemplate.Dispose()
    End Sub

    ''' <summary>
    ''' Stores Status in [Control Flag] of every Business Parameters row, which is the single row
    ''' created by Create_Params. Get_Status reads it back.
    ''' </summary>
    Sub Reset_Status(ByVal Status As Short)
        Dim SQL As String
        SQL = "UPDATE [Business Parameters] SET [Control Flag] = " & Status
        cn.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Stores the progress flag and the budget and comparison set numbers. The set numbers are
    ''' padded to five characters and quote-escaped, the form in which Get_SubStatus reads them
    ''' back.
    ''' </summary>
    Sub Reset_SubStatus(ByVal Status As Short, ByVal BudgetSet As String, ByVal ComparisonSet As String)
        Dim SQL As String
        SQL = "UPDATE [Business Parameters] SET [Progress Flag] = " & Status
        SQL = SQL & ",[Budget Set] = '" & Sql_Text(LSet(BudgetSet, 5)) & "'"
        SQL = SQL & ",[Budget Set 1] = '" & Sql_Text(LSet(ComparisonSet, 5)) & "'"
        cn.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Offers to run the conversion program for data at version I. It launches FIN&lt;I+1&gt;.EXE
    ''' beside the program; for example, version 5 data starts FIN6.EXE. The program always ends
    ''' afterwards, whether the user agreed or not.
    ''' </summary>
    Sub Run_Conversion(ByVal I As Short)
        CancelFlag = True
        If MessageBox.Show("Your data needs converted to the latest format. Do you wish to " _
                & "continue ?", APP_NAME, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Shell starts the converter and does not wait for it. The End below then closes this
            ' program so the data files are free.
            If My.Computer.FileSystem.FileExists(PROG_PATH & "FIN" & ToStr(I + 1) & ".EXE") Then
                Call Shell(PROG_PATH & "FIN" & ToStr(I + 1) & ".EXE", AppWinStyle.NormalFocus)
            Else
                MessageBox.Show("The conversion program FIN" & ToStr(I + 1) & " was not found. Please contact SolreVo for Assistance.", APP_NAME, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End If
        End
    End Sub

    ''' <summary>
    ''' Starts &lt;ProgramName&gt;.exe from FolderName, which sits beside the program's folder under
    ''' the same parent. Errors are reported in a message box. An empty FolderName means the parent
    ''' folder itself.
    ''' </summary>
    Sub Run_Program(ByVal ProgramName As String, ByVal FolderName As String)
        Dim Pos As Short, ProgramFile As String

        ProgramFile = Left$(PROG_PATH, Len(PROG_PATH) - 1)
        Pos = InStrRev(ProgramFile, "\")
        If Pos > 0 Then
            ' A backslash is added only to a non-empty folder name. An empty name is joined as is,
            ' so the path does not get a double backslash.
            If Trim$(FolderName) <> "" Then Call Add_Slash(FolderName)
            ProgramFile = Left$(PROG_PATH, Pos) & FolderName & ProgramName & ".exe"
            If My.Computer.FileSystem.FileExists(ProgramFile) Then
                Try
                    ' The path is quoted so that folder names containing spaces are passed whole.
                    System.Diagnostics.Process.Start("""" & ProgramFile & """")
                Catch ex As Exception
                    MessageBox.Show("The program " & ProgramName & _
                            "  was unable to Start. Please contact SolreVo for Assistance.", APP_NAME, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End Try
            Else
                MessageBox.Show("The program " & ProgramName & _
                        " was not found. Please contact SolreVo for Assistance.", APP_NAME, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called when the data's version is newer than this program. It closes the business,
    ''' optionally opens the update download dialog, and then always ends the program.
    ''' </summary>
    Sub Run_Upgrade()
        cn.Close()
        If MessageBox.Show("This Program is older than the Data. " _
            & "Do you wish to check for an update ?", APP_NAME, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            frmDownloadUpdate.ShowDialog()
            frmDownloadUpdate.Dispose()
        End If
        End
    End Sub

    ''' <summary>
    ''' Reads the aggregate code block from FileNo, which is a count followed by four fields per
    ''' code (code, description, VAT code, protected flag). It inserts each code with blank control
    ''' and depreciation fields. Codes 2 to 5 in file order are also stored in Special Codes.
    ''' </summary>
    Sub Set_Code(ByVal FileNo As Short)
        Dim I As Short, J As Short, NoOfItems As Short, Action As String, CodArray(4) As String

        'aggregate codes
        Input(FileNo, NoOfItems)
        For I = 1 To NoOfItems
            For J = 1 To 4
                Input(FileNo, CodArray(J))
            Next J
            Action = "INSERT INTO [Aggregate Codes] ([Code],[Desc]"
            Action = Action & ",[Vat Code],[Protected],[Control 1],[Control 2],[Closing Value]"
            Action = Action & ",[Depreciation Type],[Depreciation Value],[Depreciation Code])"
            ' The text is passed through Sql_Text so quotes in descriptions do not break the
            ' statement. Numeric fields go through Val, so a non-numeric entry becomes 0.
            Action = Action & " VALUES ('" & Sql_Text(LSet(CodArray(1), 4)) & "','" & Sql_Text(LSet(CodArray(2), 32)) & "'"
            Action = Action & "," & Val(CodArray(3)) & "," & Val(CodArray(4))
            Action = Action & ",'" & Space(4) & "','" & Space(4) & "',0,0,0,'" & Space(4) & "')"
            NewBusiness.Execute(Action)
            ' The position in the file decides the role: item 2 is plant depreciation, 3 buildings
            ' depreciation, 4 bank balance and 5 cash in hand. Item 1 and items after 5 get no
            ' special role.
            Select Case I
                Case 2
                    Action = "Plant and Machinery Depreciation"
                Case 3
                    Action = "Buildings Depreciation"
                Case 4
                    Action = "Bank Balance"
                Case 5
                    Action = "Cash in Hand"
                Case Else
                    Action = ""
            End Select
            If Action <> "" Then
                Action = "UPDATE [Special Codes] SET [" & Action & "] = '" & Sql_Text(LSet(CodArray(1), 4)) & "'"
                NewBusiness.Execute(Action)
            End If
        Next I
    End Sub


    ''' <summary>
    ''' Reads one analysis code block, which is a count followed by seven fields per code. It
    ''' inserts each code with the given type, 0 for payments and 1 for receipts, and zero closing
    ''' figures. The first six codes of each block also fill the payment or receipt special codes.
    ''' </summary>
    Sub Set_Code1(ByVal FileNo As Short, ByVal AgType As Short)

        'set up analysis codes
        Dim I As Short, J As Short, NoOfItems As Short, Action As String, _
            CodArray(7) As String

        ' Each block starts with its own count, so the payment block and the receipt block are
        ' read by separate calls.
        Input(FileNo, NoOfItems)
        For I = 1 To NoOfItems
            For J = 1 To 7
                Input(FileNo, CodArray(J))
            Next J
            'now add the account 
            Action = "INSERT INTO [Analysis Codes] ([Type],[Code],[Desc]"
            Action = Action & ",[Aggregate Code],[Quantity Code],[Vat Code],[Sub Codes]"
            Action = Action & ",[Protected],[Closing Quantity],[Closing Value])"
            Action = Action & " VALUES (" & AgType & ",'" & Sql_Text(LSet(CodArray(1), 4)) & "'"
            Action = Action & ",'" & Sql_Text(LSet(CodArray(2), 32)) & "','" & Sql_Text(LSet(CodArray(3), 3)) & "'"
            Action = Action & ",'" & Sql_Text(LSet(CodArray(4), 5)) & "'," & Val(CodArray(5))
            Action = Action & "," & Val(CodArray(6)) & "," & Val(CodArray(7)) & ",0,0)"
            NewBusiness.Execute(Action)
            ' For example, the first payment code becomes [Vat Paid] and the first receipt code
            ' becomes [Vat Received]. Item 6 has a role only for payments, so a sixth receipt code
            ' is inserted but not marked special.
            Select Case I
                Case 1
                    If AgType = 0 Then Action = "Vat Paid" Else Action = "Vat Received"
                Case 2
                    If AgType = 0 Then Action = "Cash From Bank" Else Action = "Cash To Bank"
                Case 3
                    If AgType = 0 Then Action = "Creditors At Start" Else Action = "Debtors At Start"
                Case 4
                    If AgType = 0 Then Action = "Vat To C & E" Else Action = "Vat From C & E"
                Case 5
                    If AgType = 0 Then Action = "Payments In Advance" Else Action = "Receipts In Advance"
                Case 6
                    If AgType = 0 Then Action = "Bank Interest Charged" Else Action = ""
                Case Else
                    Action = ""
            End Select
            If Action <> "" Then
                Action = "UPDATE [Special Codes] SET [" & Action & "] = '" & Sql_Text(LSet(CodArray(1), 4)) & "'"
                NewBusiness.Execute(Action)
            End If
        Next I
    End Sub

    ''' <summary>
    ''' Replaces the control code table through Conn. Its block is a count, then pairs of code and
    ''' description. All but the last two pairs become control codes. The last two pairs only set
    ''' the Plant and Machinery and Buildings special codes.
    ''' </summary>
    Sub Set_Code2(ByVal Conn As Connection, ByVal FileNo As Short)

        Dim I As Short, J As Short, K As Short, NoOfItems As Short
        Dim Action As String, CodArray(2) As String

        'clear control codes
        Action = "DELETE * FROM [Control Codes]"
        ' The table is emptied first so that Reset_Controls can reload it on an existing business
        ' without key clashes.
        Conn.Execute(Action)

        'set up control codes
        Input(FileNo, NoOfItems)
        ' The count includes the two trailing pairs read by the second loop, so only NoOfItems - 2
        ' pairs are inserted here.
        For I = 1 To NoOfItems - 2
            For K = 1 To 2
                Input(FileNo, CodArray(K))
            Next
            'now add the account 
            Action = "INSERT INTO [Control Codes] ([Code],[Desc])"
            Action = Action & " VALUES ('" & Sql_Text(LSet(CodArray(1), 4)) & "','" & Sql_Text(LSet(CodArray(2), 32)) & "')"
            Conn.Execute(Action)
            Select Case I
                Case 2               'special code
                    Action = "Outputs"
                Case 3               'special code
                    Action = "Variable Costs"
                Case 4               'special code
                    Action = "Fixed Costs"
                Case 5               'special code
                    Action = "Private"
                Case 6               'special code
                    Action = "Liabilities"
                Case 7
                    Action = "Assets"
                Case Else
                    Action = ""
            End Select
            If Action <> "" Then
                ' The special code is built from the control code's third character followed by
                ' "00". For example, control code "003" stores "300" (padded to four characters)
                ' as that role's aggregate code.
                Action = "UPDATE [Special Codes] SET [" & Action & "] = '" & Sql_Text(LSet(Mid$(CodArray(1), 3, 1) & "00", 4)) & "'"
                Conn.Execute(Action)
            End If
        Next I

        ' These two pairs are read from the file but not inserted into Control Codes. The first
        ' code sets [Plant and Machinery] and the second sets [Buildings].
        For I = 1 To 2
            For K = 1 To 2
                Input(FileNo, CodArray(K))
            Next
            If I = 1 Then Action = "Plant and Machinery" Else Action = "Buildings"
            Action = "UPDATE [Special Codes] SET [" & Action & "] = '" & Sql_Text(LSet(CodArray(1), 4)) & "'"
            Conn.Execute(Action)
        Next I

    End Sub

    ''' <summary>
    ''' Reads a block that is a count followed by code and description pairs, and inserts it into
    ''' Table_Name. Each code is padded to KeyLen characters: 5 for quantity codes and 3 for sub
    ''' analysis codes.
    ''' </summary>
    Sub Set_Code3(ByVal FileNo As Short, ByVal Table_Name As String _
                  , ByVal KeyLen As Short)

        Dim I As Short, J As Short, NoOfItems As Short, Action As String _
            , CodArray(2) As String

        'set up additional analysis codes
        Input(FileNo, NoOfItems)
        For I = 1 To NoOfItems
            For J = 1 To 2
                Input(FileNo, CodArray(J))
            Next J
            'now add the account 
            Action = "INSERT INTO [" & Table_Name & "] ([Code],[Desc])"
            Action = Action & " VALUES ('" & Sql_Text(LSet(CodArray(1), KeyLen)) & "','" & Sql_Text(LSet(CodArray(2), 32)) & "')"
            NewBusiness.Execute(Action)
        Next I
    End Sub

    ''' <summary>
    ''' Reads a block that is a count followed by one description per line, and inserts the
    ''' descriptions with numeric codes that count up from 0 in file order.
    ''' </summary>
    Sub Set_Code4(ByVal FileNo As Short, ByVal Table_Name As String)

        Dim I As Short, J As Short, NoOfItems As Short, Action As String, CodArray(1) As String

        'set up additional analysis codes
        Input(FileNo, NoOfItems)
        For I = 1 To NoOfItems
            For J = 1 To 1
                Input(FileNo, CodArray(J))
            Next J
            'now add the account 
            Action = "INSERT INTO [" & Table_Name & "] ([Code],[Desc])"
            ' I - 1 gives zero-based codes, so the first description in the file becomes VAT code
            ' 0.
            Action = Action & " VALUES (" & I - 1 & ",'" & Sql_Text(LSet(CodArray(1), 32)) & "')"
            NewBusiness.Execute(Action)
        Next I
    End Sub

    ''' <summary>
    ''' Loads the optional address book. If the file has already ended, nothing is added. Otherwise
    ''' it reads a count followed by eight fields per name.
    ''' </summary>
    Sub Set_Code5(ByVal FileNo As Short, ByVal Table_Name As String)

        Dim I As Short, J As Short, NoOfItems As Short, Action As String, CodArray(8) As String

        'set up address book
        If Not EOF(FileNo) Then
            Input(FileNo, NoOfItems)
            For I = 1 To NoOfItems
                For J = 1 To 8
                    Input(FileNo, CodArray(J))
                Next J
                'now add the account 
                Action = "INSERT INTO [" & Table_Name & "] ([Code],[Ref]"
                Action = Action & ",[Address 1],[Address 2],[Address 3],[Address 4]"
                Action = Action & ",[Tel Number],[Fax Number],[Type])"
                ' [Ref] is the zero-based position in the file. The name in the first field is the
                ' primary key, so two identical names in the file would make the second insert
                ' fail.
                Action = Action & " VALUES ('" & Sql_Text(LSet(CodArray(1), 32)) & "'," & I - 1
                Action = Action & ",'" & Sql_Text(LSet(CodArray(2), 32)) & "','" & Sql_Text(LSet(CodArray(3), 32)) & "'"
                Action = Action & ",'" & Sql_Text(LSet(CodArray(4), 32)) & "','" & Sql_Text(LSet(CodArray(5), 32)) & "'"
                Action = Action & ",'" & Sql_Text(LSet(CodArray(6), 20)) & "','" & Sql_Text(LSet(CodArray(7), 20)) & "'"
                Action = Action & "," & Val(CodArray(8)) & ")"
                NewBusiness.Execute(Action)
            Next I
        End If
    End Sub

    ''' <summary>
    ''' Returns the highest control code that is not above strCode, padded to three characters, or
    ''' three spaces when there is none. When Cont2 is non-zero, a code whose first digit differs
    ''' from the third character of Z is also dropped to spaces.
    ''' </summary>
    Function Set_Controls(ByVal Conn As Connection, ByVal strCode As String, ByVal Z As String, ByVal Cont2 As Short) As String

        Dim Rs As New Recordset

        ' A static cursor sorted by code is used so that MoveLast can jump to the greatest code
        ' that is still within the bound.
        Rs.Open("SELECT * FROM [Control Codes] WHERE [Code] <= '" & Sql_Text(strCode) & "' ORDER BY [Code]" _
            , Conn, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockOptimistic)
        If Rs.EOF = False Then
            ' Text comparison on the padded codes decides "not above". For example, with control
            ' codes "001", "002", "003" and "300", the bound "310" returns "300".
            Rs.MoveLast()
            Set_Controls = Rs.Fields().Item("Code").Value()
        Else
            Set_Controls = ""
        End If
        ' Both sides go through Val. If no "3xx" code exists, the bound "310" finds a code such as
        ' "003", whose first digit 0 differs from 3, so the result is blanked.
        If (Cont2 And (Val(Left$(Set_Controls, 1)) <> Val(Mid$(Z, 3, 1)))) Then Set_Controls = ""
        Rs.Close()
        Rs = Nothing
        Set_Controls = LSet(Set_Controls, 3)
    End Function

    ''' <summary>
    ''' Saves the current grid row height so that Get_Defaults reads it on the next start.
    ''' </summary>
    Sub Set_Defaults()
        Set_RegistryKey("GridRow Height", CStr(GridRowHeight))
    End Sub

    ''' <summary>
    ''' Widens the last column so that all columns together fill the list view's client width. For
    ''' example, a width of 500 with earlier columns of 100 and 150 gives the last column 250.
    ''' </summary>
    Sub Set_LastColumnWidth(ByVal ListView1 As ListView)
        Dim NewSize As Short, I As Short
        NewSize = ListView1.ClientSize.Width
        For I = 0 To ListView1.Columns.Count - 2
            NewSize = NewSize - ListView1.Columns.Item(I).Width
        Next I
        ListView1.Columns.Item(I).Width = NewSize
    End Sub

    ''' <summary>
    ''' Writes a string value under REG_KEY, creating the key first if it does not exist yet.
    ''' </summary>
    Public Sub Set_RegistryKey(ByVal strKey As String, ByVal strValue As String)
        Dim RegKey As RegistryKey
        RegKey = Registry.CurrentUser.OpenSubKey(REG_KEY, True)
        If RegKey Is Nothing Then
            RegKey = Registry.CurrentUser.CreateSubKey(REG_KEY)
        End If
        RegKey.SetValue(strKey, strValue)
        RegKey.Close()
    End Sub

    ''' <summary>
    ''' Renames a registry value under the engine key in HKEY_LOCAL_MACHINE and under its Jet
    ''' subkey. Where OldKey holds a non-empty value, the value is copied to NewKey and OldKey is
    ''' removed. Writing under HKEY_LOCAL_MACHINE can be refused without administrator rights, in
    ''' which case OpenSubKey with write access raises an error.
    ''' </summary>
    Sub Set_SystemKey(ByVal OldKey As String, ByVal NewKey As String)
        'this should now no longer be required
        Dim I As Short
        Dim SystemKey As RegistryKey
        Dim SubKey As String
        Dim Response As String = ""

        For I = 1 To 2
            If I = 1 Then SubKey = "" Else SubKey = "\\Jet"
            SystemKey = Registry.LocalMachine.OpenSubKey("Software\\Seagate Software\\Jet\\3.0\\Engines" & SubKey, True)
            If SystemKey IsNot Nothing Then
                Response = SystemKey.GetValue(OldKey, "")
                If Response <> "" Then
                    ' The new value is written before the old one is deleted, so the setting is
                    ' never missing in between.
                    SystemKey.SetValue(NewKey, Response)
                    SystemKey.DeleteValue(OldKey, False)
                End If
                SystemKey.Close()
            End If
        Next I

    End Sub

    ''' <summary>
    ''' Opens the compiled help file at the topic whose ID is HelpID.
    ''' </summary>
    Sub Show_Help(ByVal parentForm As System.Windows.Forms.Control, ByVal HelpID As String)
        Help.ShowHelp(parentForm, HELP_FILE, HelpNavigator.TopicId, HelpID)
    End Sub

    ''' <summary>
    ''' Opens the setup dialog in mode X, which is held in SetupFlag only while the dialog is open
    ''' and reset to 0 afterwards. Check_FirstTime also uses modes 3 and 4.
    ''' </summary>
    Sub Show_Setup(ByVal X As Short)
        'X = SetupFlag, 1 - Data Files, 2 - Backups
        SetupFlag = X
        frmSetup.ShowDialog()
        frmSetup.Dispose()
        SetupFlag = 0
    End Sub

    ''' <summary>
    ''' Shows the progress window without blocking and records TotalSize as the 100% mark for
    ''' Update_Status.
    ''' </summary>
    Sub Show_Status(ByVal Caption As String, ByVal Title As String, ByVal TotalSize As Short, ByVal CancelEnabled As Boolean)
        frmMessage.Text = Title
        frmMessage.Label1.Text = Caption
        ' The total is kept in the form's Tag as text. Str$ adds a leading space, which the
        ' conversion back to Short in Update_Status accepts.
        frmMessage.Tag = Str$(TotalSize)
        frmMessage.Show()
        ' DoEvents lets the window paint before the long work that follows takes over the UI
        ' thread.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Fills and shows the evaluation notice with the application title and a fixed list of
    ''' features.
    ''' </summary>
    Sub Show_Warning()
        frmWarning.Text = APP_STRING
        frmWarning.Label1.Text = "Welcome to " & APP_NAME & "."
        frmWarning.Label2.Text = "This is an evaluation copy of the program which will expire 60 days after installation."
        frmWarning.Label3.Text = "The CASHdata version of this program does not include:-"
        frmWarning.Label4.Text = "Budgets"
        frmWarning.Label5.Text = "Financial Calculator"
        frmWarning.Label6.Text = "Profit and Loss Comparison"
        frmWarning.ShowDialog()
        frmWarning.Dispose()
    End Sub

    ''' <summary>
    ''' For example, O'Neill becomes O''Neill, so the quote stays part of the text inside '...'.
    ''' Every text value built into SQL here is expected to pass through this.
    ''' </summary>
    Private Function Sql_Text(ByVal X As String) As String
        'double single quotes for use inside an SQL string literal
        Sql_Text = Replace(X, "'", "''")
    End Function

    ''' <summary>
    ''' Opens the business whose number is in BusNum, sets the menu caption and BusName, and asks
    ''' for the password if one is set. It then checks the data version: only version 7, the one
    ''' Create_Params writes, continues. Lower versions go to Run_Conversion and higher ones to
    ''' Run_Upgrade, and both end the program.
    ''' </summary>
    Sub Start()
        Dim BusRecord As New Recordset, Vers As Short
        ' Cleared so that only the password dialog decides whether to stop; the check after
        ' BusRecord.Close reads it.
        CancelFlag = False
        BusStr = ToStr(BusNum)
        'open business database
        BUS_FILE = DATA_PATH & "BUS" & BusStr & "\" & "FINANCAL.MDB"
        ' From here on, any runtime error jumps to ErrorHandler. Resume there retries the exact
        ' statement that failed.
        On Error GoTo ErrorHandler
        cn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BUS_FILE)
        BusRecord.Open("SELECT * FROM [Business Parameters]", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        frmMenu.Text = APP_STRING & " : " & BusRecord.Fields("Business Name").Value
        BusName = BusRecord.Fields("Business Name").Value
        ' The return value is ignored. Start relies on CancelFlag being set when the password
        ' entry is abandoned.
        If Trim$(BusRecord.Fields("Password").Value) <> "" Then _
                Call Get_Input("Password", "Please enter the password for this business:" _
                , "Password:", 10, Trim$(BusRecord.Fields("Password").Value))
        Vers = BusRecord.Fields("Version Number").Value
        BusRecord.Close()
        If CancelFlag Then End

        ' Run_Conversion and Run_Upgrade both end the program, so execution continues past this
        ' Select only for version 7.
        Select Case Vers
            Case Is < 7
                Call Run_Conversion(Vers)
            Case Is > 7
                Call Run_Upgrade()
        End Select
        BusRecord.Open("SELECT * FROM [Business Parameters]", cn, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockOptimistic)
        ' NewYearFlag is True only when [Last Period] is 10 or more, so a business created by
        ' Create_Params starts with it False.
        NewYearFlag = BusRecord.Fields("Last Period").Value > 9
        BusRecord.Close()
        BusRecord = Nothing
        ' This repeats the cancel test after the version check and closes cn before ending.
        If CancelFlag Then
            cn.Close()
            End
        End If
        Exit Sub
ErrorHandler:
        ' For error 3024 a blank database is built at BUS_FILE from the default code file and the
        ' failing statement is retried. Any other error is shown and ends the program.
        Select Case Err.Number
            Case 3024
                Call Create_BlankDb()
                ' Resume re-runs the failing statement, normally cn.Open, which now finds the new
                ' file.
                Resume
            Case Else
                MessageBox.Show(Err.Description, APP_NAME, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End
        End Select
    End Sub

    ''' <summary>
    ''' Str puts a leading space before positive numbers, which Trim removes: ToStr(3) gives "3",
    ''' and -3 stays "-3". Folder and file names such as "BUS" &amp; ToStr(n) depend on this.
    ''' </summary>
    Function ToStr(ByVal X As Short) As String
        ToStr = Trim$(Str(X))
    End Function

    ''' <summary>
    ''' Replaces the log file with two lines: the number X, then today's date in quotes in
    ''' day/month/year form.
    ''' </summary>
    Sub Update_Log(ByVal X As Short)
        Dim FileNo As Short

        FileNo = FreeFile()
        FileOpen(FileNo, LOG_FILE, OpenMode.Output)
        PrintLine(FileNo, X)
        PrintLine(FileNo, """" & Format(Today, "dd/MM/yyyy") & """")
        FileClose(FileNo)
    End Sub

    ''' <summary>
    ''' Sets the progress bar to FileTotal as a percentage of the total stored by Show_Status,
    ''' capped at 100. For example, with a total of 2900, step 1450 shows 50.
    ''' </summary>
    Sub Update_Status(ByVal FileTotal As Short)
        Dim TotalFiles As Short, FileRatio As Short
        ' Tag holds the total as text and is converted to Short here. A zero total becomes 1 so
        ' the division cannot fail.
        TotalFiles = frmMessage.Tag
        If TotalFiles = 0 Then TotalFiles = 1
        ' The ratio is computed before multiplying by 100: 300/2900 ≈ 0.1034, which gives 10 once
        ' stored in the Short.
        FileRatio = CSng(FileTotal / TotalFiles) * 100
        If FileRatio > 100 Then FileRatio = 100
        ' Update the progress bar.
        frmMessage.ProgressBar1.Value = FileRatio
    End Sub

    ''' <summary>
    ''' Loads a report into a new viewer form with the given headings, selection formula, output
    ''' destination and options. It then either shows the viewer, or tidies up when the report has
    ''' already gone to the printer. Nothing else happens when loading fails.
    ''' </summary>
    Sub View_Report(ByVal Title As String, ByVal FileName As String, ByVal Heading1 As String, ByVal Heading2 As String _
                    , ByVal Formula As String, ByVal Destination As Short, ByVal Copies As Short, ByVal Orientation As Short _
                    , ByVal File1 As String, ByVal File2 As String, ByVal ExportFile As String, ByVal ZoomFactor As Short _
                    , ByVal ShowAsDialog As Boolean, ByVal PrinterName As String)
        Dim frmView As New frmViewer
        Dim ViewedOK As Boolean = frmView.Load_Report(Title, FileName _
                                            , Heading1, Heading2, Formula _
                                            , Destination, Copies, Orientation _
                                            , File1, File2, ExportFile _
                                            , ZoomFactor, PrinterName)
        If ViewedOK Then
            ' Destination 0 shows the viewer, modal or not as ShowAsDialog says. Destinations 1
            ' and 2 were already handled by Load_Report, so only clean-up and disposal remain.
            Select Case Destination
                Case 0
                    frmView.Text = Title
                    If ShowAsDialog Then
                        frmView.ShowDialog()
                    Else
                        frmView.Show()
                    End If
                Case 1, 2
                    'already sent to printer
                    frmView.CleanUp_Report()
                    frmView.Dispose()
            End Select
        End If
    End Sub
End Module
