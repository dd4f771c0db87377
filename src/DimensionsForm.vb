' Shows a modal dialog through which the caller changes the X, Y and mines values passed by
' reference. changeDimensions opens the form and waits. okayButton_Click checks all three text
' boxes, and only when every one is in range does it mark the result OK and hide the form. Hiding
' the form returns control to changeDimensions, which then copies the values back.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class DimensionsForm
	Inherits System.Windows.Forms.Form
	
	
	Sub changeDimensions(ByRef xVal As Short, ByRef yVal As Short, ByRef minesVal As Short)
		
		' Modal, so the boxes are read only once OK has checked them and hidden the form; closed with
		' its close box, it leaves the values as they were.
		VB6.ShowForm(Me, 1, Nothing)
		If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		' Val reads the text as a Double, and with Option Strict Off the assignment to Short
		' rounds it to even, so "12.5" gives 12 and "12.6" gives 13.
		xVal = Val(TextBoxX.Text)
		yVal = Val(TextBoxY.Text)
		minesVal = Val(TextBoxMines.Text)
		
	End Sub
	
	Private Sub okayButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles okayButton.Click
		
		'Speaks for itself
		
		Dim displayError As Boolean
		
		displayError = False
		
		' IsNumeric runs first so that text such as "abc" is refused, not read by Val as 0. Each
		' box that fails shows its own message, so one click can raise up to three message boxes.
		If Not IsNumeric(TextBoxMines.Text) Then
			MsgBox("%Mines Value must be between 1 and 99", MsgBoxStyle.Exclamation, "Error in input")
			displayError = True
		Else
			If Val(TextBoxMines.Text) < 1 Then
				MsgBox("%Mines Value must be between 1 and 99", MsgBoxStyle.Exclamation, "Error in input")
				displayError = True
			ElseIf Val(TextBoxMines.Text) > 99 Then 
				MsgBox("%Mines Value must be between 1 and 99", MsgBoxStyle.Exclamation, "Error in input")
				displayError = True
			End If
		End If
		
		
		If Not IsNumeric(TextBoxX.Text) Then
			MsgBox("X Value must be between 10 and 30", MsgBoxStyle.Exclamation, "Error in input")
			displayError = True
		Else
			If Val(TextBoxX.Text) < 10 Then
				MsgBox("X Value must be between 10 and 30", MsgBoxStyle.Exclamation, "Error in input")
				displayError = True
			ElseIf Val(TextBoxX.Text) > 30 Then 
				MsgBox("X Value must be between 10 and 30", MsgBoxStyle.Exclamation, "Error in input")
				displayError = True
			End If
		End If
		
		
		If Not IsNumeric(TextBoxY.Text) Then
			MsgBox("Y Value must be between 10 and 30", MsgBoxStyle.Exclamation, "Error in input")
			displayError = True
		Else
			If Val(TextBoxY.Text) < 10 Then
				MsgBox("Y Value must be between 10 and 30", MsgBoxStyle.Exclamation, "Error in input")
				displayError = True
			ElseIf Val(TextBoxY.Text) > 30 Then 
				MsgBox("Y Value must be between 10 and 30", MsgBoxStyle.Exclamation, "Error in input")
				displayError = True
			End If
		End If
		
		' If any check fails, DialogResult is left alone and the form stays open for correction.
		If displayError = False Then
			Me.DialogResult = System.Windows.Forms.DialogResult.OK
			Me.Hide()
		End If
		
	End Sub
End Class
