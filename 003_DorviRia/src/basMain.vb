Module basMain

    Sub Main()
        Call Start_Up()
        Application.Run(frmMenu)
    End Sub

    ''' <summary>
    ''' Sets the globals, runs the start-up and licence checks and opens the business.
    ''' </summary>
    Sub Start_Up()
        Dim Key As String

        Call InitialiseExceptionHandling()
        PRODUCT = "FINANCIAL"
        APP_NAME = PRODUCT & "data"
        APP_STRING = APP_NAME & " Accounts"
        COPYRIGHT = "Copyright " & APP_NAME
        APP_NO = 1
        Call Get_Config()
        Call Get_TempFolder()
        Call Get_Defaults()
        Call Check_FirstTime()
        ' the Activation Key frmSetup stores; without one the program runs as an evaluation
        Key = Get_RegistryKey("Activation Key")
        Call Check_Expiry(Key)
        Call Check_Serial(Key)
        If Key = "" Then Call Show_Warning()
        Call Get_DataFolder()
        Call Check_DataFiles()
        BusNum = 1
        If No = 0 Then Call New_Business()
        Call Start()
    End Sub

End Module
