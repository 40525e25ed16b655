Option Explicit On
Imports System.Threading
Module basErrorHandler

    ''' <summary>
    ''' Call this once at startup. Application.ThreadException catches exceptions on the Windows
    ''' Forms UI thread, and AppDomain.UnhandledException catches those from any other thread, so
    ''' both handlers fill in the same frmError dialog.
    ''' </summary>
    Public Sub InitialiseExceptionHandling()
        Dim currentDomain As AppDomain = AppDomain.CurrentDomain
        AddHandler currentDomain.UnhandledException, AddressOf MyExceptionHandler
        AddHandler Application.ThreadException, AddressOf MyThreadHandler
    End Sub
    ''' <summary>
    ''' The "Error: n" prefix appears only when the VB Err object still holds a nonzero number from
    ''' an earlier On Error context. Otherwise only the exception message is shown.
    ''' </summary>
    Public Sub MyExceptionHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Dim ex As Exception = DirectCast(e.ExceptionObject, Exception)
        frmError.Text = PRODUCT & "data"
        frmError.LabelTitle.Text = frmError.Text & " has encountered a problem and needs to close."
        If Err.Number <> 0 Then
            frmError.LabelError.Text = "Error: " & Err.Number & "  " & ex.Message
        Else
            frmError.LabelError.Text = ex.Message
        End If
        frmError.CheckBoxRestart.Text = "Restart " & frmError.Text
        frmError.ShowDialog()
    End Sub
    ''' <summary>
    ''' This matches MyExceptionHandler but reads the exception straight from
    ''' ThreadExceptionEventArgs. ShowDialog is modal, so the raising thread blocks until the dialog
    ''' closes.
    ''' </summary>
    Public Sub MyThreadHandler(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        frmError.Text = PRODUCT & "data"
        frmError.LabelTitle.Text = frmError.Text & " has encountered a problem and needs to close."
        If Err.Number <> 0 Then
            frmError.LabelError.Text = "Error: " & Err.Number & "  " & e.Exception.Message
        Else
            frmError.LabelError.Text = e.Exception.Message
        End If
        frmError.CheckBoxRestart.Text = "Restart " & frmError.Text
        frmError.ShowDialog()
    End Sub

End Module
