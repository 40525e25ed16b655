Imports Xunit
Imports DorviRia

Public Class ParameterTests
    <Fact> Public Sub Parameters_Are_Saved_And_Shown_Again()
        Dim Data As String = First_Run().Replace("\", "/")
        Dim Shown As New List(Of Object)
        Ui.Act(Sub(F)
                   Dim P As frmParameters = F
                   Shown.Add(P.NumericBoxInterestRate3.Value)
                   P.TextBoxBusinessName.Text = "Hill Farm"
                   P.TextBoxAddress1.Text = "Top Road"
                   P.RadioButtonQuarterlyVat.Checked = True
                   P.RadioButtonQuarterlyOffset2.Checked = True
                   P.NumericBoxInterestRate3.Value = 7.5D
                   P.TextBoxChequeNumber.Text = "100200"
                   Ui.Button(F, "Save").PerformClick()
                   Ui.Button(F, "Exit").PerformClick()
               End Sub)
        Forms.frmMenu.MenuParameters.PerformClick()
        Ui.Act(Sub(F)
                   Dim P As frmParameters = F
                   Shown.AddRange({P.TextBoxBusinessName.Text, P.TextBoxAddress1.Text, P.RadioButtonQuarterlyVat.Checked _
                       , P.RadioButtonQuarterlyOffset2.Checked, P.RadioButtonQuarterlyOffset2.Enabled, P.NumericBoxInterestRate3.Value _
                       , P.TextBoxChequeNumber.Text, P.NumericBoxVatRate1.Value})
                   Ui.Button(F, "Exit").PerformClick()
               End Sub)
        Forms.frmMenu.MenuParameters.PerformClick()

        Assert.Equal(New Object() {10D, "Hill Farm", "Top Road", True, True, True, 7.5D, "100200", 20D}, Shown.ToArray())
        Assert.Equal("Hill Farm", IO.File.ReadAllText(Data & "DAT/FINNAMES.DAT").Trim())
        Assert.Equal("7.5", Db.Scalar(Data & "BUS1/FINANCAL.MDB", "SELECT [Desc] FROM [Interest Codes] WHERE [Code] = 3"))
        Assert.Equal(Today.ToOADate(), CDbl(Db.Scalar(Data & "BUS1/FINANCAL.MDB", "SELECT [Vat Date] FROM [Business Parameters]")))
    End Sub

    <Fact> Public Sub A_Letter_In_A_Number_Box_Is_Refused_And_Closing_Asks_To_Save()
        First_Run()
        Dim P As New frmParameters
        P.Show()
        P.TextBoxChequeNumber.Text = "12a"

        Assert.False(P.ValidateChildren())
        Assert.Equal("Please enter the Last Cheque Number", P.ErrorProvider1.GetError(P.TextBoxChequeNumber))
        Ui.Click("Cancel")
        P.Close()
        Assert.Contains("Save Changes ?", Ui.Seen.Last())
        Assert.True(P.Visible)
        P.TextBoxChequeNumber.Text = "12"
        Ui.Click("No")
        P.Close()
        Assert.True(P.IsDisposed)
    End Sub
End Class
