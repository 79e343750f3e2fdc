Partial Class MainForm
	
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.label1 = New System.Windows.Forms.Label()
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.toolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.programsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.writer2013ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.basicInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.calculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.settingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.changeDesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.changeThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.defaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lunaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.reportVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.helpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.runToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.turnOffDesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblTime = New System.Windows.Forms.ToolStripLabel()
        Me.colorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.toolStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.Color.Transparent
        Me.label1.ForeColor = System.Drawing.Color.White
        Me.label1.Location = New System.Drawing.Point(-1, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(308, 35)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Obvirix Luna Common Desktop Build 2016"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"For development and testin"& _ 
            "g purposes | Obvirix Corp."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'toolStrip1
        '
        Me.toolStrip1.BackColor = System.Drawing.Color.LawnGreen
        Me.toolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.toolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripDropDownButton1, Me.toolStripSeparator1, Me.toolStripButton1, Me.toolStripSeparator2, Me.lblTime})
        Me.toolStrip1.Location = New System.Drawing.Point(0, 491)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.toolStrip1.Size = New System.Drawing.Size(890, 25)
        Me.toolStrip1.TabIndex = 1
        Me.toolStrip1.Text = "toolStrip1"
        '
        'toolStripDropDownButton1
        '
        Me.toolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.programsToolStripMenuItem, Me.settingsToolStripMenuItem, Me.helpToolStripMenuItem, Me.runToolStripMenuItem, Me.turnOffDesktopToolStripMenuItem})
        Me.toolStripDropDownButton1.Image = CType(resources.GetObject("toolStripDropDownButton1.Image"),System.Drawing.Image)
        Me.toolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripDropDownButton1.Name = "toolStripDropDownButton1"
        Me.toolStripDropDownButton1.ShowDropDownArrow = false
        Me.toolStripDropDownButton1.Size = New System.Drawing.Size(57, 22)
        Me.toolStripDropDownButton1.Text = "begin"
        '
        'programsToolStripMenuItem
        '
        Me.programsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.writer2013ToolStripMenuItem, Me.basicInternetToolStripMenuItem, Me.calculatorToolStripMenuItem})
        Me.programsToolStripMenuItem.Name = "programsToolStripMenuItem"
        Me.programsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.programsToolStripMenuItem.Text = "Programs"
        '
        'writer2013ToolStripMenuItem
        '
        Me.writer2013ToolStripMenuItem.Name = "writer2013ToolStripMenuItem"
        Me.writer2013ToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.writer2013ToolStripMenuItem.Text = "MFW Editor"
        AddHandler Me.writer2013ToolStripMenuItem.Click, AddressOf Me.Writer2013ToolStripMenuItemClick
        '
        'basicInternetToolStripMenuItem
        '
        Me.basicInternetToolStripMenuItem.Name = "basicInternetToolStripMenuItem"
        Me.basicInternetToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.basicInternetToolStripMenuItem.Text = "Basic Internet"
        AddHandler Me.basicInternetToolStripMenuItem.Click, AddressOf Me.BasicInternetToolStripMenuItemClick
        '
        'calculatorToolStripMenuItem
        '
        Me.calculatorToolStripMenuItem.Name = "calculatorToolStripMenuItem"
        Me.calculatorToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.calculatorToolStripMenuItem.Text = "Calculator"
        AddHandler Me.calculatorToolStripMenuItem.Click, AddressOf Me.CalculatorToolStripMenuItemClick
        '
        'settingsToolStripMenuItem
        '
        Me.settingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.changeDesktopToolStripMenuItem, Me.changeThemeToolStripMenuItem, Me.reportVersionToolStripMenuItem})
        Me.settingsToolStripMenuItem.Name = "settingsToolStripMenuItem"
        Me.settingsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.settingsToolStripMenuItem.Text = "Settings"
        '
        'changeDesktopToolStripMenuItem
        '
        Me.changeDesktopToolStripMenuItem.Name = "changeDesktopToolStripMenuItem"
        Me.changeDesktopToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.changeDesktopToolStripMenuItem.Text = "Change desktop"
        AddHandler Me.changeDesktopToolStripMenuItem.Click, AddressOf Me.ChangeDesktopToolStripMenuItemClick
        '
        'changeThemeToolStripMenuItem
        '
        Me.changeThemeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.defaultToolStripMenuItem, Me.lunaToolStripMenuItem})
        Me.changeThemeToolStripMenuItem.Name = "changeThemeToolStripMenuItem"
        Me.changeThemeToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.changeThemeToolStripMenuItem.Text = "Change theme"
        '
        'defaultToolStripMenuItem
        '
        Me.defaultToolStripMenuItem.Name = "defaultToolStripMenuItem"
        Me.defaultToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.defaultToolStripMenuItem.Text = "Default"
        AddHandler Me.defaultToolStripMenuItem.Click, AddressOf Me.DefaultToolStripMenuItemClick
        '
        'lunaToolStripMenuItem
        '
        Me.lunaToolStripMenuItem.Name = "lunaToolStripMenuItem"
        Me.lunaToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.lunaToolStripMenuItem.Text = "Pick a Color"
        AddHandler Me.lunaToolStripMenuItem.Click, AddressOf Me.LunaToolStripMenuItemClick
        '
        'reportVersionToolStripMenuItem
        '
        Me.reportVersionToolStripMenuItem.Name = "reportVersionToolStripMenuItem"
        Me.reportVersionToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.reportVersionToolStripMenuItem.Text = "Report version"
        AddHandler Me.reportVersionToolStripMenuItem.Click, AddressOf Me.ReportVersionToolStripMenuItemClick
        '
        'helpToolStripMenuItem
        '
        Me.helpToolStripMenuItem.Name = "helpToolStripMenuItem"
        Me.helpToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.helpToolStripMenuItem.Text = "Help"
        '
        'runToolStripMenuItem
        '
        Me.runToolStripMenuItem.Name = "runToolStripMenuItem"
        Me.runToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.runToolStripMenuItem.Text = "Run"
        AddHandler Me.runToolStripMenuItem.Click, AddressOf Me.RunToolStripMenuItemClick
        '
        'turnOffDesktopToolStripMenuItem
        '
        Me.turnOffDesktopToolStripMenuItem.Name = "turnOffDesktopToolStripMenuItem"
        Me.turnOffDesktopToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.turnOffDesktopToolStripMenuItem.Text = "Turn off desktop"
        AddHandler Me.turnOffDesktopToolStripMenuItem.Click, AddressOf Me.TurnOffDesktopToolStripMenuItemClick
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'toolStripButton1
        '
        Me.toolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStripButton1.Image = CType(resources.GetObject("toolStripButton1.Image"),System.Drawing.Image)
        Me.toolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStripButton1.Name = "toolStripButton1"
        Me.toolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.toolStripButton1.Text = "toolStripButton1"
        AddHandler Me.toolStripButton1.Click, AddressOf Me.ToolStripButton1Click
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'lblTime
        '
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(49, 22)
        Me.lblTime.Text = "00:00:00"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"),System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(890, 516)
        Me.Controls.Add(Me.toolStrip1)
        Me.Controls.Add(Me.label1)
        Me.DoubleBuffered = true
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Luna Common Desktop"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        AddHandler Load, AddressOf Me.MainFormLoad
        Me.toolStrip1.ResumeLayout(false)
        Me.toolStrip1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout
    End Sub
    Private colorDialog1 As System.Windows.Forms.ColorDialog
    Private toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private lblTime As System.Windows.Forms.ToolStripLabel
    Private toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private label1 As System.Windows.Forms.Label
    Private toolStrip1 As System.Windows.Forms.ToolStrip
    Private toolStripButton1 As System.Windows.Forms.ToolStripButton
    Private toolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Private programsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private writer2013ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private basicInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private calculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private reportVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private helpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private settingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private runToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private turnOffDesktopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private changeThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private defaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private lunaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private changeDesktopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
