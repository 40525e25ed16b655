Imports ADODB

''' <summary>
''' What the typed datasets' table adapters share: Fill reads the rows of one database table that
''' match the adapter's filter into a typed table, and Update writes the table's added, changed
''' and deleted rows back by its primary key, over the program's connection cn.
''' </summary>
Public MustInherit Class TableAdapter
    ''' <summary>
    ''' When True, Fill empties the table before reading. When False, the rows read are added to
    ''' those already there, and Fill's count then includes the older rows too.
    ''' </summary>
    Public ClearBeforeFill As Boolean = True
    Private ReadOnly Source As String
    Private ReadOnly Filter As String
    Private ReadOnly Zeros() As String

    ''' <summary>
    ''' Filter is a WHERE clause whose ? marks take Fill's values in order; Zeros are columns of
    ''' the database table that the typed table lacks, which a new row writes as 0.
    ''' </summary>
    Protected Sub New(ByVal Source As String, ByVal Filter As String, ByVal ParamArray Zeros() As String)
        Me.Source = Source
        Me.Filter = Filter
        Me.Zeros = Zeros
    End Sub

    ''' <summary>
    ''' Each value binds to the next ? mark in Filter. Every derived filter takes a set number
    ''' first, so PaymentsTableAdapter's Fill(table, 3) reads the Budgets rows of set 3 and type 0,
    ''' in the filter's ORDER BY order.
    ''' </summary>
    Public Function Fill(ByVal DataTable As DataTable, ByVal ParamArray Values() As Object) As Integer
        Dim Cmd As New Command, Rows As Recordset, Row As DataRow

        If ClearBeforeFill Then DataTable.Clear()
        Cmd.ActiveConnection = cn
        Cmd.CommandText = "SELECT * FROM [" & Source & "] WHERE " & Filter
        Rows = Cmd.Execute(, Values)
        Do While Not Rows.EOF
            Row = DataTable.NewRow()
            For Each Column As DataColumn In DataTable.Columns
                ' Columns are matched by name, so every column of the typed table must exist in
                ' the database table. Database columns that the typed table lacks are never read.
                Row(Column) = Rows.Fields(Column.ColumnName).Value
            Next
            DataTable.Rows.Add(Row)
            Rows.MoveNext()
        Loop
        Rows.Close()
        ' Loaded rows become Unchanged, so a later Update does not write them back. When the table
        ' was not cleared, this also accepts any edits pending in the older rows.
        DataTable.AcceptChanges()
        Return DataTable.Rows.Count
    End Function

    Public Function Update(ByVal DataTable As DataTable) As Integer
        Dim Cmd As New Command, Names As New List(Of String), Values As New List(Of Object), Keys As New List(Of Object)
        Dim Count As Integer

        Cmd.ActiveConnection = cn
        ' deleted rows first, so that a key deleted and entered again is free
        For Each Row As DataRow In DataTable.Select("", "", DataViewRowState.Deleted).Concat(DataTable.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Added)).ToArray()
            Names.Clear()
            Values.Clear()
            Keys.Clear()
            For Each Column As DataColumn In DataTable.Columns
                Names.Add("[" & Column.ColumnName & "]")
                ' A deleted row's current values cannot be read, so its Values list stays empty
                ' and only its original keys are bound.
                If Row.RowState <> DataRowState.Deleted Then Values.Add(Row(Column))
            Next
            If Row.RowState <> DataRowState.Added Then
                For Each Column As DataColumn In DataTable.PrimaryKey
                    ' The Original version is the key the row had when it was loaded or last
                    ' accepted, so an UPDATE finds the row even when the key columns themselves
                    ' were edited.
                    Keys.Add(Row(Column, DataRowVersion.Original))
                Next
            End If
            ' This is built for every row but only UPDATE and DELETE use it. For a key of [Set
            ' Number] and [Analysis Code] it reads " WHERE [Set Number] = ? AND [Analysis Code] =
            ' ?".
            Dim Where As String = " WHERE " & String.Join(" AND ", DataTable.PrimaryKey.Select(Function(C) "[" & C.ColumnName & "] = ?"))
            Select Case Row.RowState
                Case DataRowState.Added
                    ' Zeros go after the typed columns in both Names and Values, keeping the two
                    ' lists in step. An added budget row therefore also inserts [Closing Quantity]
                    ' and [Closing Value] as 0.
                    For Each Zero As String In Zeros
                        Names.Add("[" & Zero & "]")
                        Values.Add(0)
                    Next
                    Cmd.CommandText = "INSERT INTO [" & Source & "] (" & String.Join(",", Names) & ") VALUES (" _
                        & String.Join(",", Names.Select(Function(N) "?")) & ")"
                Case DataRowState.Modified
                    ' SET covers every column, keys included, with current values. The original
                    ' keys follow to match the WHERE marks: columns A, B and key K bind current A,
                    ' current B, then original K.
                    Cmd.CommandText = "UPDATE [" & Source & "] SET " & String.Join(",", Names.Select(Function(N) N & " = ?")) & Where
                    Values.AddRange(Keys)
                Case DataRowState.Deleted
                    Cmd.CommandText = "DELETE FROM [" & Source & "]" & Where
                    Values.AddRange(Keys)
            End Select
            Cmd.Execute(, Values.ToArray())
            Count += 1
        Next
        ' This is reached only when every command succeeded: deleted rows leave the table and the
        ' rest become Unchanged. If a command throws, no change is accepted, not even for rows
        ' already written.
        DataTable.AcceptChanges()
        Return Count
    End Function
End Class

Namespace DataSetBudgetsTableAdapters

    Public Class PaymentsTableAdapter : Inherits TableAdapter
        Public Sub New()
            ' Payments and receipts share the Budgets table as Type 0 and Type 1. New rows from
            ' either adapter write Closing Quantity and Closing Value as 0.
            MyBase.New("Budgets", "[Set Number] = ? AND [Type] = 0 ORDER BY [Analysis Code],[Sub Code]", "Closing Quantity", "Closing Value")
        End Sub
    End Class

    Public Class ReceiptsTableAdapter : Inherits TableAdapter
        Public Sub New()
            MyBase.New("Budgets", "[Set Number] = ? AND [Type] = 1 ORDER BY [Analysis Code],[Sub Code]", "Closing Quantity", "Closing Value")
        End Sub
    End Class

    Public Class Opening_BalancesTableAdapter : Inherits TableAdapter
        Public Sub New()
            MyBase.New("Opening Balances", "[Set Number] = ? ORDER BY [Aggregate Code]")
        End Sub
    End Class

    Public Class ValuationsTableAdapter : Inherits TableAdapter
        Public Sub New()
            MyBase.New("Valuations", "[Set Number] = ? ORDER BY [Aggregate Code],[Sub Code],[Sequence]")
        End Sub
    End Class

    Public Class Closing_CreditorsTableAdapter : Inherits TableAdapter
        Public Sub New()
            MyBase.New("Closing", "[Set Number] = ? AND [Type] = 0 ORDER BY [Analysis Code],[Sub Code]")
        End Sub
    End Class

    Public Class Closing_DebtorsTableAdapter : Inherits TableAdapter
        Public Sub New()
            MyBase.New("Closing", "[Set Number] = ? AND [Type] = 1 ORDER BY [Analysis Code],[Sub Code]")
        End Sub
    End Class
End Namespace

Namespace DataSetTransactionsTableAdapters

    ''' <summary>
    ''' The analysis lines of one transaction of one sub type: T analysis, L last year, P
    ''' pre-payment. Fill takes the year, type and transaction number.
    ''' </summary>
    Public Class Main_AnalysisTableAdapter : Inherits TableAdapter
        ''' <summary>
        ''' Bound to the filter's fourth ? mark, after the year, type and transaction number that
        ''' are passed to Fill.
        ''' </summary>
        Private ReadOnly Sub_Type As String

        Public Sub New(Optional ByVal Sub_Type As String = "T")
            MyBase.New("Transaction Analysis", "[Year] = ? AND [Type] = ? AND [Transaction Number] = ? AND [Sub Type] = ? ORDER BY [Sequence]")
            Me.Sub_Type = Sub_Type
        End Sub

        ''' <summary>
        ''' Shadows, not Overrides: a call made through a TableAdapter reference reaches the base
        ''' Fill, which then needs all four values, the sub type included.
        ''' </summary>
        Public Shadows Function Fill(ByVal DataTable As DataTable, ByVal Year As Integer, ByVal Type As Integer, ByVal Transaction_Number As Integer) As Integer
            Return MyBase.Fill(DataTable, Year, Type, Transaction_Number, Sub_Type)
        End Function
    End Class

    Public Class Main_Last_Year_AnalysisTableAdapter : Inherits Main_AnalysisTableAdapter
        Public Sub New()
            MyBase.New("L")
        End Sub
    End Class

    Public Class Main_PrePayments_AnalysisTableAdapter : Inherits Main_AnalysisTableAdapter
        Public Sub New()
            MyBase.New("P")
        End Sub
    End Class

    ''' <summary>
    ''' The Contra adapters add nothing, so each one reads and writes the same Transaction Analysis
    ''' rows as the Main adapter it inherits, by sub type T, L or P.
    ''' </summary>
    Public Class Contra_AnalysisTableAdapter : Inherits Main_AnalysisTableAdapter
    End Class

    Public Class Contra_Last_Year_AnalysisTableAdapter : Inherits Main_Last_Year_AnalysisTableAdapter
    End Class

    Public Class Contra_PrePayments_AnalysisTableAdapter : Inherits Main_PrePayments_AnalysisTableAdapter
    End Class
End Namespace
