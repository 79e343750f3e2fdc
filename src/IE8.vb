' Drives a WebBrowser control from toolstrip buttons that navigate to the typed address, run a
' Bing search, stop, go back, go forward or close the form.
Public Partial Class IE8

    Public Sub New()
        InitializeComponent()
    End Sub

    Sub ToolStripButton3Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Navigate(ToolStripTextBox1.Text)
    End Sub

    Sub ToolStripButton4Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Stop()
    End Sub

    Sub ToolStripButton1Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.GoBack()
    End Sub

    Sub ToolStripButton2Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.GoForward()
    End Sub
	
	Sub ToolStripButton5Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' EscapeDataString percent-encodes the query text, so "a&b c" becomes a%26b%20c and cannot
        ' add or split URL parameters.
        WebBrowser1.Navigate("http://www.bing.com/search?setmkt=en-US&q=" + Uri.EscapeDataString(ToolStripTextBox2.Text))
    End Sub
	
	Sub ToolStripLabel1Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Close()
	End Sub
End Class
