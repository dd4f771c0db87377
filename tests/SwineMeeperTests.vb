' Forms live on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SwineMeeperTests
	
	''' <summary>
	''' Runs show while a timer answers the New Board dialog: each answer (X, Y, % mines) is typed into
	''' the boxes and OK pressed; an answer of Nothing closes the dialog with its close box instead. The
	''' log holds the boxes as the dialog shows them before each answer and the text of each "Error in
	''' input" warning, which is closed. A dialog still open when the answers run out is hidden.
	''' </summary>
	Private Shared Function Answer(ByVal show As Action, ByVal ParamArray answers As String()()) As String()
		Dim log As New List(Of String)
		Dim pressed As Integer
		Dim pressing As Boolean
		Using timer As New Timer With {.Interval = 50}
			AddHandler timer.Tick,
				Sub()
					Dim warning = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Error in input")
					If warning IsNot Nothing Then
						log.Add(warning.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(warning))
						warning.Close()
						Return
					End If
					Dim dialog = Application.OpenForms.OfType(Of DimensionsForm)().FirstOrDefault(Function(f) f.Visible)
					If dialog Is Nothing OrElse pressing Then Return
					If pressed = answers.Length Then
						dialog.Hide()
						Return
					End If
					log.Add(String.Join(" ", dialog.TextBoxX.Text, dialog.TextBoxY.Text, dialog.TextBoxMines.Text))
					If answers(pressed) Is Nothing Then
						pressed += 1
						dialog.Close()
						Return
					End If
					dialog.TextBoxX.Text = answers(pressed)(0)
					dialog.TextBoxY.Text = answers(pressed)(1)
					dialog.TextBoxMines.Text = answers(pressed)(2)
					pressed += 1
					' Pressed from outside the Tick handler: the timer doesn't tick while its handler is in a modal loop.
					pressing = True
					dialog.BeginInvoke(New Action(
						Sub()
							dialog.okayButton.PerformClick()
							pressing = False
						End Sub))
				End Sub
			timer.Start()
			show()
		End Using
		Return log.ToArray()
	End Function
	
	<Fact>
	Public Sub StartsIntoTheMainWindow()
		Dim shown As Form = Nothing
		Using timer As New Timer With {.Interval = 50}
			AddHandler timer.Tick,
				Sub()
					shown = Global.SwineMeeper.My.MyProject.Application.ApplicationContext.MainForm
					If shown IsNot Nothing AndAlso shown.Visible Then shown.Close()
				End Sub
			timer.Start()
			Global.SwineMeeper.My.MyApplication.Main(New String() {})
		End Using
		Assert.IsType(Of MainForm)(shown)
		Assert.Equal("SwineMeeper", shown.Text)
	End Sub
	
	<Fact>
	Public Sub NewBoardShowsWhatTheDialogHandsBackUnlessClosedAndReopensWithIt()
		Using window As New MainForm
			window.Show()
			Dim log = Answer(
				Sub()
					window.newBoardButton.PerformClick()
					Assert.Equal("10 x 10, 10% mines", window.boardLabel.Text)
					window.newBoardButton.PerformClick()
					Assert.Equal("13 x 15, 20% mines", window.boardLabel.Text)
					window.newBoardButton.PerformClick()
				End Sub, {"99999", "10", "10"}, Nothing, {"12.7", "15", "20"}, {"30", "10", "1"})
			Assert.Equal(New String() {"10 10 10", "X Value must be between 10 and 30", "99999 10 10", "99999 10 10", "12.7 15 20"}, log)
			Assert.Equal("30 x 10, 1% mines", window.boardLabel.Text)
		End Using
	End Sub
	
	<Fact>
	Public Sub OkWarnsOncePerBadFieldAndClosesOnlyWhenAllAreGood()
		Const mines = "%Mines Value must be between 1 and 99", x = "X Value must be between 10 and 30", y = "Y Value must be between 10 and 30"
		Dim xVal, yVal, minesVal As Short
		Using dialog As New DimensionsForm
			Dim log = Answer(Sub() dialog.changeDimensions(xVal, yVal, minesVal),
				{"12abc", "9", "100"}, {"31", "", "0"}, {"9", "31", "1x"}, {"10", "30", "99"})
			Assert.Equal(New String() {"10 10 10", mines, x, y, "12abc 9 100", mines, x, y, "31  0", mines, x, y, "9 31 1x"}, log)
		End Using
		Assert.Equal(New Short() {10, 30, 99}, New Short() {xVal, yVal, minesVal})
	End Sub
End Class
