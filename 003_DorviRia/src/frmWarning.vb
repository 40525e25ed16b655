''' <summary>
''' Warning dialog that closes itself when its OK button is clicked.
''' </summary>
Public Class frmWarning

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

End Class
