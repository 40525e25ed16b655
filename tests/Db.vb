Imports Mono.Data.Sqlite

''' <summary>Reads a business database file directly, to check what the programs wrote.</summary>
Public Module Db
    Public Function Query(ByVal FileName As String, ByVal SQL As String) As List(Of Object())
        Dim Rows As New List(Of Object())
        Using Conn As New SqliteConnection("Data Source=" & FileName.Replace("\", "/"))
            Conn.Open()
            Using Cmd As SqliteCommand = Conn.CreateCommand()
                Cmd.CommandText = SQL
                Using Reader As SqliteDataReader = Cmd.ExecuteReader()
                    While Reader.Read()
                        Dim Row(Reader.FieldCount - 1) As Object
                        Reader.GetValues(Row)
                        Rows.Add(Row)
                    End While
                End Using
            End Using
        End Using
        Return Rows
    End Function

    Public Function Scalar(ByVal FileName As String, ByVal SQL As String) As Object
        Return Query(FileName, SQL)(0)(0)
    End Function

    Public Function NewFolder() As String
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "dorviria-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "DAT"))
        Return Folder & "/"
    End Function
End Module
