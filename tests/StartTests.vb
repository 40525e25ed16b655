Imports Xunit
Imports DorviRia
Imports Microsoft.Win32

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
End Class
