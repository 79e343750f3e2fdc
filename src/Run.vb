Public Partial Class Run
	Public Sub New()
		InitializeComponent()
	End Sub
	
	Sub ButtonOKClick(ByVal sender As Object, ByVal e As EventArgs)
		' Trim makes a blank or spaces-only entry count as empty, so nothing is launched.
		If textBox1.Text.Trim() = "" Then
			MsgBox("Type the name of a program to run.", MsgBoxStyle.Exclamation, "Run")
			Return
		End If
		Try
			' Shell throws when the program cannot be started, so Close is skipped and the dialog
			' keeps its text.
			Shell(textBox1.Text, AppWinStyle.NormalFocus)
			Close()
		Catch ex As Exception
			MsgBox("Cannot run " & textBox1.Text & ": " & ex.Message, MsgBoxStyle.Critical, "Run")
		End Try
	End Sub
	
	Sub ButtonCancelClick(ByVal sender As Object, ByVal e As EventArgs)
		Close()
	End Sub
End Class
