Partial Class frmCalculator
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
        Me.txtDisplay = New System.Windows.Forms.TextBox()
        Me.button7 = New System.Windows.Forms.Button()
        Me.button8 = New System.Windows.Forms.Button()
        Me.button9 = New System.Windows.Forms.Button()
        Me.buttonDivide = New System.Windows.Forms.Button()
        Me.button4 = New System.Windows.Forms.Button()
        Me.button5 = New System.Windows.Forms.Button()
        Me.button6 = New System.Windows.Forms.Button()
        Me.buttonMultiply = New System.Windows.Forms.Button()
        Me.button1 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.button3 = New System.Windows.Forms.Button()
        Me.buttonSubtract = New System.Windows.Forms.Button()
        Me.button0 = New System.Windows.Forms.Button()
        Me.buttonPoint = New System.Windows.Forms.Button()
        Me.buttonEquals = New System.Windows.Forms.Button()
        Me.buttonAdd = New System.Windows.Forms.Button()
        Me.buttonClear = New System.Windows.Forms.Button()
        Me.SuspendLayout
        '
        'txtDisplay
        '
        Me.txtDisplay.Location = New System.Drawing.Point(10, 12)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.ReadOnly = true
        Me.txtDisplay.Size = New System.Drawing.Size(184, 20)
        Me.txtDisplay.Text = "0"
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'button7
        '
        Me.button7.Location = New System.Drawing.Point(10, 45)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(40, 35)
        Me.button7.Text = "7"
        AddHandler Me.button7.Click, AddressOf Me.DigitClick
        '
        'button8
        '
        Me.button8.Location = New System.Drawing.Point(58, 45)
        Me.button8.Name = "button8"
        Me.button8.Size = New System.Drawing.Size(40, 35)
        Me.button8.Text = "8"
        AddHandler Me.button8.Click, AddressOf Me.DigitClick
        '
        'button9
        '
        Me.button9.Location = New System.Drawing.Point(106, 45)
        Me.button9.Name = "button9"
        Me.button9.Size = New System.Drawing.Size(40, 35)
        Me.button9.Text = "9"
        AddHandler Me.button9.Click, AddressOf Me.DigitClick
        '
        'buttonDivide
        '
        Me.buttonDivide.Location = New System.Drawing.Point(154, 45)
        Me.buttonDivide.Name = "buttonDivide"
        Me.buttonDivide.Size = New System.Drawing.Size(40, 35)
        Me.buttonDivide.Text = "/"
        AddHandler Me.buttonDivide.Click, AddressOf Me.OperatorClick
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(10, 86)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(40, 35)
        Me.button4.Text = "4"
        AddHandler Me.button4.Click, AddressOf Me.DigitClick
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(58, 86)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(40, 35)
        Me.button5.Text = "5"
        AddHandler Me.button5.Click, AddressOf Me.DigitClick
        '
        'button6
        '
        Me.button6.Location = New System.Drawing.Point(106, 86)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(40, 35)
        Me.button6.Text = "6"
        AddHandler Me.button6.Click, AddressOf Me.DigitClick
        '
        'buttonMultiply
        '
        Me.buttonMultiply.Location = New System.Drawing.Point(154, 86)
        Me.buttonMultiply.Name = "buttonMultiply"
        Me.buttonMultiply.Size = New System.Drawing.Size(40, 35)
        Me.buttonMultiply.Text = "*"
        AddHandler Me.buttonMultiply.Click, AddressOf Me.OperatorClick
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(10, 127)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(40, 35)
        Me.button1.Text = "1"
        AddHandler Me.button1.Click, AddressOf Me.DigitClick
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(58, 127)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(40, 35)
        Me.button2.Text = "2"
        AddHandler Me.button2.Click, AddressOf Me.DigitClick
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(106, 127)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(40, 35)
        Me.button3.Text = "3"
        AddHandler Me.button3.Click, AddressOf Me.DigitClick
        '
        'buttonSubtract
        '
        Me.buttonSubtract.Location = New System.Drawing.Point(154, 127)
        Me.buttonSubtract.Name = "buttonSubtract"
        Me.buttonSubtract.Size = New System.Drawing.Size(40, 35)
        Me.buttonSubtract.Text = "-"
        AddHandler Me.buttonSubtract.Click, AddressOf Me.OperatorClick
        '
        'button0
        '
        Me.button0.Location = New System.Drawing.Point(10, 168)
        Me.button0.Name = "button0"
        Me.button0.Size = New System.Drawing.Size(40, 35)
        Me.button0.Text = "0"
        AddHandler Me.button0.Click, AddressOf Me.DigitClick
        '
        'buttonPoint
        '
        Me.buttonPoint.Location = New System.Drawing.Point(58, 168)
        Me.buttonPoint.Name = "buttonPoint"
        Me.buttonPoint.Size = New System.Drawing.Size(40, 35)
        Me.buttonPoint.Text = "."
        AddHandler Me.buttonPoint.Click, AddressOf Me.DigitClick
        '
        'buttonEquals
        '
        Me.buttonEquals.Location = New System.Drawing.Point(106, 168)
        Me.buttonEquals.Name = "buttonEquals"
        Me.buttonEquals.Size = New System.Drawing.Size(40, 35)
        Me.buttonEquals.Text = "="
        AddHandler Me.buttonEquals.Click, AddressOf Me.EqualsClick
        '
        'buttonAdd
        '
        Me.buttonAdd.Location = New System.Drawing.Point(154, 168)
        Me.buttonAdd.Name = "buttonAdd"
        Me.buttonAdd.Size = New System.Drawing.Size(40, 35)
        Me.buttonAdd.Text = "+"
        AddHandler Me.buttonAdd.Click, AddressOf Me.OperatorClick
        '
        'buttonClear
        '
        Me.buttonClear.Location = New System.Drawing.Point(10, 209)
        Me.buttonClear.Name = "buttonClear"
        Me.buttonClear.Size = New System.Drawing.Size(40, 35)
        Me.buttonClear.Text = "C"
        AddHandler Me.buttonClear.Click, AddressOf Me.ClearClick
        '
        'frmCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(204, 254)
        Me.Controls.Add(Me.txtDisplay)
        Me.Controls.Add(Me.button7)
        Me.Controls.Add(Me.button8)
        Me.Controls.Add(Me.button9)
        Me.Controls.Add(Me.buttonDivide)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.button5)
        Me.Controls.Add(Me.button6)
        Me.Controls.Add(Me.buttonMultiply)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.buttonSubtract)
        Me.Controls.Add(Me.button0)
        Me.Controls.Add(Me.buttonPoint)
        Me.Controls.Add(Me.buttonEquals)
        Me.Controls.Add(Me.buttonAdd)
        Me.Controls.Add(Me.buttonClear)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = false
        Me.Name = "frmCalculator"
        Me.Text = "Calculator"
        Me.ResumeLayout(false)
        Me.PerformLayout
    End Sub
    Private txtDisplay As System.Windows.Forms.TextBox
    Private button7 As System.Windows.Forms.Button
    Private button8 As System.Windows.Forms.Button
    Private button9 As System.Windows.Forms.Button
    Private buttonDivide As System.Windows.Forms.Button
    Private button4 As System.Windows.Forms.Button
    Private button5 As System.Windows.Forms.Button
    Private button6 As System.Windows.Forms.Button
    Private buttonMultiply As System.Windows.Forms.Button
    Private button1 As System.Windows.Forms.Button
    Private button2 As System.Windows.Forms.Button
    Private button3 As System.Windows.Forms.Button
    Private buttonSubtract As System.Windows.Forms.Button
    Private button0 As System.Windows.Forms.Button
    Private buttonPoint As System.Windows.Forms.Button
    Private buttonEquals As System.Windows.Forms.Button
    Private buttonAdd As System.Windows.Forms.Button
    Private buttonClear As System.Windows.Forms.Button
End Class
