Partial Class Changes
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
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.buttonBrowse = New System.Windows.Forms.Button()
        Me.buttonApply = New System.Windows.Forms.Button()
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(12, 14)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(300, 20)
        Me.textBox1.TabIndex = 0
        '
        'buttonBrowse
        '
        Me.buttonBrowse.Location = New System.Drawing.Point(318, 12)
        Me.buttonBrowse.Name = "buttonBrowse"
        Me.buttonBrowse.Size = New System.Drawing.Size(75, 23)
        Me.buttonBrowse.TabIndex = 1
        Me.buttonBrowse.Text = "Browse..."
        AddHandler Me.buttonBrowse.Click, AddressOf Me.ButtonBrowseClick
        '
        'buttonApply
        '
        Me.buttonApply.Location = New System.Drawing.Point(318, 41)
        Me.buttonApply.Name = "buttonApply"
        Me.buttonApply.Size = New System.Drawing.Size(75, 23)
        Me.buttonApply.TabIndex = 2
        Me.buttonApply.Text = "Apply"
        AddHandler Me.buttonApply.Click, AddressOf Me.ButtonApplyClick
        '
        'openFileDialog1
        '
        Me.openFileDialog1.Filter = "Pictures|*.png;*.jpg;*.jpeg;*.bmp;*.gif|All files|*.*"
        '
        'Changes
        '
        Me.AcceptButton = Me.buttonApply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 76)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.buttonBrowse)
        Me.Controls.Add(Me.buttonApply)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.Name = "Changes"
        Me.Text = "Change desktop"
        Me.ResumeLayout(false)
        Me.PerformLayout
    End Sub
    Private textBox1 As System.Windows.Forms.TextBox
    Private buttonBrowse As System.Windows.Forms.Button
    Private buttonApply As System.Windows.Forms.Button
    Private openFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
