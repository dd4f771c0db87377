<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DimensionsForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents okayButton As System.Windows.Forms.Button
	Public WithEvents TextBoxMines As System.Windows.Forms.TextBox
	Public WithEvents TextBoxY As System.Windows.Forms.TextBox
	Public WithEvents TextBoxX As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DimensionsForm))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.okayButton = New System.Windows.Forms.Button
		Me.TextBoxMines = New System.Windows.Forms.TextBox
		Me.TextBoxY = New System.Windows.Forms.TextBox
		Me.TextBoxX = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.Text = "New Board"
		Me.ClientSize = New System.Drawing.Size(153, 184)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "DimensionsForm"
		Me.okayButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.okayButton.Text = "OK"
		Me.okayButton.Size = New System.Drawing.Size(49, 25)
		Me.okayButton.Location = New System.Drawing.Point(88, 144)
		Me.okayButton.TabIndex = 6
		Me.okayButton.BackColor = System.Drawing.SystemColors.Control
		Me.okayButton.CausesValidation = True
		Me.okayButton.Enabled = True
		Me.okayButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.okayButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.okayButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.okayButton.TabStop = True
		Me.okayButton.Name = "okayButton"
		Me.TextBoxMines.AutoSize = False
		Me.TextBoxMines.Size = New System.Drawing.Size(49, 25)
		Me.TextBoxMines.Location = New System.Drawing.Point(88, 96)
		Me.TextBoxMines.TabIndex = 2
		Me.TextBoxMines.Text = "10"
		Me.TextBoxMines.AcceptsReturn = True
		Me.TextBoxMines.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextBoxMines.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxMines.CausesValidation = True
		Me.TextBoxMines.Enabled = True
		Me.TextBoxMines.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxMines.HideSelection = True
		Me.TextBoxMines.ReadOnly = False
		Me.TextBoxMines.MaxLength = 0
		Me.TextBoxMines.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxMines.MultiLine = False
		Me.TextBoxMines.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxMines.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextBoxMines.TabStop = True
		Me.TextBoxMines.Visible = True
		Me.TextBoxMines.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.TextBoxMines.Name = "TextBoxMines"
		Me.TextBoxY.AutoSize = False
		Me.TextBoxY.Size = New System.Drawing.Size(49, 25)
		Me.TextBoxY.Location = New System.Drawing.Point(88, 56)
		Me.TextBoxY.TabIndex = 1
		Me.TextBoxY.Text = "10"
		Me.TextBoxY.AcceptsReturn = True
		Me.TextBoxY.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextBoxY.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxY.CausesValidation = True
		Me.TextBoxY.Enabled = True
		Me.TextBoxY.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxY.HideSelection = True
		Me.TextBoxY.ReadOnly = False
		Me.TextBoxY.MaxLength = 0
		Me.TextBoxY.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxY.MultiLine = False
		Me.TextBoxY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxY.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextBoxY.TabStop = True
		Me.TextBoxY.Visible = True
		Me.TextBoxY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.TextBoxY.Name = "TextBoxY"
		Me.TextBoxX.AutoSize = False
		Me.TextBoxX.Size = New System.Drawing.Size(49, 25)
		Me.TextBoxX.Location = New System.Drawing.Point(88, 16)
		Me.TextBoxX.TabIndex = 0
		Me.TextBoxX.Text = "10"
		Me.TextBoxX.AcceptsReturn = True
		Me.TextBoxX.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextBoxX.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxX.CausesValidation = True
		Me.TextBoxX.Enabled = True
		Me.TextBoxX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxX.HideSelection = True
		Me.TextBoxX.ReadOnly = False
		Me.TextBoxX.MaxLength = 0
		Me.TextBoxX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxX.MultiLine = False
		Me.TextBoxX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextBoxX.TabStop = True
		Me.TextBoxX.Visible = True
		Me.TextBoxX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.TextBoxX.Name = "TextBoxX"
		Me.Label3.Text = "% Mines"
		Me.Label3.Size = New System.Drawing.Size(81, 33)
		Me.Label3.Location = New System.Drawing.Point(8, 96)
		Me.Label3.TabIndex = 5
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Enabled = True
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = False
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me.Label2.Text = "Y Dimension"
		Me.Label2.Size = New System.Drawing.Size(81, 33)
		Me.Label2.Location = New System.Drawing.Point(8, 56)
		Me.Label2.TabIndex = 4
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.Label1.Text = "X Dimension"
		Me.Label1.Size = New System.Drawing.Size(81, 33)
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.TabIndex = 3
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(okayButton)
		Me.Controls.Add(TextBoxMines)
		Me.Controls.Add(TextBoxY)
		Me.Controls.Add(TextBoxX)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label1)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
