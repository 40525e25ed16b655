Imports DorviRia
Imports Microsoft.Win32

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program in this process the way Sub Main does, answering its dialogs.
''' </summary>
Public Module Program
    Friend ReadOnly Property Forms As DorviRia.My.MyProject.MyForms
        Get
            Return DorviRia.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Calls a form's private handler, as its control would.</summary>
    Public Sub Raise(ByVal Form As Form, ByVal Handler As String, ByVal e As EventArgs)
        Form.GetType().GetMethod(Handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form, {Form, e})
    End Sub

    ''' <summary>Runs SQL on the open business.</summary>
    Public Sub Run(ByVal ParamArray SQL() As String)
        For Each S As String In SQL
            cn.Execute(S)
        Next
    End Sub

    ''' <summary>
    ''' Types a line into a grid as a user does: its page shown, New, then each cell in turn (by
    ''' data property) through the grid's editing control.
    ''' </summary>
    Public Sub Enter_Line(ByVal Grid As DataGridView, ByVal ParamArray Cells() As String)
        Dim Page As TabPage = Grid.Parent
        CType(Page.Parent, TabControl).SelectedTab = Page
        Ui.Button(Grid.FindForm(), "New").PerformClick()
        For I As Integer = 0 To Cells.Length - 1 Step 2
            Dim Name As String = Cells(I)
            Grid.CurrentCell = Grid.Item(Grid.Columns.Cast(Of DataGridViewColumn)().First(Function(C) C.DataPropertyName = Name).Index, Grid.CurrentCell.RowIndex)
            Grid.BeginEdit(True)
            Grid.EditingControl.Text = Cells(I + 1)
            Grid.EndEdit()
        Next
    End Sub

    Public Sub Fresh()
        Try
            cn.Close()
        Catch ex As Exception
        End Try
        PRODUCT = "FINANCIAL"
        Get_Config()
        Registry.CurrentUser.DeleteSubKeyTree(REG_KEY, False)
        Array.Clear(S, 0, S.Length)
        Ui.Reset()
    End Sub

    ''' <summary>
    ''' A first run: setup with a new data folder, the evaluation warning, business 1 made from
    ''' the template given, its parameters closed, and the business opened. Returns the folder.
    ''' </summary>
    Public Function First_Run(Optional ByVal Template As Integer = 0) As String
        Dim Data As String = NewFolder().TrimEnd("/"c)
        Fresh()
        Ui.Act(Sub(F) CType(F, frmSetup).TextBoxFolder.Text = Data)
        Ui.Click("OK", "OK", "Yes")
        Ui.Act(Sub(F)
                   CType(F, frmSelectTemplate).ListBoxTemplates.SelectedIndex = Template
                   Ui.Button(F, "OK").PerformClick()
               End Sub)
        Ui.Act(Sub(F) F.Close())
        Start_Up()
        Forms.frmMenu.Show()
        Return Data & "\"
    End Function
End Module
