Option Strict Off
Option Explicit On
Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	' The board as New Board last handed it back, at first the one its dialog offers.
	Private xVal As Short = 10
	Private yVal As Short = 10
	Private minesVal As Short = 10
	
	Private Sub newBoardButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles newBoardButton.Click
		
		DimensionsForm.changeDimensions(xVal, yVal, minesVal)
		boardLabel.Text = xVal & " x " & yVal & ", " & minesVal & "% mines"
		
	End Sub
End Class
