Public Partial Class MFWEdit
	Public Sub New()
		InitializeComponent()
	End Sub
	
	Sub NewToolStripButtonClick(ByVal sender As Object, ByVal e As EventArgs)
		' Clearing the text is all New does, since no current file path is kept and Save always
		' asks for a name.
		textBox1.Text = ""
	End Sub
	
	Sub OpenToolStripButtonClick(ByVal sender As Object, ByVal e As EventArgs)
		If openFileDialog1.ShowDialog() = DialogResult.OK Then OpenFile(openFileDialog1.FileName)
	End Sub
	
	Sub SaveToolStripButtonClick(ByVal sender As Object, ByVal e As EventArgs)
		If saveFileDialog1.ShowDialog() = DialogResult.OK Then SaveFile(saveFileDialog1.FileName)
	End Sub
	
	Sub OpenFile(ByVal path As String)
		Try
			' The box is replaced only after the whole file is read, so a failed read keeps the
			' current text and shows a message.
			textBox1.Text = IO.File.ReadAllText(path)
		Catch ex As Exception
			MsgBox("Cannot open " & path & ": " & ex.Message, MsgBoxStyle.Critical, "MFW Editor")
		End Try
	End Sub
	
	Sub SaveFile(ByVal path As String)
		' Write errors are not caught here, so they reach whoever called SaveFile.
		IO.File.WriteAllText(path, textBox1.Text)
	End Sub
End Class
