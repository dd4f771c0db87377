' Stand-in for Microsoft's VB6 compatibility library, which can't be had here: only the member the program calls.
Public Module VB6
	
	''' <summary>
	''' Shows the form with that owner: modally when modal is 1, else modeless.
	''' </summary>
	Public Sub ShowForm(ByVal form As Form, ByVal modal As Integer, ByVal owner As Form)
		If modal = 1 Then
			' Mono enables the forms that a modal show disabled again only when the form closes, not
			' when it is hidden, as the program's dialogs end their show.
			Dim enabled = Application.OpenForms.Cast(Of Form)().Where(Function(other) other.Enabled).ToArray()
			form.ShowDialog(owner)
			For Each other In enabled
				other.Enabled = True
			Next
		Else
			form.Show(owner)
		End If
	End Sub
End Module
