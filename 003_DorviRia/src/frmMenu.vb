''' <summary>
''' The main window: one menu item for each part of the program.
''' </summary>
Public Class frmMenu

    ''' <summary>
    ''' Closing this form ends Application.Run in Main, so the business connection is closed and
    ''' CleanUp_Files runs once, as the program ends.
    ''' </summary>
    Private Sub frmMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        cn.Close()
        Call CleanUp_Files()
    End Sub

    Private Sub MenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAbout.Click
        ' frmAbout is the default instance. Disposing it after the dialog closes makes the next
        ' use of the name create a fresh form, and every item below follows this pattern.
        frmAbout.ShowDialog()
        frmAbout.Dispose()
    End Sub

    Private Sub MenuBudgets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuBudgets.Click
        frmBudgets.ShowDialog()
        frmBudgets.Dispose()
    End Sub

    Private Sub MenuCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalculator.Click
        ' Val gives 0 for a blank or non-numeric entry, which the next line turns into no action.
        ' No upper limit is checked here.
        RepNo = Val(Get_Input("Financial Calculator", "Please enter the number of the Profit and Loss set (1 - 50).", "Set Number:", 2, ""))
        If RepNo < 1 Then Exit Sub
        Call Process_FC()
        ' The completion message shows only when ErrorFlag is False after Process_FC.
        If Not ErrorFlag Then MessageBox.Show("Operation Complete.", "Financial Calculator", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub MenuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuExit.Click
        Close()
    End Sub

    Private Sub MenuNewBusiness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuNewBusiness.Click
        Dim Current As Short = BusNum

        ' New_Business opens the new business on cn itself; Start then opens the one chosen
        cn.Close()
        Call New_Business()
        ' On a cancel the business number held before is restored, so Start reopens the business
        ' that was open.
        If CancelFlag Then BusNum = Current
        Call Start()
    End Sub

    Private Sub MenuParameters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuParameters.Click
        frmParameters.ShowDialog()
        frmParameters.Dispose()
    End Sub

    ''' <summary>
    ''' One handler serves both items. sender Is MenuReceipts is True (-1 in VB) for receipts, so
    ''' Abs gives 1; for payments it is False, giving 0.
    ''' </summary>
    Private Sub MenuPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPayments.Click, MenuReceipts.Click
        ' payments are type 0, receipts type 1, of this year
        TransType = Abs(sender Is MenuReceipts)
        TransYear = 0
        frmTransactions.ShowDialog()
        frmTransactions.Dispose()
    End Sub

    Private Sub MenuProfitAndLoss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuProfitAndLoss.Click
        frmProfitAndLossReports.ShowDialog()
        frmProfitAndLossReports.Dispose()
    End Sub

    Private Sub MenuQuantityCodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuQuantityCodes.Click
        frmQuantityCodes.ShowDialog()
        frmQuantityCodes.Dispose()
    End Sub

    Private Sub MenuSelectiveReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSelectiveReports.Click
        Dim FileNo As Short

        RepNo = Val(Get_Input("Selective Reports", "Please enter the number of the report layout.", "Report Number:", 2, ""))
        If RepNo < 1 Then Exit Sub
        ' the titles file holds one 32-character record a report
        FileNo = FreeFile()
        ' Random access with 32-byte records, so record n starts at byte (n - 1) * 32.
        FileOpen(FileNo, DATA_PATH & "DAT\FINREPS.DAT", OpenMode.Random, , , 32)
        ' A fixed-length FileGet reads as many characters as the string holds. The 32 spaces size
        ' the read and remain the title when the record is missing.
        RepName = Space(32)
        ' Record RepNo is read only when the file is long enough to hold it: report 3 needs at
        ' least 96 bytes.
        If LOF(FileNo) >= RepNo * 32 Then FileGet(FileNo, RepName, RepNo, True)
        FileClose(FileNo)
        frmSelectiveDetails.ShowDialog()
        frmSelectiveDetails.Dispose()
    End Sub

    Private Sub MenuVerifyAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVerifyAnalysis.Click
        Call Verify_Analysis()
    End Sub

    Private Sub MenuVerifyTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVerifyTransactions.Click
        Call Verify_Transactions()
    End Sub

End Class
