' Builds a temporary Jet database that compares up to twelve selected profit and loss sets, then
' passes it to a report viewer for display or printing. Loading the form lists fifty set
' descriptions, and the Select and Reset buttons change the selection of every non-blank entry.
' Display and Print both go through Print_Report, which calls Set_ProfitAnalysis. That method
' creates the database with Create_ProfitAnalysis, fills it with Set_ProfitAnalysis1 over the
' shared TEMP connection, then closes it. NoOfCols and DB_FILE carry the fill step's results back
' to Print_Report, so the fill must run before the report call.
Option Strict Off
Option Explicit On

Public Class frmProfitAndLossReports

	''' <summary>
	''' Connection to the temporary database: opened in Create_ProfitAnalysis and closed by
	''' Set_ProfitAnalysis on both the success path and the error path.
	''' </summary>
	Dim TEMP As New ADODB.Connection
	Dim Misc As New ADODB.Recordset
	Dim ProfitSets As New ADODB.Recordset
	Dim Snap As New ADODB.Recordset
	Dim Snap1 As New ADODB.Recordset
	Dim Snap2 As New ADODB.Recordset
	Dim Table1 As New ADODB.Recordset
	Dim AgType As Short = 0
	Dim DB_FILE As String
	''' <summary>
	''' One-based next comparison slot; once filling ends it is one more than the number of sets
	''' gathered.
	''' </summary>
	Dim NoOfCols As Short
	Dim Report_Number As Short = 1
	Dim Report_Title As String

	Private Sub ButtonDisplay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDisplay.Click
		Print_Report(0)
	End Sub

	Private Sub ButtonExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonExit.Click
		Me.Close()
	End Sub

	Private Sub ButtonHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonHelp.Click
		Call Show_Help(Me, 8007)
	End Sub

	Private Sub ButtonPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPrint.Click
		Print_Report(1)
	End Sub

	Private Sub ButtonReset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonReset.Click
		Call Update_Selections(ListBox1, False)
	End Sub

	Private Sub ButtonSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSelect.Click
		Call Update_Selections(ListBox1, True)
	End Sub

	''' <summary>
	''' Each call makes a new temporary file and schema, so both tables start empty. Str puts a
	''' space before positive numbers, so slot 1's columns are "Set 1", "Column 1", "Date 1" and
	''' "Net Profit 1", and Set_ProfitAnalysis1 builds its names the same way to match.
	''' </summary>
	Private Sub Create_ProfitAnalysis()

		Dim Catalog As New ADOX.Catalog
		Dim Table As New ADOX.Table
		' This local ADOX table hides the form's Table1 recordset only inside this method.
		Dim Table1 As New ADOX.Table
		Dim Key As New ADOX.Key
		Dim Index As Short
		Dim Num As String

		DB_FILE = Get_TempFile("PROF")
		Catalog.Create("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DB_FILE & ";Jet OLEDB:Engine Type=5")
		' The catalog's own connection is swapped for TEMP, so the tables are appended over the
		' connection the fill step then reuses.
		Catalog.ActiveConnection.Close()
		TEMP.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DB_FILE)
		Catalog.ActiveConnection = TEMP

		Table.Name = "Profit and Loss Headers"
		For Index = 1 To 12
			Num = Str(Index)
			Table.Columns.Append("Set" & Num, ADOX.DataTypeEnum.adWChar, 10)
			Table.Columns.Append("Column" & Num, ADOX.DataTypeEnum.adWChar, 10)
			Table.Columns.Append("Date" & Num, ADOX.DataTypeEnum.adWChar, 10)
			Table.Columns.Append("Net Profit" & Num, ADOX.DataTypeEnum.adCurrency, 0)
		Next Index
		Table.Columns.Append("Total", ADOX.DataTypeEnum.adCurrency, 0)
		Catalog.Tables.Append(Table)

		' Holds one row per aggregate code, with one Value column per selected set in slot order;
		' the primary key keeps each code unique, which the insert-or-update choice in the fill
		' step relies on.
		Table1.Name = "Profit and Loss Comparison"
		Table1.Columns.Append("Aggregate Code", ADOX.DataTypeEnum.adWChar, 3)
		For Index = 1 To 12
			Table1.Columns.Append("Value" & Str(Index), ADOX.DataTypeEnum.adCurrency, 0)
		Next Index
		Key.Name = "Main Index"
		Key.Type = ADOX.KeyTypeEnum.adKeyPrimary
		Key.Columns.Append("Aggregate Code", ADOX.DataTypeEnum.adVarWChar)
		Table1.Keys.Append(Key, ADOX.KeyTypeEnum.adKeyPrimary)
		Catalog.Tables.Append(Table1)

		Catalog = Nothing
		Table = Nothing
		Table1 = Nothing
		Key = Nothing

	End Sub

	Private Sub frmProfitAndLossReports_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Index As Short
		Dim SQL, Description As String
		' List position i holds set number i+1; a missing set still adds a blank entry so that
		' positions stay aligned.
		For Index = 1 To 50
			SQL = "SELECT * FROM [Profit and Loss Sets] WHERE [Set Number] = " & Index
			ProfitSets.Open(SQL, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
			If Not ProfitSets.EOF Then Description = ProfitSets.Fields("Desc").Value Else Description = ""
			ProfitSets.Close()
			ListBox1.Items.Add(Description)
		Next Index
	End Sub

	Private Sub Print_Report(ByVal Index As Integer)

		Dim Selection, Code As String

		Selection = ""
		Code = ""

		' Index is 1 from Print and 0 from Display; only printing asks for a printer, and
		' cancelling stops before any database is built.
		If Index = 1 Then
			If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
		End If

		Call Set_ProfitAnalysis()
		If Not ErrorFlag Then
			' NoOfCols is one past the last filled slot, so six or more sets (NoOfCols 7) pick the
			' "FINCAL7a" layout, while five sets give NoOfCols 6 and "FINCAL7".
			If NoOfCols > 6 Then Code = "a"
			Selection = "{Profit_And_Loss_Comparison.Aggregate Code} >= {Special_Codes.Outputs} And {Profit_And_Loss_Comparison.Aggregate Code} < {Special_Codes.Private}"
			Call View_Report("Profit and Loss Comparison", "FINCAL7" & Code, "", "", Selection, Index, PrintDialog1.PrinterSettings.Copies, 0, DB_FILE, "", "", 100, False, PrintDialog1.PrinterSettings.PrinterName)
		End If

	End Sub

	Private Sub Set_ProfitAnalysis()

		Try

			' Reset here so that Print_Report sees only this run's outcome.
			ErrorFlag = False

			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			Call Create_ProfitAnalysis()
			Call Set_ProfitAnalysis1()

			TEMP.Close()

			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			frmMessage.Dispose()

		Catch ex As Exception

			' A failure in either creating or filling lands here; open recordsets and TEMP are
			' closed so a later run can reopen them, and the flag keeps Print_Report from showing
			' the report.
			ErrorFlag = True
			If Table1.State <> ADODB.ObjectStateEnum.adStateClosed Then
				If Table1.EditMode <> ADODB.EditModeEnum.adEditNone Then Table1.CancelUpdate()
				Table1.Close()
			End If
			If Snap2.State <> ADODB.ObjectStateEnum.adStateClosed Then Snap2.Close()
			If Snap.State <> ADODB.ObjectStateEnum.adStateClosed Then Snap.Close()
			If Misc.State <> ADODB.ObjectStateEnum.adStateClosed Then Misc.Close()
			If ProfitSets.State <> ADODB.ObjectStateEnum.adStateClosed Then ProfitSets.Close()
			If TEMP.State <> ADODB.ObjectStateEnum.adStateClosed Then TEMP.Close()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			System.Windows.Forms.MessageBox.Show(Err.Description, Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
			frmMessage.Dispose()

		End Try

	End Sub

	Private Sub Set_ProfitAnalysis1()

		Dim Index, Col, NoOfActuals, NoOfBudgets As Short
		Dim Status As Long
		Dim SQL, Value, Num As String

		Status = 1
		Call Show_Status("Processing", Me.Text, 50, False)

		Table1.Open("SELECT * FROM [Profit and Loss Headers]", TEMP, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
		' The freshly created table is empty, so a single header row is added here and saved by
		' Update at the end.
		If Table1.EOF Then Table1.AddNew()
		NoOfCols = 1
		Index = 0
		' The loop ends after 50 rows or when NoOfCols passes 12, so at most twelve sets are
		' gathered.
		Do While Index < 50 And NoOfCols <= 12
			' Blank entries are skipped even when selected, and slots follow list order, so the
			' third usable selection fills slot 3 whatever its set number.
			If ListBox1.GetSelected(Index) And Trim(ListBox1.Items.Item(Index).ToString) <> "" Then
				ProfitSets.Open("SELECT * FROM [Profit And Loss Sets] WHERE [Set Number] = " & Index + 1, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
				' If the set row is missing, no slot is used and NoOfCols stays the same.
				If Not ProfitSets.EOF Then
					Num = Str(NoOfCols)
					Table1.Fields("Set" & Str(NoOfCols)).Value = "Set" & Str(Index + 1)
					' For example, shown actuals with No of Actuals 2 and hidden budgets give 3
					' and 0, which Str spacing writes as " 3/ 0".
					If ProfitSets.Fields("Show Actuals").Value Then NoOfActuals = ProfitSets.Fields("No of Actuals").Value + 1 Else NoOfActuals = 0
					If ProfitSets.Fields("Show Budgets").Value Then NoOfBudgets = ProfitSets.Fields("No of Budgets").Value + 1 Else NoOfBudgets = 0
					Table1.Fields("Column" & Num).Value = Str(NoOfActuals) & "/" & Str(NoOfBudgets)
					Table1.Fields("Date" & Num).Value = Format(ProfitSets.Fields("Date Modified").Value, "dd/MM/yy")

					SQL = "SELECT * FROM [Misc Values] WHERE [Set Number] = " & Index + 1
					Misc.Open(SQL, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
					Table1.Fields("Net Profit" & Num).Value = Misc.Fields("Net Profit EOY 1")
					Misc.Close()

					SQL = "SELECT * FROM [Profit and Loss] WHERE [Set Number] = " & Index + 1
					Snap.Open(SQL, cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
					Do While Not Snap.EOF
						' Apostrophes are doubled so that a code containing one stays a valid SQL
						' literal.
						SQL = "SELECT * FROM [Profit and Loss Comparison] WHERE [Aggregate Code] = '" & Replace(Snap.Fields("Aggregate Code").Value & "", "'", "''") & "'"
						Snap2.Open(SQL, TEMP, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
						' The first set holding a code inserts a row with zero in every slot but
						' the current one, so a code first seen in slot 3 gets 0,0,balance,0,…;
						' later sets update only their own slot, and a set without that code
						' leaves 0 in its slot.
						If Snap2.EOF Then
							SQL = "INSERT INTO [Profit and Loss Comparison] ([Aggregate Code]"
							For Col = 1 To 12
								SQL = SQL & ",[Value" & Str(Col) & "]"
							Next Col
							SQL = SQL & ") VALUES ('" & Replace(Snap.Fields("Aggregate Code").Value & "", "'", "''") & "'"
							For Col = 1 To 12
								If Col <> NoOfCols Then Value = 0 Else Value = Snap.Fields("Closing Balance 1").Value
								SQL = SQL & "," & Value
							Next Col
							SQL = SQL & ")"
							TEMP.Execute(SQL)
						Else
							SQL = "UPDATE [Profit and Loss Comparison] SET [Value" & Str(NoOfCols) & "] = " & Snap.Fields("Closing Balance 1").Value
							SQL = SQL & " WHERE [Aggregate Code] = '" & Replace(Snap.Fields("Aggregate Code").Value & "", "'", "''") & "'"
							TEMP.Execute(SQL)
						End If
						Snap2.Close()
						Snap.MoveNext()
					Loop
					Snap.Close()
					' The slot advances only after all of a set's rows are written, so every row
					' from one set shares one slot.
					NoOfCols = NoOfCols + 1
				End If
				ProfitSets.Close()
			End If
			Index = Index + 1
			' Advances once per list entry scanned, whether or not the entry is selected.
			Status = Status + 1
			Call Update_Status(Status)
		Loop
		' Slots after the last filled one get ten spaces and zero net profit so that every header
		' column has a value; with twelve sets NoOfCols is 13 and this loop does not run.
		For Index = NoOfCols To 12
			Num = Str(Index)
			Table1.Fields("Set" & Num).Value = Space(10)
			Table1.Fields("Column" & Num).Value = Space(10)
			Table1.Fields("Date" & Num).Value = Space(10)
			Table1.Fields("Net Profit" & Num).Value = 0
		Next Index
		Table1.Fields("Total").Value = 0
		Table1.Update()
		Table1.Close()

	End Sub

	''' <summary>
	''' True selects and False clears; blank entries are never touched, so empty sets cannot be
	''' selected through these buttons.
	''' </summary>
	Private Sub Update_Selections(ByVal ListBoxControl As System.Windows.Forms.ListBox, ByVal Status As Boolean)

		Dim Index As Short

		For Index = 0 To ListBoxControl.Items.Count - 1
			If Trim(ListBoxControl.Items.Item(Index).ToString) <> "" Then
				ListBoxControl.SetSelected(Index, Status)
			End If
		Next Index

	End Sub
End Class
