' Loads a Crystal Reports file, points its data connections and those of its subreports at
' database files, and fills in the title, headings and selection formula. It then shows the report
' in the viewer, prints it, or exports it as a PDF. The one report object lasts as long as the
' form and is closed and disposed when the form closes.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

Public Class frmViewer
    ''' <summary>
    ''' Shared by Load_Report and CleanUp_Report, so a loaded report stays open until the form
    ''' closes.
    ''' </summary>
    Dim Report As New ReportDocument

    Public Sub CleanUp_Report()
        Report.Close()
        Report.Dispose()
    End Sub

    Private Sub CrystalReportViewer1_DrillDownSubreport(ByVal source As Object, ByVal e As DrillSubreportEventArgs) Handles CrystalReportViewer1.DrillDownSubreport
        ' Marking the event handled stops the viewer from opening a subreport in its own tab.
        e.Handled = True
    End Sub

    Private Sub frmViewer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        CleanUp_Report()
    End Sub

    Private Sub frmViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Hide_CrystalViewerTab()
    End Sub

    Private Sub Hide_CrystalViewerTab()
        'This procedure will hide the unwanted tabs which are located on the top left of the main Crystal Viewer ToolStrip...
        Dim TabControl As TabControl = CrystalReportViewer1.Controls.Item(0).Controls(0)

        ' A one-pixel fixed item size with button appearance leaves the tab headers with no
        ' visible height.
        With TabControl
            .ItemSize = New Size(0, 1)
            .SizeMode = TabSizeMode.Fixed
            .Appearance = TabAppearance.Buttons
        End With
    End Sub

    Public Function Load_Report(ByVal Title As String, ByVal FileName As String, ByVal Heading1 As String, ByVal Heading2 As String, ByVal Formula As String, ByVal Destination As Int16, ByVal Copies As Int16, ByVal Orientation As Int16, ByVal File1 As String, ByVal File2 As String, ByVal ExportFile As String, ByVal ZoomFactor As Int16, ByVal PrinterName As String) As Boolean
        Dim i As Int16
        Dim j As Int16
        Dim SourceFile As String

        On Error GoTo Error_Handler

        Report.FileName = PROG_PATH & FileName & ".rpt"
        ' The connection index picks the source. A report with four connections gets BUS_FILE,
        ' File1, File2 and File2 again.
        For i = 0 To Report.DataSourceConnections.Count - 1
            Select Case i
                Case 0
                    SourceFile = BUS_FILE
                Case 1
                    SourceFile = File1
                Case Else
                    SourceFile = File2
            End Select
            Report.DataSourceConnections(i).SetConnection("", SourceFile, "Admin", "")
            For j = 0 To Report.Subreports.Count - 1
                ' Some subreports have fewer connections than the main report, so this skips
                ' indexes they lack.
                If i < Report.Subreports(j).DataSourceConnections.Count Then
                    Report.Subreports(j).DataSourceConnections(i).SetConnection("", SourceFile, "Admin", "")
                End If
            Next
        Next
        Report.SummaryInfo.ReportTitle = Title
        Report.RecordSelectionFormula = Formula
        Report.SummaryInfo.ReportComments = Heading1
        Report.SummaryInfo.ReportAuthor = Heading2
        ' A Destination other than 0, 1 or 2 does nothing, but the function still returns True.
        Select Case Destination
            Case 0
                CrystalReportViewer1.ReportSource = Report
                CrystalReportViewer1.Zoom(ZoomFactor)
            Case 1
                ' A report designed in landscape stays landscape, and any other report takes the
                ' Orientation given.
                If Report.PrintOptions.PaperOrientation <> PaperOrientation.Landscape Then Report.PrintOptions.PaperOrientation = Orientation
                If PrinterName <> "" Then Report.PrintOptions.PrinterName = PrinterName
                ' Prints uncollated, pages 1 to 10000.
                Report.PrintToPrinter(Copies, False, 1, 10000)
            Case 2
                If My.Computer.FileSystem.FileExists(ExportFile) Then My.Computer.FileSystem.DeleteFile(ExportFile)
                Report.ExportToDisk(ExportFormatType.PortableDocFormat, ExportFile)
        End Select

        Return True

Error_Handler:
        ' A blank error description still returns False, but no message is shown.
        If Trim(Err.Description()) <> "" Then MessageBox.Show(Err.Description(), APP_NAME, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return False
    End Function

End Class
