Partial Class Apps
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
        Me.buttonEditor = New System.Windows.Forms.Button()
        Me.buttonInternet = New System.Windows.Forms.Button()
        Me.buttonCalculator = New System.Windows.Forms.Button()
        Me.SuspendLayout
        '
        'buttonEditor
        '
        Me.buttonEditor.Location = New System.Drawing.Point(12, 12)
        Me.buttonEditor.Name = "buttonEditor"
        Me.buttonEditor.Size = New System.Drawing.Size(100, 60)
        Me.buttonEditor.TabIndex = 0
        Me.buttonEditor.Text = "MFW Editor"
        AddHandler Me.buttonEditor.Click, AddressOf Me.ButtonEditorClick
        '
        'buttonInternet
        '
        Me.buttonInternet.Location = New System.Drawing.Point(118, 12)
        Me.buttonInternet.Name = "buttonInternet"
        Me.buttonInternet.Size = New System.Drawing.Size(100, 60)
        Me.buttonInternet.TabIndex = 1
        Me.buttonInternet.Text = "Basic Internet"
        AddHandler Me.buttonInternet.Click, AddressOf Me.ButtonInternetClick
        '
        'buttonCalculator
        '
        Me.buttonCalculator.Location = New System.Drawing.Point(224, 12)
        Me.buttonCalculator.Name = "buttonCalculator"
        Me.buttonCalculator.Size = New System.Drawing.Size(100, 60)
        Me.buttonCalculator.TabIndex = 2
        Me.buttonCalculator.Text = "Calculator"
        AddHandler Me.buttonCalculator.Click, AddressOf Me.ButtonCalculatorClick
        '
        'Apps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 84)
        Me.Controls.Add(Me.buttonEditor)
        Me.Controls.Add(Me.buttonInternet)
        Me.Controls.Add(Me.buttonCalculator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Apps"
        Me.Text = "Apps"
        Me.ResumeLayout(false)
    End Sub
    Private buttonEditor As System.Windows.Forms.Button
    Private buttonInternet As System.Windows.Forms.Button
    Private buttonCalculator As System.Windows.Forms.Button
End Class
