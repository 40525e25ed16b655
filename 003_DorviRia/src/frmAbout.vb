Public Class frmAbout

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strExpiry As String
        Dim nTot As Short
        Dim intCnt As Short

        'Label the form with the application name
        Me.Text = "About " & APP_NAME

        'Get the main program header info
        Label1.Text = APP_NAME
        ' Skips the application name and one separator character; an over-long Mid length just
        ' returns the rest.
        Label2.Text = Mid(APP_STRING, Len(APP_NAME) + 2, Len(APP_STRING))
        ' The publish date is the executable's file timestamp.
        Label3.Text = "Version: " & Get_AppNumber() & "  Published: " & Format(FileDateTime(Reflection.Assembly.GetExecutingAssembly.Location), "dd/MM/yyyy")

        'Add the version number to the serial number
        strExpiry = Get_Serial()
        nTot = 0
        For intCnt = 2 To 5
            nTot = nTot - OPT_FLAG(intCnt)
        Next

        If strExpiry = "0" Then
            strExpiry = "Unlicenced"
        Else
            ' Str pads positive numbers with a leading space. Example: serial "123" with nTot 2
            ' gives 80000 + 123 + 20000 = 100123.
            strExpiry = Str(80000 + Val(strExpiry) + nTot * 10000)
        End If

        'Serial number
        Label4.Text = "Serial Number: " & strExpiry

        'Get the licence expiry
        strExpiry = Format(Get_Expiry(), "dd/MM/yyyy")
        ' Dates after 2040 show as Unlimited.
        If CDate(strExpiry) > CDate("31/12/2040") Then
            strExpiry = "Unlimited"
        End If

        'Licence expiry
        Label5.Text = "Expires: " & strExpiry

        'About notice
        Label6.Text = Replace(COPYRIGHT, APP_NAME, "")
    End Sub

End Class
