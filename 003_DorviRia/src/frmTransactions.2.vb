Imports ADODB

Partial Public Class frmTransactions
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region " Specifically defined - form level datasets "

    ''' <summary>
    ''' Each recordset is created unopened when the form is constructed.
    ''' </summary>
    Private Details As New ADODB.Recordset
    Private Misc As New ADODB.Recordset
    Private Names As New ADODB.Recordset
    Private Params As New ADODB.Recordset
    Private Special As New ADODB.Recordset
    Private Transactions As New ADODB.Recordset
    Private Snap As New ADODB.Recordset

#End Region

    '
    'variable definitions
    '
    Private AnalT(3, 4) As Double
    ''' <summary>
    ''' Set once when the form is constructed, so a form kept open past midnight keeps the earlier
    ''' date; Today has no time part.
    ''' </summary>
    Private Trans_Date As Date = Today

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
