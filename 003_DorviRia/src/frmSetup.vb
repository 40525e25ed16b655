''' <summary>
''' A setup dialog with two modes chosen by SetupFlag: 0 asks for an Activation Key, any other value
''' asks for the data folder. In key mode, OK accepts a key only when Check_Key passes and
''' Get_Expiry is not before today, then stores the key along with ID, D1 and D2 taken from S(5) and
''' S(6). In folder mode, OK needs a non-blank folder, adds a trailing slash, creates its DAT
''' subfolder and stores it with Setup Complete. CancelFlag is set True on load and becomes False
''' only after a successful OK.
''' </summary>
Public Class frmSetup

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        CancelFlag = True
        Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If SetupFlag = 0 Then
            ' a key whose own expiry has passed is refused, as Check_Expiry would refuse it
            If Not Check_Key(Trim(TextBoxKey.Text), APP_NO, APP_NO) OrElse Get_Expiry() < Today Then
                MessageBox.Show("The Activation Key is not valid.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBoxKey.Focus()
                Exit Sub
            End If
            ' the key's expiry replaces the evaluation's
            Set_RegistryKey("Activation Key", Trim(TextBoxKey.Text))
            Set_RegistryKey("ID", "X")
            Set_RegistryKey("D1", S(5))
            Set_RegistryKey("D2", S(6))
        Else
            If Trim(TextBoxFolder.Text) = "" Then
                MessageBox.Show("Please enter the Folder for the Data Files.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBoxFolder.Focus()
                Exit Sub
            End If
            DATA_PATH = Trim(TextBoxFolder.Text)
            Call Add_Slash(DATA_PATH)
            Call Make_Directory(DATA_PATH & "DAT")
            Set_RegistryKey("Folder for Data Files", DATA_PATH)
            Set_RegistryKey("Setup Complete", "1")
        End If
        CancelFlag = False
        Close()
    End Sub

    Private Sub frmSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SetupFlag: 0 - a new Activation Key, 1 - the Data Files folder, 3 - first run, 4 - setup unfinished
        CancelFlag = True
        Text = APP_NAME & " Setup"
        LabelKey.Visible = SetupFlag = 0
        TextBoxKey.Visible = SetupFlag = 0
        LabelFolder.Visible = SetupFlag <> 0
        TextBoxFolder.Visible = SetupFlag <> 0
        TextBoxFolder.Text = Get_RegistryKey("Folder for Data Files")
        If TextBoxFolder.Text = "" Then TextBoxFolder.Text = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "FINANCAL32")
        Select Case SetupFlag
            Case 0
                Label1.Text = "Please enter a new Activation Key for " & APP_NAME & "."
            Case 1
                Label1.Text = "Please enter the folder that holds the Data Files."
            Case Else
                Label1.Text = "Welcome to " & APP_NAME & ". Please choose the folder for the Data Files."
        End Select
    End Sub

End Class
