Imports Xunit
Imports DorviRia

Public Class PrintTests
    ''' <summary>The PDF files that CUPS's cups-pdf printer has written: it prints into PDF in the home of the printing user in the password file.</summary>
    Public Shared Function Printed() As String()
        For Each User As String In IO.File.ReadAllLines("/etc/passwd")
            If User.StartsWith(Environment.UserName & ":") AndAlso IO.Directory.Exists(User.Split(":"c)(5) & "/PDF") Then Return IO.Directory.GetFiles(User.Split(":"c)(5) & "/PDF", "*.pdf")
        Next
        Return New String() {}
    End Function

    ''' <summary>Waits for the printer to write a PDF that is not one of those printed before, and returns its text.</summary>
    Public Shared Function Printed(ByVal Before() As String) As String
        For Try_No As Integer = 1 To 60
            Dim Files() As String = Printed().Except(Before).ToArray()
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
        First_Run()
        Dim Before() As String = Printed()
        Dim FileName As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(FileName, {"Seed      100.00", "Wages      40.00"})
        Print_File("Test Print", FileName, "Cash Book", 0)

        Dim Words As String = System.Text.RegularExpressions.Regex.Replace(Printed(Before), "\s+", " ")
        Assert.StartsWith("Cash Book Seed 100.00 Wages 40.00", Words.Trim())
    End Sub
End Class
