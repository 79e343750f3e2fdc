''' <summary>
''' Drives the calculator, editor, Run dialog, apps window and change-desktop dialog, opening each
''' from the desktop's tool strip and checking the resulting text, files, windows and message
''' captions. The helpers press keys, fill text boxes and click buttons by control name, and
''' Messages collects the caption of any message box a step raises. Each class inherits DesktopTest,
''' so every test starts with the desktop shown and ends with all windows closed.
''' </summary>
Public Class CalculatorTests
	Inherits DesktopTest
	
	Private Function Press(ByVal keys As String) As String
		' Keys missing from this map are digits, so '7' resolves to button7.
		Dim names As New Dictionary(Of Char, String) From {{"."c, "buttonPoint"}, {"+"c, "buttonAdd"}, {"-"c, "buttonSubtract"}, {"*"c, "buttonMultiply"}, {"/"c, "buttonDivide"}, {"="c, "buttonEquals"}, {"C"c, "buttonClear"}}
		ClickItem(Desktop, "calculatorToolStripMenuItem")
		Dim calculator As frmCalculator = OpenWindow(Of frmCalculator)()
		For Each key As Char In keys
			ClickButton(calculator, If(names.ContainsKey(key), names(key), "button" & key))
		Next
		Return calculator.Controls("txtDisplay").Text
	End Function
	
	<Fact>
	Public Sub ComputesLeftToRightAndIgnoresASecondPoint()
		' The second point is ignored, giving 7.5; * stores it as the total and 2= multiplies,
		' 7.5*2 = 15.
		Assert.Equal("15", Press("7..5*2="))
		' The window stays open from the previous call, so C first clears the 15; then 12+3 shows
		' 15 when - is pressed, and 15-5= gives 10.
		Assert.Equal("10", Press("C12+3-5="))
	End Sub
	
	<Fact>
	Public Sub DivisionByZeroShowsAMessageAndTheNextDigitStartsAfresh()
		Assert.Equal("Cannot divide by zero", Press("1/0="))
		' Compute set startNew before it met the zero, so the 4 replaces the message instead of
		' being appended.
		Assert.Equal("4", Press("4"))
	End Sub
End Class

Public Class EditorTests
	Inherits DesktopTest
	
	''' <summary>
	''' xUnit builds a new instance per test, so each test gets its own empty temporary file.
	''' </summary>
	Private ReadOnly path As String = IO.Path.GetTempFileName()
	
	Private Function OpenEditor() As MFWEdit
		ClickItem(Desktop, "writer2013ToolStripMenuItem")
		Return OpenWindow(Of MFWEdit)()
	End Function
	
	<Fact>
	Public Sub TwoLinesSavedAndOpenedComeBackTheSame()
		Dim editor As MFWEdit = OpenEditor()
		Dim text As String = "first line" & Environment.NewLine & "second line"
		editor.Controls("textBox1").Text = text
		editor.SaveFile(path)
		Assert.Equal({"first line", "second line"}, IO.File.ReadAllLines(path))
		ClickItem(editor, "newToolStripButton")
		Assert.Equal("", editor.Controls("textBox1").Text)
		editor.OpenFile(path)
		Assert.Equal(text, editor.Controls("textBox1").Text)
	End Sub
	
	<Fact>
	Public Sub AFileThatCannotBeReadLeavesTheText()
		Dim editor As MFWEdit = OpenEditor()
		editor.Controls("textBox1").Text = "kept"
		' A path ending in .missing does not exist, so ReadAllText fails and OpenFile shows one
		' box captioned MFW Editor.
		Assert.Equal({"MFW Editor"}, Messages(Sub() editor.OpenFile(path & ".missing")))
		Assert.Equal("kept", editor.Controls("textBox1").Text)
	End Sub
End Class

Public Class RunTests
	Inherits DesktopTest
	
	Private Function OpenRun(ByVal commandLine As String) As Run
		ClickItem(Desktop, "runToolStripMenuItem")
		Dim dialog As Run = OpenWindow(Of Run)()
		dialog.Controls("textBox1").Text = commandLine
		Return dialog
	End Function
	
	<Fact>
	Public Sub OkStartsTheCommandLineAndCloses()
		Dim created As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
		Dim dialog As Run = OpenRun("touch " & created)
		ClickButton(dialog, "buttonOK")
		Assert.True(dialog.IsDisposed)
		Dim waited As Stopwatch = Stopwatch.StartNew()
		' Shell returns without waiting for the program, hence the five-second poll for the file.
		Do Until IO.File.Exists(created) OrElse waited.ElapsedMilliseconds > 5000
			Threading.Thread.Sleep(50)
		Loop
		Assert.True(IO.File.Exists(created))
	End Sub
	
	<Fact>
	Public Sub AnEmptyLineOrAMissingProgramKeepsTheDialogOpen()
		' The empty line is stopped by the Trim check and the unknown name by Shell's exception,
		' and both show one Run box.
		For Each commandLine As String In {"", "no-such-program-here"}
			Dim dialog As Run = OpenRun(commandLine)
			Assert.Equal({"Run"}, Messages(Sub() ClickButton(dialog, "buttonOK")))
			Assert.True(dialog.Visible)
			Assert.Equal(commandLine, dialog.Controls("textBox1").Text)
		Next
	End Sub
End Class

Public Class AppsTests
	Inherits DesktopTest
	
	<Fact>
	Public Sub EachButtonOpensItsProgram()
		ClickItem(Desktop, "toolStripButton1")
		Dim apps As Apps = OpenWindow(Of Apps)()
		ClickButton(apps, "buttonEditor")
		OpenWindow(Of MFWEdit)()
		ClickButton(apps, "buttonInternet")
		OpenWindow(Of IE8)()
		ClickButton(apps, "buttonCalculator")
		OpenWindow(Of frmCalculator)()
	End Sub
End Class

Public Class ChangesTests
	Inherits DesktopTest
	
	Private Function Apply(ByVal path As String) As List(Of String)
		ClickItem(Desktop, "changeDesktopToolStripMenuItem")
		Dim changes As Changes = OpenWindow(Of Changes)()
		changes.Controls("textBox1").Text = path
		Return Messages(Sub() ClickButton(changes, "buttonApply"))
	End Function
	
	<Fact>
	Public Sub APictureBecomesTheBackground()
		Dim path As String = IO.Path.GetTempFileName()
		Using picture As New Bitmap(3, 2)
			picture.Save(path, Imaging.ImageFormat.Png)
		End Using
		Assert.Empty(Apply(path))
		Assert.Equal(New Size(3, 2), Desktop.BackgroundImage.Size)
	End Sub
	
	<Fact>
	Public Sub AFileThatIsNoPictureLeavesTheBackground()
		Dim before As Image = Desktop.BackgroundImage
		Dim path As String = IO.Path.GetTempFileName()
		IO.File.WriteAllText(path, "not a picture")
		' Text content makes Image.FromFile throw, so the earlier image object stays assigned.
		Assert.Equal({"Change desktop"}, Apply(path))
		Assert.Same(before, Desktop.BackgroundImage)
	End Sub
End Class
