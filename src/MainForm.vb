' Acts as a desktop shell whose menu items and toolbar button open other forms through their
' default instances, show version or unavailability message boxes, or close the form.
Public Partial Class MainForm
	Public Sub New()
		InitializeComponent()
	End Sub
	
	Sub TurnOffDesktopToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		Close()
	End Sub
	
	Sub ReportVersionToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		MsgBox("Build 2016 - made in 2014", MsgBoxStyle.Information, "Version Report")
	End Sub
	
	Sub ChangeDesktopToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		' Default-instance forms are shared, so calling Show again on one that is still open
		' brings up the same window rather than a new one.
		Changes.Show()
	End Sub
	
	Sub BasicInternetToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		IE8.Show()
	End Sub
	
	Sub CalculatorToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		frmCalculator.Show()
	End Sub
	
	Sub RunToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		Run.Show()
	End Sub
	
	Sub DefaultToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		
	End Sub
	
	Sub LunaToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		MsgBox("Unavailable at this time.", MsgBoxStyle.Critical, "Design Error")
	End Sub
	
	Sub ToolStripButton1Click(ByVal sender As Object, ByVal e As EventArgs)
		Apps.Show()
	End Sub
	
	Sub Writer2013ToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		MFWEdit.Show()
	End Sub
	
	Sub MainFormLoad(ByVal sender As Object, ByVal e As EventArgs)
		' The label is set from Now at load, and HH:mm:ss is 24-hour, so 2:05:09 PM shows as
		' 14:05:09.
		lblTime.Text = Format$(Now, "HH:mm:ss")
	End Sub
End Class
