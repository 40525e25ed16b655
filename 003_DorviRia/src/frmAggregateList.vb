Imports ADODB

''' <summary>
''' Lists codes as "code description" and preselects SelectionString; frmAnalysisList and
''' frmSubCodesList list other tables the same way.
''' </summary>
Public Class frmAggregateList

    ''' <summary>
    ''' Derived forms replace this query. Every query must return Code and Desc columns, because
    ''' Load reads them by name.
    ''' </summary>
    Protected Overridable ReadOnly Property Source() As String
        Get
            Return "SELECT * FROM [Aggregate Codes] ORDER BY [Code] ASC"
        End Get
    End Property

    ''' <summary>The values of the ? marks in Source.</summary>
    Protected Overridable ReadOnly Property Values() As Object()
        Get
            ' Empty here because the base query has no ? marks. frmSubCodesList keeps this, while
            ' frmAnalysisList binds OtherType.
            Return New Object() {}
        End Get
    End Property

    Private Sub frmAggregateList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Cmd As New Command, Codes As Recordset

        Cmd.ActiveConnection = cn
        Cmd.CommandText = Source
        Codes = Cmd.Execute(, Values)
        Do While Not Codes.EOF
            ' Only Desc is trimmed, so any padding stored in Code stays in the listed text.
            ListBox1.Items.Add(Codes.Fields("Code").Value & " " & Trim(Codes.Fields("Desc").Value))
            ' Both sides are trimmed before comparing. If several codes match, the last one stays
            ' selected; if none match, nothing is selected.
            If Trim(Codes.Fields("Code").Value) = Trim(SelectionString) Then ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            Codes.MoveNext()
        Loop
        Codes.Close()
    End Sub

End Class

Public Class frmAnalysisList : Inherits frmAggregateList

    Public Sub New()
        Text = "Analysis Codes"
    End Sub

    Protected Overrides ReadOnly Property Source() As String
        Get
            Return "SELECT * FROM [Analysis Codes] WHERE [Type] = ? ORDER BY [Code] ASC"
        End Get
    End Property

    Protected Overrides ReadOnly Property Values() As Object()
        Get
            ' Limits the list to the analysis codes whose Type equals OtherType.
            Return New Object() {OtherType}
        End Get
    End Property

End Class

Public Class frmSubCodesList : Inherits frmAggregateList

    Public Sub New()
        Text = "Sub Analysis Codes"
    End Sub

    Protected Overrides ReadOnly Property Source() As String
        Get
            Return "SELECT * FROM [Sub Analysis Codes] ORDER BY [Code] ASC"
        End Get
    End Property

End Class
