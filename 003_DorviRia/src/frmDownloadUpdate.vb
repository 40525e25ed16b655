''' <summary>
''' Reads the file at the Update Address setting, or at a default built from APP_NAME, and parses it
''' as a version to compare with Get_AppNumber. The label reports a newer version, none, or the
''' exception message when the download or either parse fails.
''' </summary>
Public Class frmDownloadUpdate

    Private Sub frmDownloadUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Address As String, Latest As String

        ' the update address is a setting; the file there holds the latest version number
        Address = Get_RegistryKey("Update Address")
        If Address = "" Then Address = "http://localhost/" & APP_NAME & "/version.txt"
        Try
            Latest = New Net.WebClient().DownloadString(Address).Trim()
            If New Version(Latest) > New Version(Get_AppNumber()) Then
                Label1.Text = "Version " & Latest & " of " & APP_NAME & " is available from " & Address & "."
            Else
                Label1.Text = "There is no newer version of " & APP_NAME & " than " & Get_AppNumber() & "."
            End If
        Catch ex As Exception
            Label1.Text = "The update could not be checked: " & ex.Message
        End Try
    End Sub

End Class
