''' <summary>
''' Closing this error dialog always ends the program, first relaunching the executable when the
''' restart box is checked.
''' </summary>
Public Class frmError

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub
    Private Sub frmError_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If CheckBoxRestart.Checked Then
            Process.Start((Application.ExecutablePath))
        End If
        End
    End Sub

End Class
