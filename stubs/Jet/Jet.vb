' Stand-in for the ADODB and ADOX COM libraries and the Jet engine, which these machines lack.
' Only the members the programs call. The work goes to SQLite through Mono.Data.Sqlite: a
' database is one file at the path given, the few Jet forms the code writes are translated, and
' dates are kept as Jet keeps them, as a day number (an OLE date).
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenForwardOnly = 0
        adOpenDynamic = 2
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockReadOnly = 1
        adLockOptimistic = 3
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Enum EditModeEnum
        adEditNone = 0
        adEditInProgress = 1
    End Enum

    Public Class Connection
        Friend Db As SqliteConnection

        Public Sub Open(ByVal ConnectionString As String)
            Dim FileName As String = Jet.DataSource(ConnectionString)
            If Db IsNot Nothing Then Jet.Fail(3705, "Operation is not allowed when the object is open.")
            If Not File.Exists(FileName) Then Jet.Fail(3024, "Could not find file '" & FileName & "'.")
            Db = New SqliteConnection("Data Source=" & FileName)
            Db.Open()
        End Sub

        Public Sub Close()
            If Db Is Nothing Then Jet.Fail(3704, "Operation is not allowed when the object is closed.")
            Db.Close()
            Db.Dispose()
            Db = Nothing
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(Db Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        ''' <summary>
        ''' Nothing is returned here, so a SELECT run through this gives no rows back, unlike ADO's
        ''' Connection.Execute, which returns them in a Recordset.
        ''' </summary>
        Public Sub Execute(ByVal CommandText As String)
            Run(CommandText, Nothing)
        End Sub

        Friend Function Run(ByVal CommandText As String, ByVal Parameters As Object()) As Integer
            Dim Count As Integer
            Using Cmd As SqliteCommand = Prepare(CommandText, Parameters)
                Try
                    Count = Cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Jet.Fail(ex)
                End Try
            End Using
            Dim m As Match = Regex.Match(CommandText, "^\s*CREATE\s+TABLE\s+\[([^\]]+)\]", RegexOptions.IgnoreCase)
            If m.Success Then Add_Limits(m.Groups(1).Value, CommandText)
            Return Count
        End Function

        Friend Function Prepare(ByVal CommandText As String, ByVal Parameters As Object()) As SqliteCommand
            If Db Is Nothing Then Jet.Fail(3709, "The connection cannot be used to perform this operation. It is either closed or invalid in this context.")
            Dim Cmd As SqliteCommand = Db.CreateCommand()
            Cmd.CommandText = Jet.Translate(CommandText)
            If Parameters IsNot Nothing Then
                For I As Integer = 0 To Parameters.Length - 1
                    Cmd.Parameters.Add(New SqliteParameter("@p" & I, Jet.ToDb(Parameters(I))))
                Next
            End If
            Return Cmd
        End Function

        ' Jet keeps a text column to its declared size; SQLite does not, so triggers cut it.
        Private Sub Add_Limits(ByVal Table As String, ByVal CommandText As String)
            Dim Cuts As New List(Of String)
            For Each m As Match In Regex.Matches(CommandText, "\[([^\]]+)\]\s*TEXT\s*\((\d+)\)", RegexOptions.IgnoreCase)
                Cuts.Add("[" & m.Groups(1).Value & "] = substr([" & m.Groups(1).Value & "], 1, " & m.Groups(2).Value & ")")
            Next
            If Cuts.Count = 0 Then Exit Sub
            For Each Action As String In {"INSERT", "UPDATE"}
                Run("CREATE TRIGGER [" & Table & " " & Action & "] AFTER " & Action & " ON [" & Table & "] BEGIN UPDATE [" _
                    & Table & "] SET " & String.Join(", ", Cuts) & " WHERE rowid = NEW.rowid; END", Nothing)
            Next
        End Sub
    End Class

    Public Class Command
        Public ActiveConnection As Connection
        Public CommandText As String

        ' Parameters are the values of the ? marks, in order, as ADO takes them.
        Public Function Execute(Optional ByRef RecordsAffected As Object = Nothing, Optional ByVal Parameters As Object = Nothing) As Recordset
            Dim Values As Object() = If(Parameters Is Nothing, Nothing, CType(Parameters, Object()))
            If Regex.IsMatch(CommandText, "^\s*SELECT\b", RegexOptions.IgnoreCase) Then
                Dim RS As New Recordset
                RS.Load(ActiveConnection, CommandText, Values)
                Return RS
            End If
            RecordsAffected = ActiveConnection.Run(CommandText, Values)
            Return Nothing
        End Function
    End Class

    Public Class Recordset
        Private Conn As Connection
        Private Table As String
        Private Names As List(Of String)
        Private Types As New List(Of String)
        Private Rows As New List(Of Object())
        Private Pos As Integer
        Private Edit As Object()
        Private Adding As Boolean

        ''' <summary>
        ''' CursorType and LockType are ignored here. All rows are read at once, and a SELECT * FROM
        ''' [table] result can always be edited, unlike ADO, where a read-only lock refuses changes
        ''' and a dynamic cursor sees changes made elsewhere.
        ''' </summary>
        Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Object = Nothing _
                , Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly _
                , Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly)
            If ActiveConnection Is Nothing Then Jet.Fail(3709, "The connection cannot be used to perform this operation. It is either closed or invalid in this context.")
            Load(ActiveConnection, CStr(Source), Nothing)
        End Sub

        Friend Sub Load(ByVal Connection As Connection, ByVal SQL As String, ByVal Parameters As Object())
            If Names IsNot Nothing Then Jet.Fail(3705, "Operation is not allowed when the object is open.")
            Dim m As Match = Regex.Match(SQL, "^\s*SELECT\s+\*\s+FROM\s+\[([^\]]+)\]", RegexOptions.IgnoreCase)
            Table = Nothing
            If m.Success Then
                Table = m.Groups(1).Value
                SQL = "SELECT rowid AS [__rowid], " & SQL.Substring(SQL.IndexOf("*"c))
            End If
            Conn = Connection
            Names = New List(Of String)
            Using Cmd As SqliteCommand = Conn.Prepare(SQL, Parameters)
                Try
                    Using Reader As SqliteDataReader = Cmd.ExecuteReader()
                        For I As Integer = 0 To Reader.FieldCount - 1
                            Names.Add(Reader.GetName(I))
                            Types.Add(Reader.GetDataTypeName(I))
                        Next
                        While Reader.Read()
                            Dim Row(Names.Count - 1) As Object
                            For I As Integer = 0 To Names.Count - 1
                                Row(I) = Jet.FromDb(Reader.GetValue(I), Types(I))
                            Next
                            Rows.Add(Row)
                        End While
                    End Using
                Catch ex As SqliteException
                    Names = Nothing
                    Jet.Fail(ex)
                End Try
            End Using
            Pos = 0
        End Sub

        Public Sub Close()
            If Names Is Nothing Then Jet.Fail(3704, "Operation is not allowed when the object is closed.")
            Names = Nothing
            Types.Clear()
            Rows.Clear()
            Edit = Nothing
            Adding = False
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(Names Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        ''' <summary>
        ''' After AddNew this gives adEditInProgress, unlike ADO, which reports adEditAdd for a new
        ''' record.
        ''' </summary>
        Public ReadOnly Property EditMode As EditModeEnum
            Get
                Return If(Edit Is Nothing, EditModeEnum.adEditNone, EditModeEnum.adEditInProgress)
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return Pos >= Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Counts every row read, whatever the cursor type, unlike ADO, which gives -1 when the
        ''' cursor cannot report a count, as with forward-only.
        ''' </summary>
        Public ReadOnly Property RecordCount As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Return Fields(Index)
            End Get
        End Property

        ''' <summary>
        ''' At EOF this does nothing, unlike ADO, which raises an error when MoveNext is called with
        ''' EOF already True.
        ''' </summary>
        Public Sub MoveNext()
            If Edit IsNot Nothing Then Update()
            If Pos < Rows.Count Then Pos += 1
            While Pos < Rows.Count AndAlso Rows(Pos) Is Nothing
                Pos += 1
            End While
        End Sub

        Public Sub MoveLast()
            If Edit IsNot Nothing Then Update()
            Pos = Rows.Count - 1
        End Sub

        Public Sub AddNew()
            If Table Is Nothing Then Jet.Fail(3251, "Current Recordset does not support updating.")
            Edit = New Object(Names.Count - 1) {}
            For I As Integer = 0 To Names.Count - 1
                Edit(I) = DBNull.Value
            Next
            Adding = True
        End Sub

        Public Sub CancelUpdate()
            Edit = Nothing
            Adding = False
        End Sub

        Public Sub Update()
            If Edit Is Nothing Then Exit Sub
            If Table Is Nothing Then Jet.Fail(3251, "Current Recordset does not support updating.")
            Dim Cols As New List(Of String), Values As New List(Of Object), RowId As Object
            For I As Integer = 1 To Names.Count - 1
                If Adding AndAlso Edit(I) Is DBNull.Value Then Continue For
                Cols.Add("[" & Names(I) & "]")
                Values.Add(Edit(I))
            Next
            If Adding Then
                Conn.Run("INSERT INTO [" & Table & "] (" & String.Join(",", Cols) & ") VALUES (" _
                        & String.Join(",", Cols.ConvertAll(Function(C) "?")) & ")", Values.ToArray())
                Using Cmd As SqliteCommand = Conn.Prepare("SELECT last_insert_rowid()", Nothing)
                    RowId = Cmd.ExecuteScalar()
                End Using
                Rows.Add(Nothing)
                Pos = Rows.Count - 1
            Else
                RowId = Rows(Pos)(0)
                Values.Add(RowId)
                Conn.Run("UPDATE [" & Table & "] SET " & String.Join(",", Cols.ConvertAll(Function(C) C & " = ?")) _
                        & " WHERE rowid = ?", Values.ToArray())
            End If
            Edit = Nothing
            Adding = False
            Using Cmd As SqliteCommand = Conn.Prepare("SELECT rowid, * FROM [" & Table & "] WHERE rowid = ?", {RowId})
                Using Reader As SqliteDataReader = Cmd.ExecuteReader()
                    Reader.Read()
                    Dim Row(Names.Count - 1) As Object
                    For I As Integer = 0 To Names.Count - 1
                        Row(I) = Jet.FromDb(Reader.GetValue(I), Types(I))
                    Next
                    Rows(Pos) = Row
                End Using
            End Using
        End Sub

        Public Sub Delete()
            If Table Is Nothing Then Jet.Fail(3251, "Current Recordset does not support updating.")
            If EOF Then Jet.Fail(3021, "Either BOF or EOF is True, or the current record has been deleted.")
            Conn.Run("DELETE FROM [" & Table & "] WHERE rowid = ?", {Rows(Pos)(0)})
            Edit = Nothing
            Rows(Pos) = Nothing
        End Sub

        Friend Function Ordinal(ByVal Index As Object) As Integer
            If Names Is Nothing Then Jet.Fail(3704, "Operation is not allowed when the object is closed.")
            Dim Offset As Integer = If(Table Is Nothing, 0, 1)
            If TypeOf Index Is String Then
                For I As Integer = Offset To Names.Count - 1
                    If String.Compare(Names(I), CStr(Index), True) = 0 Then Return I
                Next
            ElseIf CInt(Index) + Offset < Names.Count Then
                Return CInt(Index) + Offset
            End If
            Jet.Fail(3265, "Item cannot be found in the collection corresponding to the requested name or ordinal.")
            Return -1
        End Function

        Friend Property Value(ByVal I As Integer) As Object
            Get
                If Edit IsNot Nothing Then Return Edit(I)
                If EOF OrElse Rows(Pos) Is Nothing Then Jet.Fail(3021, "Either BOF or EOF is True, or the current record has been deleted.")
                Return Rows(Pos)(I)
            End Get
            Set(ByVal NewValue As Object)
                If Table Is Nothing Then Jet.Fail(3251, "Current Recordset does not support updating.")
                If Edit Is Nothing Then
                    If EOF OrElse Rows(Pos) Is Nothing Then Jet.Fail(3021, "Either BOF or EOF is True, or the current record has been deleted.")
                    Edit = CType(Rows(Pos).Clone(), Object())
                End If
                Edit(I) = Jet.FromDb(Jet.ToDb(NewValue), Types(I))
            End Set
        End Property
    End Class

    Public Class Fields
        Private RS As Recordset

        Friend Sub New(ByVal Owner As Recordset)
            RS = Owner
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Return New Field(RS, RS.Ordinal(Index))
            End Get
        End Property
    End Class

    Public Class Field
        Private RS As Recordset
        Private Index As Integer

        Friend Sub New(ByVal Owner As Recordset, ByVal Ordinal As Integer)
            RS = Owner
            Index = Ordinal
        End Sub

        Public Property Value As Object
            Get
                Return RS.Value(Index)
            End Get
            Set(ByVal NewValue As Object)
                RS.Value(Index) = NewValue
            End Set
        End Property
    End Class

    Friend Module Jet
        Friend Function DataSource(ByVal ConnectionString As String) As String
            Dim m As Match = Regex.Match(ConnectionString, "Data Source=([^;]+)", RegexOptions.IgnoreCase)
            Return m.Groups(1).Value.Trim().Replace("\"c, Path.DirectorySeparatorChar)
        End Function

        Friend Sub Fail(ByVal Number As Integer, ByVal Message As String)
            Err.Raise(Number, "Microsoft JET Database Engine", Message)
        End Sub

        Friend Sub Fail(ByVal ex As SqliteException)
            Dim Message As String = ex.Message
            If Message.Contains("UNIQUE") OrElse Message.Contains("PRIMARY KEY") Then
                Fail(3022, "The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship.")
            ElseIf Message.Contains("no such table") Then
                Fail(3078, "The Microsoft Jet database engine cannot find the input table or query. " & Message)
            End If
            Fail(3000, Message)
        End Sub

        ' The Jet forms the code writes: #MM/dd/yyyy# dates, DELETE * FROM, True and False,
        ' DATETIME columns (kept as day numbers), index names that are Jet's per table, text
        ' compared without case, and ? parameters. Quoted text is left alone.
        Friend Function Translate(ByVal SQL As String) As String
            Dim Parts() As String = SQL.Split("'"c)
            Dim Param As Integer = 0
            For I As Integer = 0 To Parts.Length - 1 Step 2
                Dim S As String = Parts(I)
                S = Regex.Replace(S, "#(\d{1,2})/(\d{1,2})/(\d{4})#", Function(m) New Date(CInt(m.Groups(3).Value), _
                        CInt(m.Groups(1).Value), CInt(m.Groups(2).Value)).ToOADate().ToString(CultureInfo.InvariantCulture))
                S = Regex.Replace(S, "DELETE\s+\*\s+FROM", "DELETE FROM", RegexOptions.IgnoreCase)
                S = Regex.Replace(S, "\bTrue\b", "-1", RegexOptions.IgnoreCase)
                S = Regex.Replace(S, "\bFalse\b", "0", RegexOptions.IgnoreCase)
                S = Regex.Replace(S, "\bDATETIME\b", "JETDATE", RegexOptions.IgnoreCase)
                S = Regex.Replace(S, "(TEXT\s*\(\d+\))", "$1 COLLATE NOCASE", RegexOptions.IgnoreCase)
                S = Regex.Replace(S, "CREATE\s+INDEX\s+\[([^\]]+)\]\s+ON\s+\[([^\]]+)\]", "CREATE INDEX [$2 $1] ON [$2]", RegexOptions.IgnoreCase)
                S = Regex.Replace(S, "\?", Function(m)
                                             Param += 1
                                             Return "@p" & (Param - 1)
                                         End Function)
                Parts(I) = S
            Next
            Return String.Join("'", Parts)
        End Function

        Friend Function ToDb(ByVal Value As Object) As Object
            If TypeOf Value Is Field Then Value = CType(Value, Field).Value
            If Value Is Nothing Then Return DBNull.Value
            If TypeOf Value Is Date Then Return CDate(Value).ToOADate()
            If TypeOf Value Is Boolean Then Return If(CBool(Value), -1, 0)
            ' Decimals are stored as doubles, and CURRENCY values are rounded to four places when
            ' read. Jet keeps currency as an exact scaled integer instead.
            If TypeOf Value Is Decimal Then Return CDbl(Value)
            Return Value
        End Function

        ' Values come back typed from the declared column type, as Jet gives them.
        Friend Function FromDb(ByVal Value As Object, ByVal DeclaredType As String) As Object
            If Value Is Nothing OrElse TypeOf Value Is DBNull Then Return DBNull.Value
            Dim T As String = UCase(DeclaredType)
            If T.StartsWith("JETDATE") Then
                If TypeOf Value Is Date Then Return Value
                Return Date.FromOADate(CDbl(Value))
            ElseIf T.StartsWith("TEXT") Then
                Return CStr(Value)
            ElseIf T = "INTEGER" Then
                Return CInt(Value)
            ElseIf T.StartsWith("CURRENCY") Then
                Return Math.Round(CDec(Value), 4)
            End If
            Return Value
        End Function
    End Module
End Namespace

Namespace ADOX

    Public Enum DataTypeEnum
        adCurrency = 6
        adWChar = 130
        adVarWChar = 202
    End Enum

    Public Enum KeyTypeEnum
        adKeyPrimary = 1
    End Enum

    Public Class Catalog
        Private Conn As ADODB.Connection
        Public ReadOnly Tables As New Tables(Me)

        ' Makes an empty database file at the path given; Jet refuses one that exists.
        Public Sub Create(ByVal ConnectionString As String)
            Dim FileName As String = ADODB.Jet.DataSource(ConnectionString)
            If File.Exists(FileName) Then ADODB.Jet.Fail(3204, "Database already exists.")
            SqliteConnection.CreateFile(FileName)
            ActiveConnection = New ADODB.Connection
            Conn.Open(ConnectionString)
        End Sub

        ''' <summary>
        ''' Only an ADODB.Connection is taken here, unlike ADOX, whose ActiveConnection also accepts
        ''' a connection string and opens a connection from it.
        ''' </summary>
        Public Property ActiveConnection As Object
            Get
                Return Conn
            End Get
            Set(ByVal Value As Object)
                Conn = Value
            End Set
        End Property
    End Class

    Public Class Tables
        Private Owner As Catalog

        Friend Sub New(ByVal Catalog As Catalog)
            Owner = Catalog
        End Sub

        Public Sub Append(ByVal Item As Table)
            Dim Parts As New List(Of String)(Item.Columns.Items)
            For Each K As Key In Item.Keys.Items
                Parts.Add("CONSTRAINT [" & K.Name & "] PRIMARY KEY (" & String.Join(",", K.Columns.Names) & ")")
            Next
            CType(Owner.ActiveConnection, ADODB.Connection).Execute("CREATE TABLE [" & Item.Name & "] (" & String.Join(",", Parts) & ")")
        End Sub
    End Class

    Public Class Table
        Public Name As String
        Public ReadOnly Columns As New Columns
        Public ReadOnly Keys As New Keys
    End Class

    Public Class Columns
        Friend ReadOnly Items As New List(Of String)
        Friend ReadOnly Names As New List(Of String)

        ''' <summary>
        ''' Only text and currency keep their type; any other DataTypeEnum value becomes an INTEGER
        ''' column, unlike ADOX, which creates the type asked for.
        ''' </summary>
        Public Sub Append(ByVal Name As String, Optional ByVal Type As DataTypeEnum = DataTypeEnum.adVarWChar, Optional ByVal DefinedSize As Integer = 0)
            Dim SQLType As String
            Select Case Type
                Case DataTypeEnum.adWChar, DataTypeEnum.adVarWChar
                    SQLType = "TEXT (" & If(DefinedSize > 0, DefinedSize, 255) & ")"
                Case DataTypeEnum.adCurrency
                    SQLType = "CURRENCY"
                Case Else
                    SQLType = "INTEGER"
            End Select
            Names.Add("[" & Name & "]")
            Items.Add("[" & Name & "] " & SQLType)
        End Sub
    End Class

    Public Class Key
        Public Name As String
        Public Type As KeyTypeEnum
        Public ReadOnly Columns As New Columns
    End Class

    Public Class Keys
        Friend ReadOnly Items As New List(Of Key)

        ''' <summary>
        ''' Type is ignored, and Tables.Append makes every key a primary key, unlike ADOX, which
        ''' also creates foreign and unique keys.
        ''' </summary>
        Public Sub Append(ByVal Item As Key, Optional ByVal Type As KeyTypeEnum = KeyTypeEnum.adKeyPrimary)
            Items.Add(Item)
        End Sub
    End Class
End Namespace
