Public Class frmFind

    Private Sub frmFind_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Item 0 searches the first list Find_Code is given, item 1 the second.
        ComboBox1.Items.AddRange(New Object() {"Code", "Description"})
        ComboBox1.SelectedIndex = 0
    End Sub

End Class
