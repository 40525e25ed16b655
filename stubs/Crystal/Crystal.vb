' Stand-in for the Crystal Reports runtime (a report renderer), which these machines lack.
' No .rpt file is read: a report is its title, its headings and the rows of the tables in its
' data files (the connections after the first, which is the business file). The viewer shows
' that text, ExportToDisk writes it and PrintToPrinter prints it.
Imports System.Drawing.Printing
Imports Mono.Data.Sqlite

Namespace CrystalDecisions.Shared

    Public Enum ExportFormatType
        PortableDocFormat = 5
    End Enum

    Public Enum PaperOrientation
        Landscape = 2
    End Enum

    Public Class DrillSubreportEventArgs : Inherits EventArgs
        Public Handled As Boolean
    End Class

    Public Class ConnectionInfo
        Public DatabaseName As String = ""

        ''' <summary>
        ''' Only Database is kept. Server, User and Password are ignored here, unlike the real
        ''' ConnectionInfo, which stores them.
        ''' </summary>
        Public Sub SetConnection(ByVal Server As String, ByVal Database As String, ByVal User As String, ByVal Password As String)
            DatabaseName = Database
        End Sub
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class SummaryInfo
        Public ReportTitle As String = ""
        Public ReportComments As String = ""
        Public ReportAuthor As String = ""
    End Class

    Public Class PrintOptions
        Public PaperOrientation As CrystalDecisions.Shared.PaperOrientation
        Public PrinterName As String = ""
    End Class

    Public Class ReportDocument : Implements IDisposable
        Public FileName As String = ""
        ''' <summary>
        ''' Never applied here, so every row of every table is shown, unlike Crystal Reports, which
        ''' selects records by this formula.
        ''' </summary>
        Public RecordSelectionFormula As String = ""
        Public ReadOnly SummaryInfo As New SummaryInfo
        Public ReadOnly PrintOptions As New PrintOptions
        Public ReadOnly DataSourceConnections As New List(Of CrystalDecisions.Shared.ConnectionInfo) From {
            New CrystalDecisions.Shared.ConnectionInfo, New CrystalDecisions.Shared.ConnectionInfo, New CrystalDecisions.Shared.ConnectionInfo}
        Public ReadOnly Subreports As New List(Of ReportDocument)

        ''' <summary>The report as text: title, headings, then each data table and its rows.</summary>
        Public Function Lines() As List(Of String)
            Dim Text As New List(Of String) From {SummaryInfo.ReportTitle}
            If Trim(SummaryInfo.ReportComments) <> "" Then Text.Add(SummaryInfo.ReportComments)
            If Trim(SummaryInfo.ReportAuthor) <> "" Then Text.Add(SummaryInfo.ReportAuthor)
            For I As Integer = 1 To DataSourceConnections.Count - 1
                Dim File As String = DataSourceConnections(I).DatabaseName.Replace("\", "/")
                If File = "" OrElse Not IO.File.Exists(File) Then Continue For
                Using Conn As New SqliteConnection("Data Source=" & File)
                    Conn.Open()
                    Dim Tables As New List(Of String)
                    Using Cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY rowid", Conn)
                        Using Reader As SqliteDataReader = Cmd.ExecuteReader()
                            While Reader.Read()
                                Tables.Add(Reader.GetString(0))
                            End While
                        End Using
                    End Using
                    For Each Table As String In Tables
                        Text.Add("")
                        Text.Add(Table)
                        Using Cmd As New SqliteCommand("SELECT * FROM [" & Table & "] ORDER BY rowid", Conn)
                            Using Reader As SqliteDataReader = Cmd.ExecuteReader()
                                Dim Row(Reader.FieldCount - 1) As Object
                                Text.Add(String.Join(vbTab, Enumerable.Range(0, Reader.FieldCount).Select(Function(C) Reader.GetName(C))))
                                While Reader.Read()
                                    Reader.GetValues(Row)
                                    Text.Add(String.Join(vbTab, Row.Select(Function(V) Trim(CStr(If(TypeOf V Is DBNull, "", V))))))
                                End While
                            End Using
                        End Using
                    Next
                End Using
            Next
            Return Text
        End Function

        ''' <summary>
        ''' Format is ignored and plain text lines are written, unlike Crystal Reports, which writes
        ''' the file in the format asked for, such as PDF.
        ''' </summary>
        Public Sub ExportToDisk(ByVal Format As CrystalDecisions.Shared.ExportFormatType, ByVal FileName As String)
            IO.File.WriteAllLines(FileName, Lines())
        End Sub

        ''' <summary>
        ''' StartPage, EndPage and Collated are ignored and the whole text prints, unlike Crystal
        ''' Reports, which prints only the pages asked for.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal Copies As Integer, ByVal Collated As Boolean, ByVal StartPage As Integer, ByVal EndPage As Integer)
            Dim Text As List(Of String) = Lines(), Line As Integer = 0
            Dim Document As New PrintDocument
            If PrintOptions.PrinterName <> "" Then Document.PrinterSettings.PrinterName = PrintOptions.PrinterName
            Document.PrinterSettings.Copies = CShort(Math.Max(1, Copies))
            Document.DefaultPageSettings.Landscape = PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
            AddHandler Document.PrintPage, Sub(sender, e)
                                               Using Font As New Font("Courier New", 9)
                                                   Dim Y As Single = e.MarginBounds.Top
                                                   While Line < Text.Count AndAlso Y + Font.Height <= e.MarginBounds.Bottom
                                                       e.Graphics.DrawString(Text(Line).Replace(vbTab, "  "), Font, Brushes.Black, e.MarginBounds.Left, Y)
                                                       Y += Font.Height
                                                       Line += 1
                                                   End While
                                               End Using
                                               e.HasMorePages = Line < Text.Count
                                           End Sub
            Document.Print()
        End Sub

        ''' <summary>
        ''' Close and Dispose do nothing here, while the real ReportDocument releases the loaded
        ''' report.
        ''' </summary>
        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
    End Enum

    ''' <summary>Shows the report's text on one tab page.</summary>
    Public Class CrystalReportViewer : Inherits UserControl
        Public ActiveViewIndex As Integer
        Public ShowCloseButton As Boolean
        Public ShowGroupTreeButton As Boolean
        Public ShowParameterPanelButton As Boolean
        Public ToolPanelView As ToolPanelViewType
        Public Event DrillDownSubreport(ByVal source As Object, ByVal e As CrystalDecisions.Shared.DrillSubreportEventArgs)
        Private ReadOnly Page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill}
        Private Source As Object

        Public Sub New()
            Dim Frame As New Panel With {.Dock = DockStyle.Fill}
            Dim Tabs As New TabControl With {.Dock = DockStyle.Fill}
            Tabs.TabPages.Add("Main Report")
            Tabs.TabPages(0).Controls.Add(Page)
            Frame.Controls.Add(Tabs)
            Controls.Add(Frame)
        End Sub

        Public Property ReportSource As Object
            Get
                Return Source
            End Get
            Set(ByVal Value As Object)
                Source = Value
                Page.Lines = CType(Value, CrystalDecisions.CrystalReports.Engine.ReportDocument).Lines().ToArray()
            End Set
        End Property

        ''' <summary>
        ''' Does nothing here, unlike the real viewer, which changes its zoom.
        ''' </summary>
        Public Sub Zoom(ByVal ZoomLevel As Integer)
        End Sub
    End Class
End Namespace
