Imports System.Reflection

''' <summary>
''' Answers the program's modal dialogs as a user would: each step waits for the next dialog
''' (a message box or a form shown with ShowDialog) and acts on it.
''' </summary>
Public Class Ui
    Private Shared ReadOnly Steps As New Queue(Of Action(Of Form))
    Private Shared WithEvents Clock As Timer
    ''' <summary>Caption and message of each dialog answered, in order.</summary>
    Public Shared ReadOnly Seen As New List(Of String)

    ''' <summary>Queues a click on the button with this text, one dialog for each text.</summary>
    Public Shared Sub Click(ParamArray Buttons() As String)
        For Each Text As String In Buttons
            Dim T As String = Text
            Act(Sub(F) Button(F, T).PerformClick())
        Next
    End Sub

    ''' <summary>Queues an action on the next dialog.</summary>
    Public Shared Sub Act(ByVal Action As Action(Of Form))
        If Clock Is Nothing Then
            Clock = New Timer With {.Interval = 50}
            Clock.Start()
        End If
        Steps.Enqueue(Action)
    End Sub

    ''' <summary>Fails with the error of a step that failed, and checks that every step ran.</summary>
    Public Shared Sub Check()
        Dim Failed As String = String.Join(vbLf, Seen.Where(Function(S) S.StartsWith("Failed")))
        If Failed <> "" Then Throw New Exception(Failed)
        If Steps.Count > 0 Then Throw New Exception(Steps.Count & " dialogs never came")
    End Sub

    ''' <summary>Closes the error dialog, whose closing would end the program, once its closing handler is taken off.</summary>
    Public Shared Sub Close_Error(ByVal F As Form)
        Dim Events As ComponentModel.EventHandlerList = GetType(ComponentModel.Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)
        Dim Key As Object = GetType(Form).GetField("FormClosingEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Events.RemoveHandler(Key, Events(Key))
        F.Close()
    End Sub

    Public Shared Sub Reset()
        If Clock Is Nothing Then
            Clock = New Timer With {.Interval = 50}
            Clock.Start()
        End If
        Steps.Clear()
        Seen.Clear()
    End Sub

    Public Shared ReadOnly Property Pending As Integer
        Get
            Return Steps.Count
        End Get
    End Property

    Public Shared Function Button(ByVal Parent As Control, ByVal Text As String) As Button
        For Each C As Control In Parent.Controls
            If TypeOf C Is Button AndAlso C.Text.Replace("&", "") = Text Then Return C
            Dim Found As Button = Button(C, Text)
            If Found IsNot Nothing Then Return Found
        Next
        Return Nothing
    End Function

    Private Shared Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        Dim Top As Form = Nothing
        For Each F As Form In Application.OpenForms
            If F.Modal AndAlso F.Visible Then Top = F
        Next
        If Top Is Nothing Then Exit Sub
        If TypeOf Top Is DorviRia.frmError Then
            ' the program's error dialog: the error is kept, and the dialog closed without ending the program
            Seen.Add("Failed: " & CType(Top, DorviRia.frmError).LabelError.Text)
            Close_Error(Top)
            Exit Sub
        End If
        If Steps.Count = 0 Then Exit Sub
        Dim Message As FieldInfo = Top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Seen.Add(Top.Text & ": " & If(Message Is Nothing, "", CStr(Message.GetValue(Top))))
        ' posted, so that a dialog the step opens does not run inside this tick
        Dim Act As Action(Of Form) = Steps.Dequeue()
        Top.BeginInvoke(Sub()
                            Try
                                Act(Top)
                            Catch ex As Exception
                                Seen.Add("Failed: " & ex.ToString())
                                Top.Close()
                            End Try
                        End Sub)
    End Sub
End Class
