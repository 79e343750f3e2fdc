Partial Class MFWEdit
	Inherits System.Windows.Forms.Form
	
	''' <summary>
    ''' Designer variable used to keep track of non-visual components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
	
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
	
    Private Sub InitializeComponent()
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.newToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.openToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.saveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.saveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.toolStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'toolStrip1
        '
        Me.toolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.newToolStripButton, Me.openToolStripButton, Me.saveToolStripButton})
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.Size = New System.Drawing.Size(600, 25)
        Me.toolStrip1.TabIndex = 0
        '
        'newToolStripButton
        '
        Me.newToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.newToolStripButton.Name = "newToolStripButton"
        Me.newToolStripButton.Text = "New"
        AddHandler Me.newToolStripButton.Click, AddressOf Me.NewToolStripButtonClick
        '
        'openToolStripButton
        '
        Me.openToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.openToolStripButton.Name = "openToolStripButton"
        Me.openToolStripButton.Text = "Open..."
        AddHandler Me.openToolStripButton.Click, AddressOf Me.OpenToolStripButtonClick
        '
        'saveToolStripButton
        '
        Me.saveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.saveToolStripButton.Name = "saveToolStripButton"
        Me.saveToolStripButton.Text = "Save..."
        AddHandler Me.saveToolStripButton.Click, AddressOf Me.SaveToolStripButtonClick
        '
        'textBox1
        '
        Me.textBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.textBox1.Multiline = true
        Me.textBox1.Name = "textBox1"
        Me.textBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.textBox1.TabIndex = 1
        Me.textBox1.WordWrap = false
        '
        'openFileDialog1
        '
        Me.openFileDialog1.Filter = "Text files|*.txt|All files|*.*"
        '
        'saveFileDialog1
        '
        Me.saveFileDialog1.Filter = "Text files|*.txt|All files|*.*"
        '
        'MFWEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.toolStrip1)
        Me.Name = "MFWEdit"
        Me.Text = "MFW Editor"
        Me.toolStrip1.ResumeLayout(false)
        Me.toolStrip1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout
    End Sub
    Private toolStrip1 As System.Windows.Forms.ToolStrip
    Private newToolStripButton As System.Windows.Forms.ToolStripButton
    Private openToolStripButton As System.Windows.Forms.ToolStripButton
    Private saveToolStripButton As System.Windows.Forms.ToolStripButton
    Private textBox1 As System.Windows.Forms.TextBox
    Private openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Private saveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
