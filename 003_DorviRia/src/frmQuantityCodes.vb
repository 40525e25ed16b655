' Maintains the [Quantity Codes] table, where each row holds a 5-character code and a 32-character
' description, in one of two modes chosen by SetupFlag. When SetupFlag is 0, the combo box lists
' every code, and selecting one loads its description and resets the flags. Save then inserts or
' updates the row, and each navigation button goes through Save_It first so that unsaved edits can
' be saved or the move abandoned. Renaming a code rewrites it in every table named in T, and
' deleting is refused while any of those tables still refers to it. In the other mode only the
' code text box, OK and Cancel are shown, and CancelFlag tells the caller whether a new code was
' inserted.
Option Strict Off
Option Explicit On


Public Class frmQuantityCodes
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Shared by every query method; each opens and closes it within the same call, because ADO
	''' refuses to open a recordset that is already open.
	''' </summary>
	Dim Codes As New ADODB.Recordset
	''' <summary>
	''' True while the entry on screen is not yet in the table, so Save inserts rather than updates.
	''' </summary>
	Dim New_Flag As Boolean
	''' <summary>
	''' The code as last loaded, used as the WHERE key for update and delete so that a renamed row
	''' is still found.
	''' </summary>
	Dim Old_Code As String
	''' <summary>
	''' Set by any description change and cleared after a load, a new entry or a successful save;
	''' Check_Save reads it to decide whether to prompt.
	''' </summary>
	Dim Save_Flag As Boolean
	''' <summary>
	''' Tables whose [Quantity Code] column refers to this table; empty entries are skipped by both
	''' the usage check and the rename.
	''' </summary>
	Dim T() As String = {"Analysis Codes"}
	
	
	
	Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
		
		Me.Hide()
		
	End Sub
	
	Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
		
		' The row is deleted only after NotInUse_Code has confirmed that no table in T still
		' refers to it.
		If NotInUse_Code Then
			If MessageBox.Show("Please confirm the deletion of this Code.", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
				cn.Execute("DELETE * FROM [Quantity Codes] WHERE [Code] = '" & Replace(Old_Code, "'", "''") & "'")
				
				ComboBoxCode.Items.Remove(Old_Code)
				
				If ComboBoxCode.Items.Count > 0 Then
					List_Seek(ComboBoxCode, Old_Code, True, True)
				Else
					' Deleting the last code leaves an empty list, so the form switches to a blank
					' new entry.
					ButtonNew_Click(sender, e)
				End If
			End If
		End If
		
	End Sub
	
	Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Close()
	End Sub
	
	Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
		
		' Save_It returns True when the user cancelled, so the action runs only on False.
		If Save_It(Save_Flag) = False Then
			Find_Code("Find", "Find Code:", "", "", ComboBoxCode, ComboBoxCode, 5)
			
			' Whether the search landed on an existing list entry decides whether the next Save
			' inserts or updates.
			If ComboBoxCode.SelectedIndex = -1 Then
				New_Flag = True
			Else
				New_Flag = False
			End If
			
			ComboBoxCode.Focus()
		End If
		
	End Sub
	
	Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
		
		Show_Help(Me, 2010)
		
	End Sub
	
	Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
		
		If Save_It(Save_Flag) = False Then
			ComboBoxCode.Text = ""
			TextBoxDescription.Text = ""
			ComboBoxCode.Focus()
			Save_Flag = False
			New_Flag = True
		End If
		
	End Sub
	
	Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
		
		If Save_It(Save_Flag) = False Then
			
			List_Next(ComboBoxCode)
			
		End If
		
	End Sub
	
	Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
		
		Dim New_Code As String
		
		' LSet pads or truncates to the stored width, e.g. "AB" becomes "AB   " and "ABCDEFG"
		' becomes "ABCDE".
		New_Code = LSet(TextBoxCode.Text, 5)
		
		If Trim(New_Code) = "" Then
			MessageBox.Show("Please enter the Code.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
			TextBoxCode.Focus()
		ElseIf Trim(TextBoxDescription.Text) = "" Then 
			MessageBox.Show("Please enter the Description.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
			TextBoxDescription.Focus()
		Else
			Set_NewRec(New_Code)
			
			' CancelFlag is set True on load in this mode and cleared only by a successful insert,
			' so a duplicate code keeps the form open.
			If CancelFlag = True Then
				Exit Sub
			Else
				Me.Hide()
			End If
			
		End If
		
	End Sub
	
	Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
		
		If Save_It(Save_Flag) = False Then
			
			List_Previous(ComboBoxCode)
			
		End If
		
	End Sub
	
	Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
		Dim New_Code As String
		
		' In browse mode the code comes from the combo box, while OK reads TextBoxCode.
		New_Code = LSet(ComboBoxCode.Text, 5)
		
		If Trim(New_Code) = "" Then
			MessageBox.Show("Please enter the Code.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
			ComboBoxCode.Focus()
		ElseIf Trim(TextBoxDescription.Text) = "" Then 
			MessageBox.Show("Please enter the Description.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
			TextBoxDescription.Focus()
		Else
			If New_Flag = True Then
				Set_NewRec(New_Code)
			Else
				Set_OldRec(New_Code)
			End If
		End If
		
	End Sub
	
	Private Sub ComboBoxCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCode.KeyPress
		' Apostrophes are blocked at entry, and the SQL below also doubles any that get through.
		If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
	End Sub
	
	Private Sub ComboBoxCode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxCode.SelectedIndexChanged
		
		' A cleared selection leaves nothing to load.
		If ComboBoxCode.SelectedIndex = -1 Then Exit Sub
		
		' The code is padded to 5 characters to match the stored value.
		Codes.Open("SELECT * FROM [Quantity Codes]" & _
			" WHERE [Code] = '" & Replace(LSet(ComboBoxCode.Text, 5), "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
		
		If Codes.EOF = False Then
			TextBoxDescription.Text = Trim(Codes.Fields("Desc").Value)
		End If
		
		Codes.Close()
		
		' Loading the description fires TextChanged, which sets Save_Flag, so both flags are reset
		' only after the load.
		Old_Code = ComboBoxCode.Text
		Save_Flag = False
		New_Flag = False
		
	End Sub
	
	Private Sub frmQuantityCodes_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		
		If SetupFlag <> 1 Then
			' In browse mode closing stops if the save prompt is cancelled; otherwise the window
			' stays open until an insert has cleared CancelFlag.
			e.Cancel = Save_It(Save_Flag)
		Else
			e.Cancel = CancelFlag
		End If
		
	End Sub
	
	Private Sub frmQuantityCodes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		If SetupFlag = 0 Then
			Codes.Open("SELECT * FROM [Quantity Codes] ORDER BY [Code] ASC", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
			
			While Codes.EOF = False
				ComboBoxCode.Items.Add((Codes.Fields("Code").Value))
				Codes.MoveNext()
			End While
			Codes.Close()
			
		Else
			
			CancelFlag = True
			ComboBoxCode.Visible = False
			TextBoxCode.Visible = True
			ButtonSave.Visible = False
			ButtonNew.Visible = False
			ButtonDelete.Visible = False
			ButtonFind.Visible = False
			ButtonNext.Visible = False
			ButtonPrevious.Visible = False
			ButtonExit.Visible = False
			ButtonOK.Visible = True
			ButtonCancel.Visible = True
			MinimizeBox = False
			MaximizeBox = False
			' The Help button moves one button spacing to the right of Cancel.
			ButtonHelp.Left = ButtonCancel.Left + (ButtonCancel.Left - ButtonOK.Left)
			
		End If
		
		' The list is filled only when SetupFlag is 0, so the other mode starts on a blank new
		' entry.
		If ComboBoxCode.Items.Count > 0 Then
			ComboBoxCode.SelectedIndex = 0
		Else
			ButtonNew_Click(sender, e)
		End If
		
	End Sub
	
	Private Function NotInUse_Code() As Boolean
		
		Dim Counter As Short
		Dim OK As Boolean
		
		OK = True
		
		Counter = 0
		
		
		' The loop stops at the first table that refers to the code, leaving Counter on it for the
		' message; with T's single entry, a code in use leaves Counter at 0.
		While Counter <= UBound(T) And OK
			If T(Counter) <> "" Then OK = OK And NotInUse_Code1(T(Counter), Old_Code)
			If OK = True Then Counter = Counter + 1
		End While
		
		If OK = False Then
			MessageBox.Show("This Code is in use (" & T(Counter) & "), and cannot be deleted.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If
		
		
		NotInUse_Code = OK
		
	End Function
	
	Private Function NotInUse_Code1(ByVal TableName As String, ByVal Item As String) As Boolean
		
		Dim Flag As Boolean
		
		Flag = False
		
		Codes.Open("SELECT * FROM [" & TableName & "] WHERE [Quantity Code] = '" & Replace(Item, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockOptimistic)
		
		' EOF on this query means no row refers to the code.
		Flag = Codes.EOF
		
		Codes.Close()
		
		NotInUse_Code1 = Flag
		
	End Function
	
	''' <summary>
	''' The parameter is passed ByRef from the field, so a save made inside this call is seen here.
	''' If Save_Flag is still True after a Yes, the save failed or was rejected and the answer
	''' becomes Cancel. A True result tells the caller to stop.
	''' </summary>
	Private Function Save_It(ByRef Save_Flag As Boolean) As Boolean
		
		Dim Ans As Short
		
		Ans = Check_Save(Save_Flag)
		
		If Ans = MsgBoxResult.Yes Then
			ButtonSave_Click(ButtonSave, New System.EventArgs())
			If Save_Flag = True Then Ans = MsgBoxResult.Cancel
		End If
		
		Save_It = (Ans = MsgBoxResult.Cancel)
		
	End Function
	
	Private Sub Set_CrossRefs(ByVal OldCode As String, ByVal New_Code As String)
		
		Dim Ans As String
		
		Dim Counter As Short
		
		Ans = ""
		
		' The list entry is swapped only after the old row has been renamed, and reselecting the
		' new code reloads it and clears the flags.
		ComboBoxCode.Items.Remove(OldCode)
		
		For Counter = 0 To UBound(T)
			If T(Counter) <> "" Then
				Ans = "UPDATE [" & T(Counter) & "]" & " SET [Quantity Code] = '" & Replace(New_Code, "'", "''") & "'" & " WHERE [Quantity Code] = '" & Replace(OldCode, "'", "''") & "'"
				cn.Execute(Ans)
			End If
		Next Counter
		
		ComboBoxCode.SelectedIndex = ComboBoxCode.Items.Add(New_Code)
		
	End Sub
	
	Private Sub Set_NewRec(ByVal New_Code As String)
		
		Dim Ans As String
		
		Ans = "INSERT INTO [Quantity Codes] ([Code],[Desc])"
		Ans = Ans & " VALUES ('" & Replace(New_Code, "'", "''") & "'"
		Ans = Ans & ",'" & Replace(LSet(TextBoxDescription.Text, 32), "'", "''") & "')"
		
		Try
			cn.Execute(Ans)
			' Selecting the new entry fires SelectedIndexChanged, which clears Save_Flag and
			' New_Flag.
			ComboBoxCode.SelectedIndex = ComboBoxCode.Items.Add(New_Code)
			CancelFlag = False
		Catch ex As Exception
			' Any failure of the insert is reported as a duplicate code.
			MessageBox.Show("The Code you entered already exists. Please enter a different one.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
			ComboBoxCode.Focus()
		End Try
		
	End Sub
	
	Private Sub Set_OldRec(ByVal New_Code As String)
		
		Dim Ans As String
		
		Ans = "UPDATE [Quantity Codes] SET [Code] = '" & Replace(New_Code, "'", "''") & "'"
		Ans = Ans & ",[Desc] = '" & Replace(LSet(TextBoxDescription.Text, 32), "'", "''") & "'"
		
		Try
			
			' The old code is the key, so a rename updates the row that is already stored.
			Ans = Ans & " WHERE [Code] = '" & Replace(Old_Code, "'", "''") & "'"
			
			cn.Execute(Ans)
			
			' Old_Code comes from the padded list entries, so an unchanged code compares equal to
			' the padded New_Code.
			If Old_Code <> New_Code Then
				Set_CrossRefs(Old_Code, New_Code)
			Else
				' On a rename, Save_Flag is cleared by the reselection done in Set_CrossRefs.
				Save_Flag = False
			End If
		Catch ex As Exception
			MessageBox.Show("The Code you entered already exists. Please enter a different one.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
			ComboBoxCode.Focus()
		End Try
		
	End Sub
	
	Private Sub TextBoxCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxCode.KeyPress
		If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
	End Sub
	
	Private Sub TextBoxDescription_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDescription.Enter
		' Selecting all the text on entry makes typing replace the description.
		TextBoxDescription.SelectAll()
	End Sub
	
	Private Sub TextBoxDescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxDescription.KeyPress
		If e.KeyChar = "'" Then e.KeyChar = ChrW(0)
	End Sub
	
	Private Sub TextBoxDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDescription.TextChanged
		' Text loaded from the table also sets this, which is why SelectedIndexChanged clears it
		' afterwards.
		Save_Flag = True
	End Sub
End Class
