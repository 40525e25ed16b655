' Loads the template table from DAT\TEMPLATES.DAT into Items when the form opens and lists each
' description. OK sets the shared CODE_FILE to the selected template's path and closes. Cancel
' closes without touching CODE_FILE.
Partial Public Class frmSelectTemplate
    Private Items(10, 3) As String

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf frmSelectTemplate_Load
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Show_Help(Me, 0)
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        Dim PATH As String = Items(ListBoxTemplates.SelectedIndex, 2)
        ' An empty subfolder means the file lies directly in DAT. For subfolder X and file A.DAT
        ' the result is PROG_PATH & "DAT\TEMPLATES\X\A.DAT".
        If PATH <> "" Then
            PATH = "\TEMPLATES\" & PATH
        End If
        CODE_FILE = PROG_PATH & "DAT" & PATH & "\" & Items(ListBoxTemplates.SelectedIndex, 3)
        Close()
    End Sub

    Private Sub frmSelectTemplate_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim FileNo As Short, I As Short, J As Short, NoOfItems As Short

        'the templates shipped: a count, then description, subfolder and file name of each
        FileNo = FreeFile()
        FileOpen(FileNo, PROG_PATH & "DAT\TEMPLATES.DAT", OpenMode.Input)
        Input(FileNo, NoOfItems)
        For I = 0 To NoOfItems - 1
            For J = 1 To 3
                ' Columns 1 to 3 hold description, subfolder and file name, and column 0 stays
                ' unused.
                Input(FileNo, Items(I, J))
            Next J
            ListBoxTemplates.Items.Add(Items(I, 1))
        Next I
        FileClose(FileNo)
        ' Selects the first row so that OK has a row to read.
        ListBoxTemplates.SelectedIndex = 0
    End Sub

End Class
