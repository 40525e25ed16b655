Imports System.IO
Imports System.Drawing.Text
Imports System.Drawing.Printing


Module basPrintTextFile

    'Define the Print Document, the Font Face and Size
    Private pageHeader As String
    Private pd As PrintDocument
    Private printFont As Font
    Private printFontBold As Font
    Private streamToPrint As StreamReader


    ''' <summary>
    ''' Prints the text file in 9 point Courier New. Any nonzero Orientation means landscape.
    ''' Errors, including a missing file, are shown to the user and not rethrown.
    ''' </summary>
    Public Sub Print_File(ByVal Title As String, ByVal FileName As String, ByVal Heading1 As String, ByVal Orientation As Short)

        Try

            'Read the text file to print
            streamToPrint = New StreamReader(FileName)

            ' The inner Try closes the reader even when printing fails. The outer Catch then
            ' reports the error.
            Try

                printFont = New Font("Courier New", 9)
                printFontBold = New Font("Courier New", 9, FontStyle.Bold)

                'Define a new print document and set it's properties
                'Attach a print event routine. This will execute each time a page is printed
                Dim printDoc As New PrintDocument
                printDoc.DocumentName = Title

                ' Nothing also compares equal to "", so both mean no heading and the body starts
                ' on row 0.
                If Heading1 <> "" Then
                    pageHeader = Heading1
                Else
                    pageHeader = ""
                End If

                printDoc.DefaultPageSettings.Landscape = (Orientation <> 0)

                ' This handler runs once per page and keeps reading the shared reader, so the
                ' reader is closed only after Print returns.
                AddHandler printDoc.PrintPage, AddressOf pd_PrintPage

                'Execute the print job
                printDoc.Print()

            Finally
                'Close the streamReader
                streamToPrint.Close()
                If printFont IsNot Nothing Then printFont.Dispose()
                If printFontBold IsNot Nothing Then printFontBold.Dispose()

            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Printing", MessageBoxButtons.OK)
        End Try

    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim Count As Integer = 0
        Dim leftMargin As Single = ev.PageBounds.Left + 10
        Dim topMargin As Single = ev.PageBounds.Top + 10
        Dim line As String = Nothing

        'Calculate how many print fonts will fit along the length of the page
        linesPerPage = (ev.PageBounds.Height / printFont.GetHeight(ev.Graphics)) - 6

        'Print the Sub Title
        If pageHeader <> "" Then
            yPos = topMargin + (Count * printFontBold.GetHeight(ev.Graphics))
            ev.Graphics.DrawString(pageHeader, printFontBold, Brushes.Black, leftMargin, yPos, New StringFormat)
            ' The heading takes row 0 and row 1 stays blank, so the body starts on row 2 of every
            ' page.
            Count = 2
        End If

        'Loop until either we run out of text or we reach the page end
        While Count < linesPerPage - 2

            ' Reading resumes where the previous page stopped, because the reader lives at module
            ' level.
            line = streamToPrint.ReadLine()
            If line Is Nothing Then
                'The file has been read to the end
                Exit While
            End If

            'Calculate the next line position based on the height of the printfont
            yPos = topMargin + (Count * printFont.GetHeight(ev.Graphics))

            'Draw the text
            ev.Graphics.DrawString(line, printFont, Brushes.Black, leftMargin, yPos, New StringFormat)

            Count += 1
        End While

        'Print the Footer
        yPos = topMargin + (linesPerPage * printFont.GetHeight(ev.Graphics))
        ' The footer sits at row linesPerPage, at least two rows below the last body row, so it
        ' never overlaps the text.
        ev.Graphics.DrawString(COPYRIGHT, printFont, Brushes.Black, leftMargin, yPos, New StringFormat)

        'If more lines exists, print another page.
        If Not line Is Nothing AndAlso streamToPrint.Peek() <> -1 Then
            ' line is Nothing only when the file ended during this page.
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If

    End Sub

End Module
