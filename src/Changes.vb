Public Partial Class Changes
	Public Sub New()
		InitializeComponent()
	End Sub
	
	Sub ButtonBrowseClick(ByVal sender As Object, ByVal e As EventArgs)
		' Cancelling leaves the typed path as it was.
		If openFileDialog1.ShowDialog() = DialogResult.OK Then textBox1.Text = openFileDialog1.FileName
	End Sub
	
	Sub ButtonApplyClick(ByVal sender As Object, ByVal e As EventArgs)
		Try
			' An empty, missing or non-picture path throws here, so the assignment never runs and
			' the current background stays.
			MainForm.BackgroundImage = Image.FromFile(textBox1.Text)
		Catch ex As Exception
			MsgBox("Choose a picture to apply. " & ex.Message, MsgBoxStyle.Exclamation, "Change desktop")
		End Try
	End Sub
End Class
