Public Partial Class frmCalculator
	' The running total, the operation waiting for its second number, and whether the next
	' digit starts a new number.
	Private total As Double
	Private pending As String = ""
	Private startNew As Boolean = True
	
	Public Sub New()
		InitializeComponent()
	End Sub
	
	Sub DigitClick(ByVal sender As Object, ByVal e As EventArgs)
		Dim key As String = CType(sender, Button).Text
		If startNew Then
			txtDisplay.Text = "0"
			startNew = False
		End If
		If key = "." Then
			If Not txtDisplay.Text.Contains(".") Then txtDisplay.Text &= "."
		ElseIf txtDisplay.Text = "0" Then
			txtDisplay.Text = key
		Else
			txtDisplay.Text &= key
		End If
	End Sub
	
	Sub OperatorClick(ByVal sender As Object, ByVal e As EventArgs)
		Compute()
		pending = CType(sender, Button).Text
	End Sub
	
	Sub EqualsClick(ByVal sender As Object, ByVal e As EventArgs)
		Compute()
		pending = ""
	End Sub
	
	Sub ClearClick(ByVal sender As Object, ByVal e As EventArgs)
		total = 0
		pending = ""
		startNew = True
		txtDisplay.Text = "0"
	End Sub
	
	' Applies the pending operation to the number on display, left to right.
	Private Sub Compute()
		If startNew Then Return
		startNew = True
		Dim value As Double = Val(txtDisplay.Text)
		Select Case pending
			Case "+" : total += value
			Case "-" : total -= value
			Case "*" : total *= value
			Case "/"
				If value = 0 Then
					total = 0
					txtDisplay.Text = "Cannot divide by zero"
					Return
				End If
				total /= value
			Case Else : total = value
		End Select
		txtDisplay.Text = total.ToString(Globalization.CultureInfo.InvariantCulture)
	End Sub
End Class
