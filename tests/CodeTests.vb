Imports Xunit
Imports DorviRia

Public Class CodeTests
    <Fact> Public Sub Quantity_Codes_Are_Added_Renamed_With_Their_References_And_Deleted()
        ' The business path is built from the data folder that First_Run returns.
        Dim Data As String = First_Run(1).Replace("\", "/")
        Dim Bus As String = Data & "BUS1/FINANCAL.MDB"
        ' Actions and the two answers are queued before the menu click that opens the Quantity
        ' Codes form.
        Ui.Act(Sub(F)
                   Dim Q As frmQuantityCodes = F
                   Ui.Button(F, "New").PerformClick()
                   Q.ComboBoxCode.Text = "LITRE"
                   Q.TextBoxDescription.Text = "Litres"
                   Ui.Button(F, "Save").PerformClick()
                   ' KG is renamed to KILO. The Analysis Codes row for 3000 then carries "KILO ",
                   ' so renaming also rewrites references to the code.
                   Q.ComboBoxCode.SelectedIndex = Q.ComboBoxCode.FindString("KG")
                   Q.ComboBoxCode.Text = "KILO"
                   Ui.Button(F, "Save").PerformClick()
                   ' Deleting KILO is refused because an Analysis Code uses it, and the queued
                   ' "OK" closes that message. The "Yes" then confirms deleting LITRE.
                   Ui.Button(F, "Delete").PerformClick()
                   Q.ComboBoxCode.SelectedIndex = Q.ComboBoxCode.FindString("LITRE")
                   Ui.Button(F, "Delete").PerformClick()
                   Ui.Button(F, "Exit").PerformClick()
               End Sub)
        Ui.Click("OK", "Yes")
        Forms.frmMenu.MenuQuantityCodes.PerformClick()

        ' Pending of 0 means no queued answer is left over.
        Assert.Equal(0, Ui.Pending)
        ' The in-use message is second from last, because the LITRE confirmation is the final one
        ' shown.
        Assert.Contains("This Code is in use (Analysis Codes), and cannot be deleted.", Ui.Seen(Ui.Seen.Count - 2))
        ' Codes are stored padded to five characters. LITRE was added and then deleted, and KG now
        ' appears as KILO.
        Assert.Equal(New Object() {"HEAD ", "KILO ", "TONNE"}, Db.Query(Bus, "SELECT [Code] FROM [Quantity Codes] ORDER BY [Code]").Select(Function(R) R(0)).ToArray())
        Assert.Equal("KILO ", Db.Scalar(Bus, "SELECT [Quantity Code] FROM [Analysis Codes] WHERE [Code] = '3000'"))
    End Sub

    <Fact> Public Sub A_Report_Layout_Line_Is_Saved_And_Shown_Again()
        Dim Data As String = First_Run().Replace("\", "/")
        Dim Shown As New List(Of String)
        ' RepNo picks the report slot, and a blank 32-character RepName opens the details form for
        ' a report with no name yet.
        RepNo = 3
        RepName = Space(32)
        Ui.Act(Sub(F)
                   CType(F, frmSelectiveDetails).TextBoxReportTitle.Text = "Margins"
                   ' Clicking cell (1, 0) of the layout grid opens frmSelectiveColumns, which is
                   ' handled by the next queued action.
                   Raise(F, "DataGridView1_CellClick", New DataGridViewCellEventArgs(1, 0))
                   Ui.Button(F, "OK").PerformClick()
               End Sub)
        Ui.Act(Sub(F)
                   Dim C As frmSelectiveColumns = F
                   C.TextBoxDescription.Text = "Gross margin"
                   C.ComboBoxContent.SelectedIndex = 2
                   C.TextBoxFormula.Text = "1+"
                   ' With the formula "1+", validation fails: ValidateChildren returns False and
                   ' the formula box carries "Please enter the Formula." Both values go into
                   ' Shown.
                   Shown.Add(C.ValidateChildren())
                   Shown.Add(C.ErrorProvider1.GetError(C.TextBoxFormula))
                   C.TextBoxFormula.Text = "1-2"
                   ' The start period of 4 shows up in column 10 of the saved row, next to 12 in
                   ' column 11.
                   C.TextBoxStartPeriod.Text = "4"
                   Ui.Button(F, "OK").PerformClick()
               End Sub)
        ' This ShowDialog triggers the two queued actions in turn. The form is disposed so that
        ' the next ShowDialog creates a new one.
        Forms.frmSelectiveDetails.ShowDialog()
        Forms.frmSelectiveDetails.Dispose()
        RepName = "Margins"
        Ui.Act(Sub(F)
                   Dim D As frmSelectiveDetails = F
                   Shown.Add(D.TextBoxReportTitle.Text)
                   ' Columns 1 to 11 of the first row are read back. They show the content choice
                   ' at index 2 as "Calculation" and the formula "1-2".
                   Shown.AddRange(Enumerable.Range(1, 11).Select(Function(I) Trim(D.DataGridView1.Rows(0).Cells(I).Value)))
                   Ui.Button(F, "Cancel").PerformClick()
               End Sub)
        Forms.frmSelectiveDetails.ShowDialog()

        Assert.Equal(New String() {"False", "Please enter the Formula.", "Margins", "Gross margin", "Calculation", "Value", "2", "0", "0", "1-2", "0", "0", "4", "12"}, Shown.ToArray())
        ' The title saved for this report is read from FINREPS.DAT, starting at character 65 and
        ' 32 characters wide.
        Assert.Equal("Margins", Microsoft.VisualBasic.Mid(IO.File.ReadAllText(Data & "DAT/FINREPS.DAT"), 65, 32).Trim())
    End Sub
    <Fact> Public Sub Verify_Repairs_Analysis_And_Names_A_Transaction_That_Does_Not_Add_Up()
        Dim Bus As String = First_Run().Replace("\", "/") & "BUS1/FINANCAL.MDB"
        ' Transaction 1 has a Bank value of 100, but its analysis lines at sequences 3 and 7 add
        ' up to only 60+30=90. The line for transaction 9 has no transaction at all.
        Run("INSERT INTO [Transactions] VALUES (0,0,1,1,#04/01/2026#,'Seed',0,0,0,100,'1','M',0,0,' ',#04/01/2026#)",
            "INSERT INTO [Transaction Analysis] VALUES (0,0,1,'T',3,'3000','   ',NULL,0,0,60)",
            "INSERT INTO [Transaction Analysis] VALUES (0,0,1,'T',7,'3000','   ','Seed',0,0,30)",
            "INSERT INTO [Transaction Analysis] VALUES (0,0,9,'T',1,'3000','   ','Lost',0,0,5)")
        ' One "OK" is queued for each message the two verify runs show.
        Ui.Click("OK", "OK", "OK")
        Forms.frmMenu.MenuVerifyAnalysis.PerformClick()
        Forms.frmMenu.MenuVerifyTransactions.PerformClick()

        Assert.Equal(0, Ui.Pending)
        ' The mismatch of 90 against 100 is reported as the second-from-last message.
        Assert.EndsWith(": Please check Payment 1", Ui.Seen(Ui.Seen.Count - 2))
        ' Only sequences 1 and 2 remain. The lines of transaction 1 are renumbered from 3 and 7,
        ' and the line for missing transaction 9 is gone.
        Assert.Equal(New Object() {1L, 2L}, Db.Query(Bus, "SELECT [Sequence] FROM [Transaction Analysis] ORDER BY [Sequence]").Select(Function(R) R(0)).ToArray())
        ' The NULL description on the former sequence 3 is replaced with 32 spaces.
        Assert.Equal(Space(32), Db.Scalar(Bus, "SELECT [Desc] FROM [Transaction Analysis] WHERE [Sequence] = 1"))
    End Sub
End Class
