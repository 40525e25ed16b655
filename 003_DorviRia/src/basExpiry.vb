Option Explicit On
Imports Microsoft.Win32
Module basExpiry
  ''' <summary>
  ''' Check_Serial passes this product number as both the lower and upper bound of Check_Key, so
  ''' only that single product value is accepted.
  ''' </summary>
  Public APP_NO As Short
    ''' <summary>
    ''' Index 1 holds the status flag ("X" active, "E" expired), and indexes 2 and 3 hold the two
    ''' expiry digits padded to 70 characters. Index 0 is not used.
    ''' </summary>
    Public EXPIRY_RECORD(3) As String
  ''' <summary>
  ''' Set_Opt stores CShort(True), which is -1, from index 1 upward. Index 0 is never written here.
  ''' </summary>
  Public OPT_FLAG(5) As Short
  ''' <summary>
  ''' The key characters are held in S(1)..S(10) in shuffled order. The checking and building
  ''' routines share this array, so each call overwrites values left by the one before.
  ''' </summary>
  Public S(10) As String

function Check_Expiry(ByVal X As String) As Boolean
Dim Reg As RegistryKey

    Reg = Registry.CurrentUser.OpenSubKey(REG_KEY, True)
    If Reg Is Nothing Then
        Reg = Registry.CurrentUser.CreateSubKey(REG_KEY)
    Else
        EXPIRY_RECORD(1) = CStr(Reg.GetValue("ID", ""))
        EXPIRY_RECORD(2) = CStr(Reg.GetValue("D1", ""))
        EXPIRY_RECORD(3) = CStr(Reg.GetValue("D2", ""))
    End If

    ' This runs only when no record is stored. If X is empty, a fresh expiry two months ahead is
    ' encoded. If X is not empty, S(5) and S(6) keep whatever Check_Key last decoded.
    If EXPIRY_RECORD(1) = "" Then
        If X = "" Then Call Set_Expiry(CStr(DateAdd(DateInterval.Month, 2, Today)))
        EXPIRY_RECORD(1) = "X"
        EXPIRY_RECORD(2) = LSet(S(5), 70)
        EXPIRY_RECORD(3) = LSet(S(6), 70)
        Reg.SetValue("ID", EXPIRY_RECORD(1))
        Reg.SetValue("D1", EXPIRY_RECORD(2))
        Reg.SetValue("D2", EXPIRY_RECORD(3))
    End If
    ' Trim strips the LSet padding so that Get_Expiry sees exactly two base-62 digits.
    S(5) = Trim(EXPIRY_RECORD(2))
    S(6) = Trim(EXPIRY_RECORD(3))
    ' Once the flag is "E", the record stays expired even if the decoded date is still in the
    ' future. If setup is cancelled, End terminates the process.
    If Get_Expiry() < Today Or EXPIRY_RECORD(1) = "E" Then
' set program expired
        EXPIRY_RECORD(1) = "E"
        Reg.SetValue("ID", EXPIRY_RECORD(1))
        MessageBox.Show("This program has Expired. Please contact SolreVo for a new Activation Key.", PRODUCT & "data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Call Show_Setup(0)
        If CancelFlag Then End
    Else
        ErrorFlag = False
    End If
    Reg.Close()
  ' The function always returns True. An expired program is handled by ending the process, not by
  ' the return value.
  Check_Expiry = True
end function
Function Check_Key(ByVal X As String, ByVal PLow As Short, ByVal PUpp As Short) As Boolean
Dim i As Short
' check code inserted contains a valid option number for the product
' Check_Key returns true if code generates a valid correct code
  
Const INVALID = 0

    ' The key must be 10 characters. Each Mid copies one position into a scattered slot of S.
    If Len(Trim(X)) = 10 Then
        S(1) = Mid(X, 8, 1)
        S(2) = Left(X, 1)
        S(3) = Mid(X, 3, 1)
        S(4) = Mid(X, 7, 1)
        S(5) = Mid(X, 10, 1)
        S(6) = Mid(X, 6, 1)
        S(7) = Mid(X, 2, 1)
        S(8) = Mid(X, 9, 1)
        S(9) = Mid(X, 5, 1)
        i = 1
        Check_Key = True
        S(10) = Mid(X, 4, 1)
        ' The steps run in order and stop at the first failure. Steps 4 and 5 never change the
        ' result: the expiry value is discarded, and Get_Options only sets OPT_FLAG.
        Do While i < 8 And Check_Key
            Select Case i
                Case 1
                    ' S(9) must be the hex digit equal to the number of set bits in the codes of
                    ' S(7) and S(8).
                    Check_Key = (Get_Check3() = From_Base(S(9), 16))
                Case 2
                    ' S(7) must be the letter whose code minus 64 equals the set-bit count of
                    ' S(1)..S(3). For example, 5 set bits requires "E" (69 - 64 = 5).
                    Check_Key = (Get_Check(1, 3, 7) = Asc(S(7)) - 64)
                Case 3
                    Check_Key = (Get_Check(4, 6, 8) = Asc(S(8)) - 64)
                Case 4
                    Call Get_Expiry()
                Case 5
                    Call Get_Options()
                Case 6
                    Check_Key = (Get_Product() >= PLow And Get_Product() <= PUpp)
                Case 7
                    Check_Key = S(10) = "-"
            End Select
            i += 1S
        Loop
    Else
        ' INVALID (0) converts to False.
        Check_Key = INVALID
    End If
End Function
function Check_Serial(ByVal X As String) As Boolean
  ' check serial number against stored files
  If X <> "" Then
        If Not Check_Key(X, APP_NO, APP_NO) Then
            Call Show_Setup(0)
            If CancelFlag Then End
        End If
    Else
        ' An empty serial grants option flags 1 to 5 without any key check.
        Call Set_Opt(5)
    End If
    Check_Serial = True
End Function

''' <summary>
''' Digits are 0-9 = 0-9, A-Z = 10-35 and a-z = 36-61. For example, "1A" in base 62 is 1*62 + 10 =
''' 72.
''' </summary>
Private Function From_Base(ByVal Item As String, ByVal Base As Short) As Short
  Dim Ndx As Short
  Dim Pw As Short
  Dim Res As Short
  Dim Temp As Short
    Pw = Len(Item) - 1S
    Res = 0

    For Ndx = 1 To Len(Item)
        Temp = Asc(Mid(Item, Ndx, 1))
        Select Case Temp
            Case Is > 90
                Temp -= 61S
            Case Is > 57
                Temp -= 55S
            Case Else
                Temp -= 48S
        End Select
        ' The result is Short, so totals above 32767 overflow.
        Res += CShort(Base ^ Pw * Temp)
        Pw -= 1S
    Next Ndx
    From_Base = Res
End Function
''' <summary>
''' To_Base turns each character code into 8 binary digits, and this sums the ones. For example, "A"
''' (65) becomes "01000001", which gives 2.
''' </summary>
Private Function Get_Check(ByVal Strt As Short, ByVal NEnd As Short, ByVal Ndx As Short) As Short
  Dim b As Short
  Dim Byt As Short
  Dim S8 As String
  Dim Tot As Short
  
    Tot = 0S
    For Byt = Strt To NEnd
        S8 = To_Base(Asc(S(Byt)), 2S, 8S)
        For b = 1 To 8

            Tot += CShort(Val(Mid(S8, b, 1)))
        Next b
    Next Byt

    Get_Check = Tot
 
End Function

Private Function Get_Check3() As Short
  Dim b As Short
  Dim Byt As Short
  Dim S8 As String
  Dim Tot As Short

    Tot = 0S
    For Byt = 7 To 8
        S8 = To_Base(Asc(S(Byt)), 2S, 8S)
        For b = 1 To 8
            Tot += CShort(Val(Mid(S8, b, 1)))
        Next b
    Next Byt

    Get_Check3 = Tot
 
End Function

''' <summary>
''' S(5)&amp;S(6) is read as a two-digit base-62 month count added to a fixed base date. For
''' example, "1A" means 72 months after it.
''' </summary>
Public Function Get_Expiry() As Date
    Get_Expiry = CDate(DateAdd(DateInterval.Month, From_Base(S(5) & S(6), 62S), CDate("01/01/1990")))
End Function


''' <summary>
''' If the bit pattern matches no case, Opt stays 0 and Set_Opt sets no flags.
''' </summary>
Private Sub Get_Options()
  Dim Bit As String
  Dim Opt As Short

    Bit = To_Base(Asc(S(2)), 2S, 8S)
    Select Case Bit
        Case "01000010"
            Opt = 1S
        Case "01000100"
            Opt = 2S
        Case "01000110"
            Opt = 3S
        Case "01100010"
            Opt = 4S
        Case "01100100"
            Opt = 5S
        Case "01100110"
            Opt = 6S

    End Select
    Call Set_Opt(Opt)
End Sub
Private Function Get_Product() As Short
  Dim Prd As Short

    Prd = Asc(S(1))
'   remove invalid characters
    If Prd > 90 Then Prd -= 6S
    ' Letters are grouped in threes. For example, "E" (69) gives Int(4/3) + 1 = 2. Set_Product(0)
    ' yields "A"-"C", which reads back as 1. Codes above 90 are first moved down by 6 to skip the
    ' gap between "Z" and "a".
    Get_Product = CShort(Int((Prd - 65) / 3) + 1)
End Function
Public Function Get_Serial() As String
     Get_Serial = CStr(From_Base(S(3) & S(4), 62S))
End Function

''' <summary>
''' This is the inverse of Get_Check: the set-bit total becomes Chr(Tot + 64). Adding Mid's digit
''' string to a Short relies on implicit conversion.
''' </summary>
Public Sub Set_Check(ByVal Strt As Short, ByVal NEnd As Short, ByVal Ndx As Short)
  Dim b As Short
  Dim Byt As Short
  Dim S8 As String
  Dim Tot As Short
  
    Tot = 0S
    For Byt = Strt To NEnd
        S8 = To_Base(Asc(S(Byt)), 2S, 8S)
        For b = 1 To 8
            Tot += Mid(S8, b, 1)
        Next b
    Next Byt
    S(Ndx) = Chr(Tot + 64)
End Sub
Public Sub Set_Check3()
  Dim b As Short
  Dim Byt As Short
  Dim S8 As String
  Dim Tot As Short

    Tot = 0S
    For Byt = 7 To 8
        S8 = To_Base(Asc(S(Byt)), 2S, 8S)
        For b = 1 To 8

            Tot += Mid(S8, b, 1)
        Next b
    Next Byt
    ' This writes the count as a single hex digit for Get_Check3 to compare.
    S(9) = CStr(To_Base(Tot, 16S, 1S))
  
End Sub
''' <summary>
''' X must parse with CDate under the current culture. Only when X equals the hard-coded sentinel
''' string is a random 1 to 100 months added to the encoded value.
''' </summary>
Public Sub Set_Expiry(ByVal X As String)
  Dim r As Short

    If X = "31/12/2040" Then
        r = CShort(Int((100 * Rnd()) + 1)) ' random number 1 to 100
    Else
        r = 0S
    End If

    ' The month count becomes two base-62 digits split across S(5) and S(6). For example, 72
    ' becomes "1A", so S(5) = "1" and S(6) = "A".
    S(5) = Left(To_Base(CShort(DateDiff(DateInterval.Month, CDate("01/01/1990"), CDate(X)) + r), 62S, 2S), 1)
    S(6) = Mid(To_Base(CShort(DateDiff(DateInterval.Month, CDate("01/01/1990"), CDate(X)) + r), 62S, 2S), 2, 1)
End Sub
''' <summary>
''' Flags are cumulative: level X sets flags 1 through X, and X = 0 sets none.
''' </summary>
Private Sub Set_Opt(ByVal X As Short)
  Dim i As Short

    For i = 1 To X
        OPT_FLAG(i) = CShort(True)
    Next i
End Sub
Public Sub Set_Options(ByVal X As Short)
  Dim Opt As String

    Opt = ""
    Select Case X
        Case 0
            Opt = "1000011"
        Case 1
            Opt = "1000101"
        Case 2
            Opt = "1001001"
        Case 3
            Opt = "1100011"
        Case 4
            Opt = "1100101"
        Case 5
            Opt = "1101001"
        Case 6
            Opt = "1000010"
        Case 7
            Opt = "1000100"
        Case 8
            Opt = "1000110"
        Case 9
            Opt = "1100010"
        Case 10
            Opt = "1100100"
        Case 11
            Opt = "1100110"
    End Select
    ' An unmatched X leaves Opt empty. From_Base("") returns 0, so S(2) becomes Chr(0).
    S(2) = Chr(From_Base(Opt, 2S))
End Sub
Public Sub Set_Product(ByVal X As Short)
  Dim Prd As Short

  ' A random offset of 1 to 3 picks one of the three letters that Get_Product maps to the same
  ' group.
  Prd = CShort(3 * X) + CShort(Int((3 * Rnd()) + 1S)) + 64S
  'remove invalid characters
  If Prd > 90 Then Prd += 6S
  S(1) = Chr(Prd)

End Sub
Public Sub Set_Serial(ByVal X As Short)
  Dim Item As String

  ' Two base-62 digits hold values up to 61*62 + 61 = 3843.
  Item = To_Base(X, 62S, 2S)
  S(3) = Left(Item, 1)
  S(4) = Mid(Item, 2, 1)
End Sub
''' <summary>
''' This returns exactly Mx digits, most significant first. For example, 72 in base 62 with width 2
''' gives 72\62 = 1 ("1"), then remainder 10 ("A"), so "1A".
''' </summary>
Private Function To_Base(ByVal Item As Short, ByVal Base As Short, ByVal Mx As Short) As String
  Dim BC As Short
  Dim D As String
  Dim Ndx As Short
  Dim Num As String
  Dim Res As String
  Dim V As Short

    Res = ""
    Num = CStr(Item)
    Ndx = Mx - 1S
    For BC = 1 To Mx
        V = CShort(CLng(Num) \ CLng(Base ^ Ndx))
        Select Case V
            Case Is > 35
                D = Chr(V + 61S)
            Case Is > 9
                D = Chr(V + 55S)
            Case Else
                D = Chr(V + 48S)
        End Select
        Res &= D
        Num = CStr(CDbl(Num) - V * Base ^ Ndx)
        Ndx -= 1S
    Next BC
    To_Base = Res

End Function
End Module
