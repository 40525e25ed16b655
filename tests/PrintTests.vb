Imports Xunit
Imports DorviRia

Public Class PrintTests
    ''' <summary>Waits for the printer (CUPS with its cups-pdf printer) to write a new PDF, and returns its text.</summary>
    Public Shared Function Printed(ByVal Since As Date) As String
        Dim Folder As String = "/root/PDF"
        For Try_No As Integer = 1 To 60
            Dim Files = If(IO.Directory.Exists(Folder), IO.Directory.GetFiles(Folder, "*.pdf").Where(Function(F) IO.File.GetLastWriteTime(F) >= Since).ToArray(), New String() {})
            If Files.Length > 0 Then
                Threading.Thread.Sleep(500)
                Dim Text As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & Files(0) & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Return Text.StandardOutput.ReadToEnd()
            End If
            Threading.Thread.Sleep(500)
        Next
        Return ""
    End Function

    <Fact> Public Sub Print_File_Prints_The_Lines_Under_The_Heading()
        Dim Since As Date = Now.AddSeconds(-1)
        Dim FileName As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(FileName, {"Seed      100.00", "Wages      40.00"})
        Print_File("Test Print", FileName, "Cash Book", 0)

        Dim Words As String = System.Text.RegularExpressions.Regex.Replace(Printed(Since), "\s+", " ")
        Assert.StartsWith("Cash Book Seed 100.00 Wages 40.00", Words.Trim())
    End Sub
End Class
