Imports Xunit
Imports DorviRia

Public Class BudgetTests
    <Fact> Public Sub A_Budget_Set_Is_Entered_Found_Again_And_Deleted()
        ' First_Run's folder path is normalised to forward slashes before the business file is
        ' appended, so the same path works for Db.Scalar and Db.Query throughout this test.
        Dim Bus As String = First_Run().Replace("\", "/") & "BUS1/FINANCAL.MDB"
        Dim Shown As New List(Of Object)
        ' The form actions and the "Yes" answer are queued first, and the menu click below opens
        ' the form they act on. The lambda therefore runs while the budgets form is open.
        Ui.Act(Sub(F)
                   Dim B As frmBudgets = F
                   Ui.Button(F, "New").PerformClick()
                   B.ComboBoxCode.Text = "7"
                   B.TextBoxDescription.Text = "Plan A"
                   B.CheckBoxOpeningBalances.Checked = True
                   Ui.Button(F, "Save").PerformClick()
                   ' Enter_Line takes column-name and value pairs. This Payments line fills only
                   ' Value 1 and Value 2, so the assertion below expects 100 and 50 for code 3000.
                   Enter_Line(B.ClassDataGridView1, "Analysis Code", "3000", "Desc", "Purchases", "Value 1", "100", "Value 2", "50")
                   Enter_Line(B.ClassDataGridView1, "Analysis Code", "9000", "Value 1", "5")
                   Ui.Button(F, "Delete").PerformClick()
                   ' Only Value 3 is filled here, so code 4000 reads back with Value 1 and Value 2
                   ' both 0.
                   Enter_Line(B.ClassDataGridView1, "Analysis Code", "4000", "Desc", "Wages", "Value 3", "75")
                   Ui.Button(F, "New").PerformClick()
                   Enter_Line(B.ClassDataGridView2, "Analysis Code", "2000", "Desc", "Sales", "Quantity 1", "2", "Value 1", "300")
                   Enter_Line(B.ClassDataGridView3, "Aggregate Code", "200", "Desc", "Sales", "Value", "10")
                   Enter_Line(B.ClassDataGridView4, "Aggregate Code", "300", "Sequence", "1", "Desc", "Stock", "Opening Value", "40")
                   Enter_Line(B.ClassDataGridView5, "Analysis Code", "3000", "Closing Value", "20")
                   Enter_Line(B.ClassDataGridView6, "Analysis Code", "2000", "Closing Value", "30")
                   B.TabControl1.SelectedIndex = 0
                   Ui.Button(F, "Save").PerformClick()
                   Ui.Button(F, "Exit").PerformClick()
               End Sub)
        Ui.Click("Yes")
        Forms.frmMenu.MenuBudgets.PerformClick()

        Ui.Check()
        Assert.Equal("Plan A", CStr(Db.Scalar(Bus, "SELECT [Desc] FROM [Budget Sets] WHERE [Set Number] = '7    '")).Trim())
        Assert.Equal(New Object() {"3000", 0L, 100.0, 50.0, "4000", 0L, 0.0, 0.0, "2000", 1L, 300.0, 0.0}, Db.Query(Bus, "SELECT [Analysis Code],[Type],[Value 1],[Value 2] FROM [Budgets] WHERE [Set Number] = '7    ' ORDER BY [Type],[Analysis Code]").SelectMany(Function(R) R.Select(Function(V) If(TypeOf V Is Long Or TypeOf V Is String, V, CDbl(V)))).ToArray())
        ' The save must write zeros, not NULL, into every month and Closing Value it was not
        ' given; otherwise this count would be above 0.
        Assert.Equal(0L, Db.Scalar(Bus, "SELECT COUNT(*) FROM [Budgets] WHERE [Value 12] IS NULL OR [Closing Value] IS NULL"))
        ' Opening Balances, Valuations and Closing each get a row of their own for set 7, taken
        ' from grids 3 to 6.
        Assert.Equal(10.0, CDbl(Db.Scalar(Bus, "SELECT [Value] FROM [Opening Balances] WHERE [Set Number] = '7    '")))
        Assert.Equal(40.0, CDbl(Db.Scalar(Bus, "SELECT [Opening Value] FROM [Valuations] WHERE [Set Number] = '7    '")))
        Assert.Equal(New Object() {0L, 20.0, 1L, 30.0}, Db.Query(Bus, "SELECT [Type],[Closing Value] FROM [Closing] WHERE [Set Number] = '7    ' ORDER BY [Type]").SelectMany(Function(R) {R(0), CDbl(R(1))}).ToArray())

        Ui.Act(Sub(F)
                   Dim B As frmBudgets = F
                   Ui.Button(F, "Next").PerformClick()
                   Shown.AddRange({B.ComboBoxCode.Text, B.TextBoxDescription.Text, B.CheckBoxOpeningBalances.Checked, B.DataSetBudgets.Payments.Count})
                   ' Previous from set 7 shows a blank code of five spaces. Find, answered by the
                   ' frmFind action queued below, then returns to "7    ".
                   Ui.Button(F, "Previous").PerformClick()
                   Shown.Add(B.ComboBoxCode.Text)
                   Ui.Button(F, "Find").PerformClick()
                   Shown.Add(B.ComboBoxCode.Text)
                   Ui.Button(F, "Delete").PerformClick()
                   Ui.Button(F, "Exit").PerformClick()
               End Sub)
        ' This second action is queued for the frmFind dialog that the Find button opens inside
        ' the first form.
        Ui.Act(Sub(F)
                   CType(F, frmFind).TextBoxInput.Text = "7"
                   Ui.Button(F, "OK").PerformClick()
               End Sub)
        ' The "Yes" answers the Delete confirmation. The counts below show that deleting a set
        ' removes its Budgets lines as well as its Budget Sets row.
        Ui.Click("Yes")
        Forms.frmMenu.MenuBudgets.PerformClick()

        Assert.Equal(New Object() {"7    ", "Plan A", True, 2, "     ", "7    "}, Shown.ToArray())
        Assert.Equal(0L, Db.Scalar(Bus, "SELECT COUNT(*) FROM [Budgets] WHERE [Set Number] = '7    '"))
        Assert.Equal(0L, Db.Scalar(Bus, "SELECT COUNT(*) FROM [Budget Sets] WHERE [Set Number] = '7    '"))
    End Sub
    <Fact> Public Sub A_Set_Without_Description_Is_Refused_And_A_Renamed_Set_Keeps_Its_Lines()
        Dim Bus As String = First_Run().Replace("\", "/") & "BUS1/FINANCAL.MDB"
        ' Set 4 is seeded with one Payments line worth 80, so the rename below can be checked to
        ' carry the line along.
        Run("INSERT INTO [Budget Sets] VALUES ('4    ','Old plan',0,0,0,0,0,0)",
            "INSERT INTO [Budgets] ([Set Number],[Type],[Analysis Code],[Sub Code],[Desc],[Value 1]) VALUES ('4    ',0,'3000','   ','Stock',80)")
        Dim B As New frmBudgets
        B.Show()
        Ui.Button(B, "Next").PerformClick()
        Dim Shown As New List(Of Object) From {B.ComboBoxCode.Text, B.DataSetBudgets.Payments.Count}
        ' A description of one space counts as empty. Save shows "Please enter the Description.",
        ' answered by the queued "OK", and nothing is written.
        B.TextBoxDescription.Text = " "
        Ui.Click("OK")
        Ui.Button(B, "Save").PerformClick()
        B.TextBoxDescription.Text = "New plan"
        ' Changing the code to 5 and saving renames the set. The checks below find the 80 line
        ' under set 5 and none left under set 4.
        B.ComboBoxCode.Text = "5"
        Ui.Button(B, "Save").PerformClick()
        Shown.AddRange({B.ComboBoxCode.Text, B.DataSetBudgets.Payments.Count})
        B.Close()

        Ui.Check()
        Assert.Contains("Please enter the Description.", String.Join("|", Ui.Seen))
        Assert.Equal(New Object() {"4    ", 1, "5    ", 1}, Shown.ToArray())
        Assert.Equal("New plan", CStr(Db.Scalar(Bus, "SELECT [Desc] FROM [Budget Sets] WHERE [Set Number] = '5    '")).Trim())
        Assert.Equal(80.0, CDbl(Db.Scalar(Bus, "SELECT [Value 1] FROM [Budgets] WHERE [Set Number] = '5    '")))
        Assert.Equal(0L, Db.Scalar(Bus, "SELECT COUNT(*) FROM [Budgets] WHERE [Set Number] = '4    '"))
    End Sub
End Class
