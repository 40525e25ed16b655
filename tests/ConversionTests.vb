Imports Xunit
Imports FIN7

Public Class ConversionTests
    ''' <summary>
    ''' Each call opens its own Jet connection on the given MDB file, runs a single statement and
    ''' closes it again, so no connection stays open between the setup statements.
    ''' </summary>
    Private Sub Execute(ByVal FileName As String, ByVal SQL As String)
        Dim Conn As New ADODB.Connection
        Conn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FileName)
        Conn.Execute(SQL)
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Creates the folder BUS&lt;Number&gt; under Data, points the global BUS_FILE at its
    ''' FINANCAL.MDB before Create_BusDb runs, then stamps the version and names and seeds one row
    ''' in each table that the first test checks after conversion; the returned path is that
    ''' BUS_FILE value.
    ''' </summary>
    Private Function New_Business(ByVal Data As String, ByVal Number As Integer, ByVal Version As Integer) As String
        IO.Directory.CreateDirectory(Data & "BUS" & Number)
        BUS_FILE = Data & "BUS" & Number & "\FINANCAL.MDB"
        Create_BusDb()
        Execute(BUS_FILE, "UPDATE [Business Parameters] SET [Version Number] = " & Version & ", [Business Name] = 'Farm " & Number & "'")
        Execute(BUS_FILE, "UPDATE [Headings] SET [Copyright] = 'Farm " & Number & " Ltd'")
        ' Doubled apostrophes are SQL escapes, so the stored text holds a plain apostrophe; after
        ' conversion the first test expects a backquote in its place.
        Execute(BUS_FILE, "INSERT INTO [Names] VALUES ('Smith''s Mill', 0, 'Mill Lane', '', '', '', '01234', '', 1)")
        Execute(BUS_FILE, "INSERT INTO [Transactions] ([Year],[Type],[Transaction Number],[Period],[Date],[Desc],[Name],[Contra],[Cash],[Bank],[Cheque Number],[Main or Contra],[Contra Number],[Bank Number],[Status],[Date Reconcilled]) VALUES (0,0,1,3,#03/15/2026#,'Seed',0,0,0,125.5,'100001','M',0,0,' ',#03/31/2026#)")
        Execute(BUS_FILE, "INSERT INTO [Transaction Analysis] ([Year],[Type],[Transaction Number],[Sub Type],[Sequence],[Analysis Code],[Sub Code],[Desc],[Action Year],[Quantity],[Value]) VALUES (0,0,1,'T',1,'2000','   ','Seed',0,2,125.5)")
        ' The Budgets row is built as five leading values plus twelve pairs, where only pair 3 is
        ' 1,400, then four trailing values: 5 + 24 + 4 = 33 values in all.
        Dim SQL As String = "INSERT INTO [Budgets] VALUES ('  1  ',0,'2000','   ','Seed'"
        For I As Integer = 1 To 12
            SQL &= If(I = 3, ",1,400", ",0,0")
        Next
        ' The last of the four trailing values, 50, is the one the first test later reads back
        ' from [Closing] for set '  1  '.
        Execute(BUS_FILE, SQL & ",1,400,0,50)")
        Execute(BUS_FILE, "INSERT INTO [Control Codes] VALUES ('D  ','Owner''s drawings')")
        Execute(BUS_FILE, "INSERT INTO [Vat Codes] VALUES (1,'Farmer''s rate')")
        Execute(BUS_FILE, "UPDATE [Interest Codes] SET [Desc] = 'Bank''s rate' WHERE [Code] = 1")
        Execute(BUS_FILE, "INSERT INTO [FC Headings] ([Set Number],[Title],[Heading 1]) VALUES (1,'Owner''s plan','Apr')")
        ' Eight leading values followed by thirty zeros from the loop give the Cash Flow row 38
        ' values.
        SQL = "INSERT INTO [Cash Flow] VALUES (1,0,'Owner''s',1,'100','2000','   ',1"
        For I As Integer = 1 To 30
            SQL &= ",0"
        Next
        Execute(BUS_FILE, SQL & ")")
        Return BUS_FILE
    End Function

    <Fact> Public Sub Start_Converts_Version5_Businesses_And_Leaves_Others()
        Dim Data As String = NewFolder()
        PRODUCT = "FINANCIAL"
        Get_Config()
        Set_RegistryKey("Folder for Data Files", Data)
        Get_TempFolder()
        ' Business 1 is written at version 5 and business 2 at version 7; the version 7 file's
        ' Names table is emptied so the final asserts can show it was left untouched.
        Dim Old As String = New_Business(Data, 1, 5)
        Dim Current As String = New_Business(Data, 2, 7)
        Execute(Current, "DELETE * FROM [Names]")
        IO.File.WriteAllText(Data & "DAT/FINDRVR.DAT", "2" & vbCrLf)

        Dim Form As New FIN6.frmConversion6
        Form.Show()
        Ui.Reset()
        Ui.Click("OK")
        ' PerformClick runs the Start handler on this thread, so by the asserts the conversion has
        ' finished, exactly one message has been recorded and the form has closed itself.
        Form.ButtonStart.PerformClick()

        Assert.EndsWith(": Conversion Complete.", Ui.Seen.Single())
        Assert.True(Form.IsDisposed)
        Assert.Equal(7L, Db.Scalar(Old, "SELECT [Version Number] FROM [Business Parameters]"))
        Assert.Equal("Farm 1", CStr(Db.Scalar(Old, "SELECT [Business Name] FROM [Business Parameters]")).Trim())
        Assert.Equal("Farm 1 Ltd", CStr(Db.Scalar(Old, "SELECT [Copyright] FROM [Headings]")).Trim())
        Assert.Equal("Smith`s Mill", CStr(Db.Scalar(Old, "SELECT [Code] FROM [Names]")).Trim())
        Dim Trans As Object() = Db.Query(Old, "SELECT [Date],[Bank],[Cheque Number] FROM [Transactions]").Single()
        ' The date comes back as an OLE Automation number, so FromOADate turns it back into a Date
        ' for comparison.
        Assert.Equal(New Date(2026, 3, 15), Date.FromOADate(CDbl(Trans(0))))
        Assert.Equal(125.5, CDbl(Trans(1)))
        Assert.Equal(125.5, CDbl(Db.Scalar(Old, "SELECT [Value] FROM [Transaction Analysis] WHERE [Analysis Code] = '2000'")))
        Assert.Equal(400.0, CDbl(Db.Scalar(Old, "SELECT [Value 3] FROM [Budgets]")))
        Assert.Equal(50.0, CDbl(Db.Scalar(Old, "SELECT [Closing Value] FROM [Closing] WHERE [Set Number] = '  1  '")))
        ' The converted file is expected to hold twelve Interest Codes rows, whatever number it
        ' held before.
        Assert.Equal(12L, Db.Scalar(Old, "SELECT COUNT(*) FROM [Interest Codes]"))
        Assert.Equal("Owner`s drawings", CStr(Db.Scalar(Old, "SELECT [Desc] FROM [Control Codes]")).Trim())
        Assert.Equal("Farmer`s rate", CStr(Db.Scalar(Old, "SELECT [Desc] FROM [Vat Codes]")).Trim())
        Assert.Equal("Bank`s rate", CStr(Db.Scalar(Old, "SELECT [Desc] FROM [Interest Codes] WHERE [Code] = 1")).Trim())
        ' Heading 2 was never set in the seed row, so it is expected to come back empty after
        ' trimming.
        Assert.Equal({"Owner`s plan", "Apr", ""}, Db.Query(Old, "SELECT [Title],[Heading 1],[Heading 2] FROM [FC Headings]").Single().Select(Function(V) CStr(V).Trim()))
        Assert.Equal("Owner`s", CStr(Db.Scalar(Old, "SELECT [Title] FROM [Cash Flow]")).Trim())
        ' Zero Names and zero Closing rows in the version 7 file show that conversion skipped it.
        Assert.Equal(0L, Db.Scalar(Current, "SELECT COUNT(*) FROM [Names]"))
        Assert.Equal(0L, Db.Scalar(Current, "SELECT COUNT(*) FROM [Closing]"))
    End Sub

    ''' <summary>Waits for a visible window of another program whose title matches (the count-th of them), and presses Enter on it.</summary>
    Private Sub Answer(ByVal Title As String, Optional ByVal Count As Integer = 1)
        ' Polls up to 120 times with 500 ms between tries, roughly a minute in all before the
        ' timeout.
        For Try_No As Integer = 1 To 120
            Dim Search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name """ & Title & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' xdotool prints one window id per line; empty entries are dropped so that
            ' Found.Length counts real matches.
            Dim Found() As String = Search.StandardOutput.ReadToEnd().Split(New Char() {vbLf}, StringSplitOptions.RemoveEmptyEntries)
            If Found.Length >= Count Then
                ' The one-second wait lets the window settle before keys are sent; the last id
                ' found gets the Return key.
                Threading.Thread.Sleep(1000)
                Process.Start("xdotool", "windowfocus --sync " & Found(Found.Length - 1) & " key Return").WaitForExit()
                Exit Sub
            End If
            Threading.Thread.Sleep(500)
        Next
        Throw New TimeoutException(Title)
    End Sub

    <Fact> Public Sub Start_On_Version5_Data_Runs_FIN6_Which_Converts_It()
        ' The path is rebuilt with forward slashes so that it can be used under Mono.
        Dim Bus As String = First_Run().Replace("\", "/") & "BUS1/FINANCAL.MDB"
        Run("UPDATE [Business Parameters] SET [Version Number] = 5")
        ' The connection is closed before the external process starts, so this test holds no
        ' connection to the database while DorviRia.exe runs.
        DorviRia.basHeader.cn.Close()
        ' Mono writes the registry out three seconds after a change
        Threading.Thread.Sleep(4000)
        Process.Start(New ProcessStartInfo("mono", "DorviRia.exe") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        ' xdotool treats the name as a regular expression, so ^ and $ anchor the titles exactly.
        Answer("^FINANCIALdata Accounts$")
        Answer("^FINANCIALdata$")
        ' FIN6, then its closing message
        Answer("^DorviRia")
        ' Count 2 waits until two DorviRia windows are visible, then answers the newest one.
        Answer("^DorviRia", 2)

        ' Version 7 in the file is the evidence that the child process ran the conversion.
        Assert.Equal(7L, Db.Scalar(Bus, "SELECT [Version Number] FROM [Business Parameters]"))
    End Sub
End Class
