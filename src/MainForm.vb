Friend Class MainForm
	Inherits System.Windows.Forms.Form

Public Decimal_Number As Integer
	
Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Centers the form on the primary screen. Only X and Y are applied, so the size is kept.
        Me.SetBounds(CInt(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX((Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsX(Me.Width)) / 2)), CInt(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY((Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(Me.Height)) / 2)), 0, 0, Windows.Forms.BoundsSpecified.X Or Windows.Forms.BoundsSpecified.Y)
    End Sub

''' <summary>
''' Returns 1 only when the "From Base" is greater than the largest digit in the number, so "19"
''' fails in base 9 but passes in base 10. Otherwise it returns 0 and shows the mismatch message.
''' Empty input passes for any base.
''' </summary>
Private Function BaseCheck() As Integer
    
    Dim loopcount, largest_digit, digitval, base_from As Short
    Dim digit As String
    
    base_from = Val(BaseFrom_Text.Text)
    
    largest_digit = 0
    
    For loopcount = Len(Number_Text.Text) To 1 Step -1
    
        digit = Mid(Number_Text.Text, loopcount, 1)
        digitval = DigitValue(digit)
        
        ' Only the largest digit matters, so scan order has no effect on the result.
        If digitval > largest_digit Then
            largest_digit = digitval
        End If
    
    Next loopcount

    If base_from > largest_digit Then
        BaseCheck = 1
        Text2.Visible = False
        
    Else
        Text2.Visible = True
    End If

End Function

Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
    
    Dim decimal_result As Integer 'Stores the Result of Conversion to Decimal
    

    ' The base check runs first so digits that do not belong to the "From Base" are never
    ' evaluated.
    If BaseCheck Then
        
        decimal_result = any2dec
        
        If Valid_Text(decimal_result) AndAlso decimal_result <> 0 Then 'Checks Number Validity and puts number into acceptable range
            Dec2Any(decimal_result) 'Actual conversion is taking place here
        End If
        
    End If
    
End Sub
''' <summary>
''' Evaluates the digits right to left, multiplying the place value by the base each step. Example:
''' "1F" in base 16 gives 15*1 + 1*16 = 31.
''' </summary>
Function any2dec() As Integer

    Dim base_from As Short
    
    base_from = Val(BaseFrom_Text.Text)
    Dim loopcount As Short
    Dim multiplier As Double
    Dim digitval As Short
    Dim [char] As String
    
    Dim temp As Double 'Sums past the Integer range are cut to Integer.MaxValue below, so they get the range message.
    
    multiplier = 1
    
    For loopcount = Len(Number_Text.Text) To 1 Step -1
    
        [char] = Mid(Number_Text.Text, loopcount, 1)
        digitval = DigitValue([char])
        temp = temp + (digitval * multiplier)
        multiplier = multiplier * base_from
        
    Next loopcount
    
    If temp < Integer.MaxValue Then any2dec = temp Else any2dec = Integer.MaxValue
    
    
End Function

''' <summary>
''' Returns 1 when the value is 0 to 1,000,000,000 and both bases are 2 to 37, and 0 otherwise. The
''' untyped bases are compared as numbers converted from the box text.
''' </summary>
Private Function Valid_Text(ByVal Decimal_Number As Integer) As Short
    'This function validates the number to be within limits, and displays appropriate message if not

    Dim Base_From, Base_To
    Base_From = Val(BaseFrom_Text.Text)
    Base_To = Val(BaseTo_Text.Text)
    Valid_Text = 0
    'If the 'Decimal_Number is >= 0 and < 1,000,000,001, and the bases are within range:
    If Decimal_Number > -1 And Decimal_Number < 1000000001 And Base_To > 1 And Base_To < 38 And Base_From > 1 And Base_From < 38 Then
        Text1.Visible = False
        Valid_Text = 1 'We can perform the conversion
    Else 'If either is not, then we will show the message
        Result.Text = "0000"
        Text1.Visible = True
    End If

    ' A zero value gets "0000" here because the division loop in Dec2Any produces no digits for 0.
    If Decimal_Number = 0 And Decimal_Number < 1000000001 And Base_To > 1 And Base_To < 38 And Base_From > 1 And Base_From < 38 Then
        Result.Text = "0000"
        Valid_Text = 1
    End If
    'This distinction is for cleanliness and clarity in coding.
    'This is an integral part of the Error-Trapping operation
End Function


''' <summary>
''' Repeated division by the target base: each remainder picks the next digit and is put in front.
''' Example: 10 to base 2 gives remainders 0,1,0,1, so "1010".
''' </summary>
Function Dec2Any(ByVal number As Integer) As String

    Dim res As String
    Dim Base_To As Short
    Dim remainder As Integer
    Dim valid_digits As String
    
    Base_To = Val(BaseTo_Text.Text)
    
    ' The digit alphabet is cut to the first Base_To symbols, so a remainder always indexes a
    ' digit of that base.
    valid_digits = Microsoft.VisualBasic.Left("0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ", Base_To)

    While number    'Same as number <> 0

        remainder = number Mod Base_To
        number = number \ Base_To
        res = Mid(valid_digits, remainder + 1, 1) & res

    End While


    If Base_To <> 10 Then 'If the result is to be of a different base than 10

        ' Pads with leading zeros until the length is a multiple of four, so "101" becomes "0101".
        ' Base 10 results are left unpadded.
        While Len(res) \ 4 <> Len(res) / 4

            res = "0" & res

        End While

    End If
    Result.Text = res
    Dec2Any = res

End Function

''' <summary>
''' Maps one character to its digit value: "0"-"9" give 0-9 and "A"-"Z" give 10-35,
''' case-insensitive. Any other character, or an empty string, returns 0, the function's default.
''' </summary>
Private Function DigitValue(ByVal digit As String) As Short

Dim Count As Object

digit = UCase(digit)

For Count = 65 To 90 'These correspond to 'A-Z' in the ASC-II array
    If Chr(Count) = digit Then
        DigitValue = Asc(digit) - 55
    End If
Next Count

' Convert "0"-"9" to 0-9
For Count = 48 To 57
    If Chr(Count) = digit Then
        DigitValue = Asc(digit) - 48 'Using Subtraction for the OFFSET 'or'
    End If
Next Count


End Function

Private Sub ToBinOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToBinOpt.CheckedChanged
    If eventSender.Checked Then
        BaseTo_Text.Text = "2" '"To Base" = Binary
    End If
End Sub

Private Sub ToOctOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToOctOpt.CheckedChanged
    If eventSender.Checked Then
        BaseTo_Text.Text = "8" '"To Base" = Octal
    End If
End Sub

Private Sub ToDecOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToDecOpt.CheckedChanged
    If eventSender.Checked Then
        BaseTo_Text.Text = "10" '"To Base" = Decimal
    End If
End Sub

Private Sub ToHexOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToHexOpt.CheckedChanged
    If eventSender.Checked Then
        BaseTo_Text.Text = "16" '"To Base" = Hexadecimal
    End If
End Sub

Private Sub FromBinOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FromBinOpt.CheckedChanged
    If eventSender.Checked Then
        BaseFrom_Text.Text = "2" '"From Base" = Binary
    End If
End Sub

Private Sub FromOctOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FromOctOpt.CheckedChanged
    If eventSender.Checked Then
        BaseFrom_Text.Text = "8" '"From Base" = Octal
    End If
End Sub

Private Sub FromDecOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FromDecOpt.CheckedChanged
    If eventSender.Checked Then
        BaseFrom_Text.Text = "10" '"From Base" = Decimal
    End If
End Sub

Private Sub FromHexOpt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FromHexOpt.CheckedChanged
    If eventSender.Checked Then
        BaseFrom_Text.Text = "16" '"From Base" = Hexadecimal
    End If
End Sub


''' <summary>
''' Typing in the base box selects Custom so the preset options no longer claim a base that may have
''' been edited.
''' </summary>
Private Sub BaseTo_Text_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BaseTo_Text.Click
    ToCustomOpt(4).Checked = True
End Sub

Private Sub BaseFrom_Text_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BaseFrom_Text.Click
    FromCustomOpt(0).Checked = True
End Sub


    Private Sub _ToCustomOpt_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _ToCustomOpt_4.CheckedChanged

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Application.Exit()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Visible = True
    End Sub
End Class
