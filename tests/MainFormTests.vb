''' <summary>
''' Exercises the desktop's tool strip: the clock label, the single browser window, two message-box
''' captions and shutdown. Each test uses the shared default MainForm from DesktopTest, whose
''' Dispose closes whatever stays open.
''' </summary>
Public Class MainFormTests
	Inherits DesktopTest
	
	<Fact>
	Public Sub ClockShowsTheTimeAtLoad()
		Dim clock As String = Desktop.Controls.OfType(Of ToolStrip)().First().Items("lblTime").Text
		Assert.Matches("^\d\d:\d\d:\d\d$", clock)
		' Date.Parse reads the clock as a time today, and Duration drops the sign, so five seconds
		' either way passes.
		Assert.InRange((Now - Date.Parse(clock)).Duration().TotalSeconds, 0, 5)
	End Sub
	
	<Fact>
	Public Sub BasicInternetKeepsOneWindowUntilItIsClosed()
		ClickItem(Desktop, "basicInternetToolStripMenuItem")
		Dim first As IE8 = OpenWindow(Of IE8)()
		ClickItem(Desktop, "basicInternetToolStripMenuItem")
		Assert.Same(first, OpenWindow(Of IE8)())
		first.Close()
		' Closing disposes the default instance, so the next click builds a new window.
		ClickItem(Desktop, "basicInternetToolStripMenuItem")
		Assert.NotSame(first, OpenWindow(Of IE8)())
	End Sub
	
	<Fact>
	Public Sub BasicInternetExitClosesItsWindow()
		ClickItem(Desktop, "basicInternetToolStripMenuItem")
		Dim browser As IE8 = OpenWindow(Of IE8)()
		ClickItem(browser, "toolStripLabel1")
		Assert.True(browser.IsDisposed)
	End Sub
	
	<Fact>
	Public Sub ReportVersionAndPickAColorShowTheirMessages()
		Assert.Equal({"Version Report"}, Messages(Sub() ClickItem(Desktop, "reportVersionToolStripMenuItem")))
		Assert.Equal({"Design Error"}, Messages(Sub() ClickItem(Desktop, "lunaToolStripMenuItem")))
	End Sub
	
	<Fact>
	Public Sub TurnOffDesktopClosesTheDesktop()
		ClickItem(Desktop, "turnOffDesktopToolStripMenuItem")
		Assert.True(Desktop.IsDisposed)
	End Sub
End Class
