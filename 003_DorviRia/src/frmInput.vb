Public Class frmInput

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        CancelFlag = True
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' TextBoxPassword holds the password the entry must match, when one is asked for.
        If TextBoxPassword.Text <> "" And TextBoxInput.Text <> TextBoxPassword.Text Then
            MessageBox.Show("The password is not correct.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBoxInput.SelectAll()
            TextBoxInput.Focus()
            Exit Sub
        End If
        CancelFlag = False
        DialogResult = DialogResult.OK
    End Sub

    Private Sub TextBoxInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxInput.KeyPress
        If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
    End Sub

End Class
