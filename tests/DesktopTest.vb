<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts the desktop as the program does, through MainForm's default instance, and closes
' every window that a test leaves open.
Public MustInherit Class DesktopTest
	Implements IDisposable
	
	Protected ReadOnly Desktop As MainForm = Global.Luna_Common_Desktop.My.MyProject.Forms.MainForm
	
	Protected Sub New()
		Desktop.Show()
	End Sub
	
	' Clicks a tool strip item, or a menu item under one, by its name.
	Protected Shared Sub ClickItem(ByVal form As Form, ByVal name As String)
		Dim items As IEnumerable(Of ToolStripItem) = form.Controls.OfType(Of ToolStrip)().First().Items.Cast(Of ToolStripItem)()
		Do Until items.Any(Function(i) i.Name = name)
			items = items.OfType(Of ToolStripDropDownItem)().SelectMany(Function(i) i.DropDownItems.Cast(Of ToolStripItem)()).ToList()
			Assert.NotEmpty(items)
		Loop
		items.First(Function(i) i.Name = name).PerformClick()
	End Sub
	
	Protected Shared Sub ClickButton(ByVal form As Form, ByVal name As String)
		CType(form.Controls(name), Button).PerformClick()
	End Sub
	
	Protected Shared Function OpenWindow(Of T As Form)() As T
		Return Application.OpenForms.OfType(Of T)().Single()
	End Function
	
	' Runs a step and closes the message boxes it shows; returns their captions.
	Protected Shared Function Messages(ByVal doStep As Action) As List(Of String)
		Dim captions As New List(Of String)
		Dim closer As New Timer With {.Interval = 100}
		AddHandler closer.Tick, Sub()
			For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
				captions.Add(box.Text)
				box.Close()
			Next
		End Sub
		closer.Start()
		doStep()
		closer.Dispose()
		Return captions
	End Function
	
	Public Sub Dispose() Implements IDisposable.Dispose
		For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
			f.Close()
		Next
	End Sub
End Class
