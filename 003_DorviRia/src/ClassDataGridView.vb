' Extends DataGridView so that row heights follow one stored value, GridRowHeight, and so that
' Enter acts like Tab. When a row height is pushed, it is stored and the grid is redrawn. When a
' row height is requested later, the stored value replaces the grid's own. Enter is rewritten to
' Tab in both the command-key path and the dialog-key path.
Imports System.Windows.Forms

Public Class classDataGridView : Inherits DataGridView
    ' Optional: if you change a single row(keep this set to True) or all rows (set false)?
    Dim PreserveEqualRowHeights As Boolean = True

    Protected Overrides Sub OnRowHeightInfoPushed(ByVal e As System.Windows.Forms.DataGridViewRowHeightInfoPushedEventArgs)
        MyBase.OnRowHeightInfoPushed(e)

        If PreserveEqualRowHeights Then
            ' Unify the rows of every DataGridView in the Program
            GridRowHeight = CShort(e.Height)
            Me.Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnRowHeightInfoNeeded(ByVal e As System.Windows.Forms.DataGridViewRowHeightInfoNeededEventArgs)
        MyBase.OnRowHeightInfoNeeded(e)

        ' Only a positive stored height overrides; otherwise the height the grid supplied stays.
        If PreserveEqualRowHeights AndAlso GridRowHeight > 0 AndAlso e.Height <> GridRowHeight Then
            e.Height = CInt(GridRowHeight)
        End If
    End Sub


    Protected Overrides Function ProcessCmdKey _
        (ByRef msg As Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Only a plain Enter matches, because Shift or Ctrl adds modifier bits to keyData and the
        ' key then passes through unchanged.
        If keyData = Keys.Enter Then
            keyData = Keys.Tab
            ' The message is rewritten as well so that it matches the changed keyData.
            msg.WParam = New IntPtr(Keys.Tab)
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function


    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Enter Then keyData = Keys.Tab
        Return MyBase.ProcessDialogKey(keyData)
    End Function


End Class
