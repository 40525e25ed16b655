Imports vb = Microsoft.VisualBasic
Imports ADODB
Partial Public Class frmParameters
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' One recordset for each settings area, created together with the form.
    ''' </summary>
    Dim Interest As New Recordset, Misc As New Recordset, Params As New Recordset, VatCodes As New Recordset

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components may be Nothing when the designer added none, so it is checked before
        ' disposing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
