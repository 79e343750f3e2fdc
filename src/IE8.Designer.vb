Partial Class IE8
	Inherits System.Windows.Forms.Form
	
	''' <summary>
    ''' Designer variable used to keep track of non-visual components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
	
	''' <summary>
    ''' Disposes resources used by the form.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
	
	''' <summary>
    ''' This method is required for Windows Forms designer support.
    ''' Do not change the method contents inside the source code editor. The Forms designer might
    ''' not be able to load this method if it was changed manually.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IE8))
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.toolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.toolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.toolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.webBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.toolStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'toolStrip1
        '
        Me.toolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripLabel1, Me.toolStripSeparator3, Me.toolStripButton1, Me.toolStripButton2, Me.toolStripTextBox1, Me.toolStripButton3, Me.toolStripSeparator1, Me.toolStripButton4, Me.toolStripSeparator2, Me.toolStripTextBox2, Me.toolStripButton5})
        Me.toolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.toolStrip1.Size = New System.Drawing.Size(937, 25)
        Me.toolStrip1.TabIndex = 0
        Me.toolStrip1.Text = "toolStrip1"
        '
        'toolStripLabel1
        '
        Me.toolStripLabel1.Name = "toolStripLabel1"
        Me.toolStripLabel1.Size = New System.Drawing.Size(25, 22)
        Me.toolStripLabel1.Text = "Exit"
        AddHandler Me.toolStripLabel1.Click, AddressOf Me.ToolStripLabel1Click
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'toolStripButton1
        '
        Me.toolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton1.Image = CType(resources.GetObject("toolStripButton1.Image"),System.Drawing.Image)
        Me.toolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton1.Name = "toolStripButton1"
        Me.toolStripButton1.Size = New System.Drawing.Size(36, 22)
        Me.toolStripButton1.Text = "Back"
        AddHandler Me.toolStripButton1.Click, AddressOf Me.ToolStripButton1Click
        '
        'toolStripButton2
        '
        Me.toolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton2.Image = CType(resources.GetObject("toolStripButton2.Image"),System.Drawing.Image)
        Me.toolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton2.Name = "toolStripButton2"
        Me.toolStripButton2.Size = New System.Drawing.Size(54, 22)
        Me.toolStripButton2.Text = "Forward"
        AddHandler Me.toolStripButton2.Click, AddressOf Me.ToolStripButton2Click
        '
        'toolStripTextBox1
        '
        Me.toolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.toolStripTextBox1.Name = "toolStripTextBox1"
        Me.toolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'toolStripButton3
        '
        Me.toolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton3.Image = CType(resources.GetObject("toolStripButton3.Image"),System.Drawing.Image)
        Me.toolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton3.Name = "toolStripButton3"
        Me.toolStripButton3.Size = New System.Drawing.Size(29, 22)
        Me.toolStripButton3.Text = "Go!"
        AddHandler Me.toolStripButton3.Click, AddressOf Me.ToolStripButton3Click
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'toolStripButton4
        '
        Me.toolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton4.Image = CType(resources.GetObject("toolStripButton4.Image"),System.Drawing.Image)
        Me.toolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton4.Name = "toolStripButton4"
        Me.toolStripButton4.Size = New System.Drawing.Size(35, 22)
        Me.toolStripButton4.Text = "Stop"
        AddHandler Me.toolStripButton4.Click, AddressOf Me.ToolStripButton4Click
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'toolStripTextBox2
        '
        Me.toolStripTextBox2.Name = "toolStripTextBox2"
        Me.toolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'toolStripButton5
        '
        Me.toolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton5.Image = CType(resources.GetObject("toolStripButton5.Image"),System.Drawing.Image)
        Me.toolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton5.Name = "toolStripButton5"
        Me.toolStripButton5.Size = New System.Drawing.Size(73, 22)
        Me.toolStripButton5.Text = "Search Bing"
        AddHandler Me.toolStripButton5.Click, AddressOf Me.ToolStripButton5Click
        '
        'webBrowser1
        '
        Me.webBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.webBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webBrowser1.Name = "webBrowser1"
        Me.webBrowser1.Size = New System.Drawing.Size(937, 485)
        Me.webBrowser1.TabIndex = 1
        '
        'IE8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(937, 510)
        Me.Controls.Add(Me.webBrowser1)
        Me.Controls.Add(Me.toolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IE8"
        Me.Text = "Internet Explorer"
        Me.toolStrip1.ResumeLayout(false)
        Me.toolStrip1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout
    End Sub
    Private webBrowser1 As System.Windows.Forms.WebBrowser
    Private toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private toolStrip1 As System.Windows.Forms.ToolStrip
    Private toolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Private toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private toolStripButton1 As System.Windows.Forms.ToolStripButton
    Private toolStripButton2 As System.Windows.Forms.ToolStripButton
    Private toolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Private toolStripButton3 As System.Windows.Forms.ToolStripButton
    Private toolStripButton4 As System.Windows.Forms.ToolStripButton
    Private toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private toolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Private toolStripButton5 As System.Windows.Forms.ToolStripButton
End Class
