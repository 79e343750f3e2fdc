Public Partial Class Apps
	Public Sub New()
		InitializeComponent()
	End Sub
	
	''' <summary>
	''' Each button shows its form's default instance, so clicking again reuses the window already
	''' open.
	''' </summary>
	Sub ButtonEditorClick(ByVal sender As Object, ByVal e As EventArgs)
		MFWEdit.Show()
	End Sub
	
	Sub ButtonInternetClick(ByVal sender As Object, ByVal e As EventArgs)
		IE8.Show()
	End Sub
	
	Sub ButtonCalculatorClick(ByVal sender As Object, ByVal e As EventArgs)
		frmCalculator.Show()
	End Sub
End Class
