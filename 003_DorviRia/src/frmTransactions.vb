Imports ADODB
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTransactions
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'contains bank cash and all others
    ''' <summary>
    ''' Short holds -32768 to 32767 and starts at 0, so a test for 0 cannot tell an unset field from
    ''' one deliberately set to 0. The same applies to MainTab, Main_Type, OffSet, ThisYearNo and
    ''' Trans_Year.
    ''' </summary>
    Dim Contra_Type As Short
    ''' <summary>
    ''' Boolean fields start as False, so each of these flags is off until code sets it.
    ''' </summary>
    Dim DeleteEnabled As Boolean
    Dim FreeAccess As Boolean
    Dim MainTab As Short
    Dim Main_Type As Short
    Dim New_Flag As Boolean
    Dim OffSet As Short
    Dim Save_Flag As Boolean
    ''' <summary>
    ''' A String field starts as Nothing rather than an empty string. In Visual Basic, Selected_Code
    ''' = "" is True while it is Nothing, but calling a member such as Length on it throws
    ''' NullReferenceException.
    ''' </summary>
    Dim Selected_Code As String
    Dim ThisYearNo As Short
    Dim Trans_Year As Short
End Class
