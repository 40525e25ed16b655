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

    Private Sub frmInput_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim X11 As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11")
        Dim Keyboard As Object

        ' Mono (X11) keeps Alt down when the window that took Alt+X, the parameters of a new business,
        ' closes with no other window of the program left to take the key's release: the letters
        ' typed here would press the buttons as Alt+letter. Its keyboard is reset as it is when the
        ' program loses the focus.
        If X11 Is Nothing OrElse (ModifierKeys And Keys.Alt) = 0 Then Exit Sub
        Keyboard = X11.GetField("Keyboard", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Keyboard.GetType().GetMethod("ResetKeyState").Invoke(Keyboard, New Object() {IntPtr.Zero, Nothing})
    End Sub

    Private Sub TextBoxInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxInput.KeyPress
        If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
    End Sub

End Class
