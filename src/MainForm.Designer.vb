<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class MainForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	Public WithEvents newBoardButton As System.Windows.Forms.Button
	Public WithEvents boardLabel As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.newBoardButton = New System.Windows.Forms.Button
		Me.boardLabel = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.Text = "SwineMeeper"
		Me.ClientSize = New System.Drawing.Size(233, 89)
		Me.Name = "MainForm"
		Me.newBoardButton.Text = "New Board"
		Me.newBoardButton.Size = New System.Drawing.Size(81, 25)
		Me.newBoardButton.Location = New System.Drawing.Point(8, 8)
		Me.newBoardButton.TabIndex = 0
		Me.newBoardButton.Name = "newBoardButton"
		Me.boardLabel.Size = New System.Drawing.Size(217, 33)
		Me.boardLabel.Location = New System.Drawing.Point(8, 48)
		Me.boardLabel.TabIndex = 1
		Me.boardLabel.Name = "boardLabel"
		Me.Controls.Add(newBoardButton)
		Me.Controls.Add(boardLabel)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
