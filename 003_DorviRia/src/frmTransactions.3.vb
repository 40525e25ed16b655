Partial Public Class frmTransactions
    Inherits System.Windows.Forms.Form

    Private Sub TextBoxPeriod6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod6.Validated
        ' Validated fires only when Validating was not cancelled, so the error mark is cleared
        ' only for an accepted value.
        ErrorProvider1.SetError(Me.TextBoxPeriod6, "")
    End Sub

    Private Sub TextBoxPeriod6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod6.Validating
        ' Cancelling keeps focus in the box until IsValid_Day accepts it; the last argument is the
        ' period number.
        e.Cancel = Not IsValid_Day(ErrorProvider1, Me.TextBoxPeriod6, 6)
    End Sub

    Private Sub TextBoxPeriod7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod7.Enter
        ' Selecting all lets typing replace the whole period value.
        Me.TextBoxPeriod7.SelectAll()
    End Sub

    Private Sub TextBoxPeriod7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPeriod7.TextChanged
        Save_Flag = True
    End Sub

    Private Sub TextBoxPeriod7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod7.Validated
        ErrorProvider1.SetError(Me.TextBoxPeriod7, "")
    End Sub

    Private Sub TextBoxPeriod7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod7.Validating
        e.Cancel = Not IsValid_Day(ErrorProvider1, Me.TextBoxPeriod7, 7)
    End Sub

    Private Sub TextBoxPeriod8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod8.Enter
        Me.TextBoxPeriod8.SelectAll()
    End Sub

    Private Sub TextBoxPeriod8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPeriod8.TextChanged
        Save_Flag = True
    End Sub

    Private Sub TextBoxPeriod8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod8.Validated
        ErrorProvider1.SetError(Me.TextBoxPeriod8, "")
    End Sub

    Private Sub TextBoxPeriod8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod8.Validating
        e.Cancel = Not IsValid_Day(ErrorProvider1, Me.TextBoxPeriod8, 8)
    End Sub

    Private Sub TextBoxPeriod9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod9.Enter
        Me.TextBoxPeriod9.SelectAll()
    End Sub

    Private Sub TextBoxPeriod9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPeriod9.TextChanged
        Save_Flag = True
    End Sub

    Private Sub TextBoxPeriod9_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPeriod9.Validated
        ErrorProvider1.SetError(Me.TextBoxPeriod9, "")
    End Sub

    Private Sub TextBoxPeriod9_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxPeriod9.Validating
        e.Cancel = Not IsValid_Day(ErrorProvider1, Me.TextBoxPeriod9, 9)
    End Sub

    Private Sub Update_Grids()
        ' Validates the focused control first, so a period box with a pending invalid value is
        ' checked before any table is written.
        Me.Validate()

        ' EndEdit commits the row being edited into the table; without it Update would not see the
        ' current row's changes.
        Me.MainAnalysisBindingSource.EndEdit()
        ' The tables are written one after another with no rollback, so an exception here leaves
        ' every later table unsaved.
        Me.Main_AnalysisTableAdapter.Update(Me.DataSetTransactions.Main_Analysis)

        Me.MainLastYearAnalysisBindingSource.EndEdit()
        Me.Main_Last_Year_AnalysisTableAdapter.Update(Me.DataSetTransactions.Main_Last_Year_Analysis)

        Me.MainPrePaymentsAnalysisBindingSource.EndEdit()
        Me.Main_PrePayments_AnalysisTableAdapter.Update(Me.DataSetTransactions.Main_PrePayments_Analysis)

        ' Val yields 0 for empty or non-numeric text ("" or "abc"), so the contra tables are then
        ' left unsaved; "12abc" reads as 12 and negative amounts still save.
        If Val(Me.TextBoxContraValue.Text) = 0 Then Exit Sub

        'ContraAnalysisBindingSource
        Me.ContraAnalysisBindingSource.EndEdit()
        Me.Contra_AnalysisTableAdapter.Update(Me.DataSetTransactions.Contra_Analysis)

        Me.ContraLastYearAnalysisBindingSource.EndEdit()
        Me.Contra_Last_Year_AnalysisTableAdapter.Update(Me.DataSetTransactions.Contra_Last_Year_Analysis)

        Me.ContraPrePaymentsAnalysisBindingSource.EndEdit()
        Me.Contra_PrePayments_AnalysisTableAdapter.Update(Me.DataSetTransactions.Contra_PrePayments_Analysis)

    End Sub

End Class
