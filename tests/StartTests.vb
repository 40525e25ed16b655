Imports Xunit
Imports DorviRia

Public Class StartTests
    <Fact> Public Sub First_Run_Sets_Up_And_Opens_A_New_Business()
        Dim Data As String = First_Run()

        Assert.Equal(0, Ui.Pending)
        Assert.Equal(Data, Get_RegistryKey("Folder for Data Files"))
        Assert.Equal("1", Get_RegistryKey("Setup Complete"))
        Assert.Equal("X", Get_RegistryKey("ID"))
        Assert.Contains("Please confirm that you wish to create a new Business 1 ?", String.Join("|", Ui.Seen))
        Assert.Equal(DateSerial(Today.Year, Today.Month + 2, 1), Get_Expiry())
        Assert.Equal("1", IO.File.ReadAllText(Data.Replace("\", "/") & "DAT/FINDRVR.DAT").Trim())
        Dim Bus As String = Data.Replace("\", "/") & "BUS1/FINANCAL.MDB"
        Assert.Equal(7L, Db.Scalar(Bus, "SELECT [Version Number] FROM [Business Parameters]"))
        Assert.Equal(10L, Db.Scalar(Bus, "SELECT COUNT(*) FROM [Analysis Codes] WHERE [Type] = 0"))
        Assert.Equal("200", Db.Scalar(Bus, "SELECT [Outputs] FROM [Special Codes]"))
        Assert.Equal("003", Db.Scalar(Bus, "SELECT [Control 1] FROM [Aggregate Codes] WHERE [Code] = '300'"))
        Assert.Equal("FINANCIALdata Accounts : " & Space(32), Forms.frmMenu.Text)
    End Sub

    <Fact> Public Sub Setup_Refuses_A_Wrong_Activation_Key()
        First_Run()
        Ui.Act(Sub(F)
                   CType(F, frmSetup).TextBoxKey.Text = "ABCDEFGHIJ"
                   Ui.Button(F, "OK").PerformClick()
               End Sub)
        Ui.Click("OK", "Cancel")
        Show_Setup(0)

        Assert.True(CancelFlag)
        Assert.Contains("The Activation Key is not valid.", String.Join("|", Ui.Seen))
        Assert.Equal("", Get_RegistryKey("Activation Key"))
    End Sub

    <Fact> Public Sub Menu_Makes_A_Second_Business_From_A_Template()
        Dim Data As String = First_Run().Replace("\", "/")
        Ui.Click("Yes")
        Ui.Act(Sub(F)
                   CType(F, frmSelectTemplate).ListBoxTemplates.SelectedIndex = 1
                   Ui.Button(F, "OK").PerformClick()
               End Sub)
        Ui.Act(Sub(F) F.Close())
        Dim Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Forms.frmMenu.MenuNewBusiness.PerformClick()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try

        Assert.Equal(0, Ui.Pending)
        Assert.Equal(2, BusNum)
        Assert.Equal("2", IO.File.ReadAllText(Data & "DAT/FINDRVR.DAT").Trim())
        Assert.Equal("Cattle Sales", CStr(Db.Scalar(Data & "BUS2/FINANCAL.MDB", "SELECT [Desc] FROM [Analysis Codes] WHERE [Code] = '2100'")).Trim())
        Assert.Equal("Fees", CStr(Db.Scalar(Data & "BUS1/FINANCAL.MDB", "SELECT [Desc] FROM [Analysis Codes] WHERE [Code] = '2100'")).Trim())
    End Sub

    <Fact> Public Sub Start_Asks_For_The_Password_And_Refuses_A_Wrong_One()
        First_Run()
        cn.Execute("UPDATE [Business Parameters] SET [Password] = 'secret', [Business Name] = 'Hill Farm'")
        cn.Close()
        Ui.Act(Sub(F)
                   CType(F, frmInput).TextBoxInput.Text = "wrong"
                   Ui.Button(F, "OK").PerformClick()
               End Sub)
        Ui.Click("OK")
        Ui.Act(Sub(F)
                   CType(F, frmInput).TextBoxInput.Text = "secret"
                   Ui.Button(F, "OK").PerformClick()
               End Sub)
        Start()

        Assert.Equal(0, Ui.Pending)
        Assert.Contains("The password is not correct.", String.Join("|", Ui.Seen))
        Assert.False(CancelFlag)
        Assert.StartsWith("FINANCIALdata Accounts : Hill Farm", Forms.frmMenu.Text)
    End Sub

    <Fact> Public Sub About_Shows_The_Evaluation()
        First_Run()
        Forms.frmAbout.Show()

        Assert.Equal("Serial Number: Unlicenced", Forms.frmAbout.Label4.Text)
        Assert.Equal("Expires: " & Format(DateSerial(Today.Year, Today.Month + 2, 1), "dd/MM/yyyy"), Forms.frmAbout.Label5.Text)
        Forms.frmAbout.Dispose()
    End Sub

    <Fact> Public Sub Update_Check_Reads_The_Latest_Version_From_The_Update_Address()
        First_Run()
        Dim Latest As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(Latest, "99.0.0.0" & vbLf)
        Set_RegistryKey("Update Address", New Uri(Latest).AbsoluteUri)
        Forms.frmDownloadUpdate.Show()

        Dim Message As Label = Forms.frmDownloadUpdate.Label1
        Assert.Equal("Version 99.0.0.0 of FINANCIALdata is available from " & New Uri(Latest).AbsoluteUri & ".", Message.Text)
        Assert.InRange(Message.GetPreferredSize(New Size(Message.Width, 0)).Height, 1, Message.Height)
        Forms.frmDownloadUpdate.Dispose()
    End Sub

    <Fact> Public Sub Error_Dialog_Shows_The_Message()
        First_Run()
        Ui.Reset()
        MyThreadHandler(Nothing, New Threading.ThreadExceptionEventArgs(New InvalidOperationException("Disk full")))

        Assert.Equal("Failed: Disk full", Ui.Seen.Single())
    End Sub
End Class
