Partial Public Class frmBudgets
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Budgets As New ADODB.Recordset
    Private BudgetSets As New ADODB.Recordset
    Private Params As New ADODB.Recordset
    Private Special As New ADODB.Recordset
    Private Snap As New ADODB.Recordset
    ''' <summary>
    ''' The four group headings; valid indexes run from 0 to 3.
    ''' </summary>
    Private T() As String = {"Budgets", "Closing", "Opening Balances", "Valuations"}

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing until something assigns it, so this check prevents a
        ' NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
