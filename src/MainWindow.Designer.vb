<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWindow
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
		Me.llSaveInterval = New System.Windows.Forms.Label
		Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
		Me.Timer = New System.Windows.Forms.Timer(Me.components)
		Me.cbStartup = New System.Windows.Forms.CheckBox
		Me.rbExclude = New System.Windows.Forms.RadioButton
		Me.rbInclude = New System.Windows.Forms.RadioButton
		Me.dtpInterval = New System.Windows.Forms.DateTimePicker
		Me.bAdd = New System.Windows.Forms.Button
		Me.bRemove = New System.Windows.Forms.Button
		Me.pDev = New System.Windows.Forms.Panel
		Me.lllDev = New System.Windows.Forms.LinkLabel
		Me.llDev = New System.Windows.Forms.Label
		Me.pbDev = New System.Windows.Forms.PictureBox
		Me.lvApps = New System.Windows.Forms.ListView
		Me.clExit = New AutoSaver.CommandLink
		Me.clHide = New AutoSaver.CommandLink
		Me.pDev.SuspendLayout()
		CType(Me.pbDev, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'llSaveInterval
		'
		Me.llSaveInterval.AutoSize = True
		Me.llSaveInterval.Location = New System.Drawing.Point(11, 17)
		Me.llSaveInterval.Name = "llSaveInterval"
		Me.llSaveInterval.Size = New System.Drawing.Size(78, 15)
		Me.llSaveInterval.TabIndex = 2
		Me.llSaveInterval.Text = "保存时间间隔:"
		'
		'TrayIcon
		'
		Me.TrayIcon.Icon = CType(resources.GetObject("TrayIcon.Icon"), System.Drawing.Icon)
		Me.TrayIcon.Text = "AutoSaver"
		Me.TrayIcon.Visible = True
		'
		'Timer
		'
		Me.Timer.Enabled = True
		Me.Timer.Interval = 3600
		'
		'cbStartup
		'
		Me.cbStartup.AutoSize = True
		Me.cbStartup.Location = New System.Drawing.Point(14, 96)
		Me.cbStartup.Name = "cbStartup"
		Me.cbStartup.Size = New System.Drawing.Size(163, 19)
		Me.cbStartup.TabIndex = 4
		Me.cbStartup.Text = "Windows 启动时运行"
		Me.cbStartup.UseVisualStyleBackColor = True
		'
		'rbExclude
		'
		Me.rbExclude.AutoSize = True
		Me.rbExclude.Checked = True
		Me.rbExclude.Location = New System.Drawing.Point(197, 12)
		Me.rbExclude.Name = "rbExclude"
		Me.rbExclude.Size = New System.Drawing.Size(174, 19)
		Me.rbExclude.TabIndex = 6
		Me.rbExclude.TabStop = True
		Me.rbExclude.Text = "自动保存在所有应用程序:"
		Me.rbExclude.UseVisualStyleBackColor = True
		'
		'rbInclude
		'
		Me.rbInclude.AutoSize = True
		Me.rbInclude.Location = New System.Drawing.Point(197, 37)
		Me.rbInclude.Name = "rbInclude"
		Me.rbInclude.Size = New System.Drawing.Size(178, 19)
		Me.rbInclude.TabIndex = 7
		Me.rbInclude.Text = "仅在这些应用程序中自动保存:"
		Me.rbInclude.UseVisualStyleBackColor = True
		'
		'dtpInterval
		'
		Me.dtpInterval.Checked = False
		Me.dtpInterval.CustomFormat = "m 'm' s 's'"
		Me.dtpInterval.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.dtpInterval.Location = New System.Drawing.Point(105, 12)
		Me.dtpInterval.Name = "dtpInterval"
		Me.dtpInterval.ShowUpDown = True
		Me.dtpInterval.Size = New System.Drawing.Size(84, 23)
		Me.dtpInterval.TabIndex = 3
		Me.dtpInterval.Value = New Date(2000, 1, 1, 12, 1, 0, 0)
		'
		'bAdd
		'
		Me.bAdd.Location = New System.Drawing.Point(197, 150)
		Me.bAdd.Name = "bAdd"
		Me.bAdd.Size = New System.Drawing.Size(84, 25)
		Me.bAdd.TabIndex = 9
		Me.bAdd.Text = "添加"
		Me.bAdd.UseVisualStyleBackColor = True
		'
		'bRemove
		'
		Me.bRemove.Enabled = False
		Me.bRemove.Location = New System.Drawing.Point(287, 150)
		Me.bRemove.Name = "bRemove"
		Me.bRemove.Size = New System.Drawing.Size(84, 25)
		Me.bRemove.TabIndex = 10
		Me.bRemove.Text = "清除"
		Me.bRemove.UseVisualStyleBackColor = True
		'
		'pDev
		'
		Me.pDev.Controls.Add(Me.lllDev)
		Me.pDev.Controls.Add(Me.llDev)
		Me.pDev.Controls.Add(Me.pbDev)
		Me.pDev.Location = New System.Drawing.Point(14, 123)
		Me.pDev.Margin = New System.Windows.Forms.Padding(5)
		Me.pDev.Name = "pDev"
		Me.pDev.Size = New System.Drawing.Size(175, 50)
		Me.pDev.TabIndex = 5
		'
		'lllDev
		'
		Me.lllDev.Location = New System.Drawing.Point(50, 25)
		Me.lllDev.Name = "lllDev"
		Me.lllDev.Size = New System.Drawing.Size(125, 25)
		Me.lllDev.TabIndex = 2
		Me.lllDev.TabStop = True
		Me.lllDev.Text = "Example Developer"
		Me.lllDev.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'llDev
		'
		Me.llDev.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.llDev.Location = New System.Drawing.Point(50, 0)
		Me.llDev.Name = "llDev"
		Me.llDev.Size = New System.Drawing.Size(125, 25)
		Me.llDev.TabIndex = 1
		Me.llDev.Text = "示例译者 汉化"
		Me.llDev.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pbDev
		'
		Me.pbDev.Image = My.Resources.Resources.DeveloperIcon
		Me.pbDev.Location = New System.Drawing.Point(0, 0)
		Me.pbDev.Name = "pbDev"
		Me.pbDev.Size = New System.Drawing.Size(50, 50)
		Me.pbDev.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbDev.TabIndex = 0
		Me.pbDev.TabStop = False
		'
		'lvApps
		'
		Me.lvApps.Location = New System.Drawing.Point(197, 62)
		Me.lvApps.MultiSelect = False
		Me.lvApps.Name = "lvApps"
		Me.lvApps.Size = New System.Drawing.Size(174, 82)
		Me.lvApps.TabIndex = 8
		Me.lvApps.UseCompatibleStateImageBehavior = False
		Me.lvApps.View = System.Windows.Forms.View.List
		'
		'clExit
		'
		Me.clExit.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.clExit.Location = New System.Drawing.Point(105, 43)
		Me.clExit.Margin = New System.Windows.Forms.Padding(5)
		Me.clExit.Name = "clExit"
		Me.clExit.Size = New System.Drawing.Size(84, 45)
		Me.clExit.TabIndex = 1
		Me.clExit.Text = "退出"
		Me.clExit.UseVisualStyleBackColor = True
		'
		'clHide
		'
		Me.clHide.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.clHide.Location = New System.Drawing.Point(14, 43)
		Me.clHide.Margin = New System.Windows.Forms.Padding(5)
		Me.clHide.Name = "clHide"
		Me.clHide.Size = New System.Drawing.Size(84, 45)
		Me.clHide.TabIndex = 0
		Me.clHide.Text = "隐藏"
		Me.clHide.UseVisualStyleBackColor = True
		'
		'MainWindow
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(379, 183)
		Me.ControlBox = False
		Me.Controls.Add(Me.lvApps)
		Me.Controls.Add(Me.pDev)
		Me.Controls.Add(Me.bRemove)
		Me.Controls.Add(Me.bAdd)
		Me.Controls.Add(Me.clExit)
		Me.Controls.Add(Me.clHide)
		Me.Controls.Add(Me.dtpInterval)
		Me.Controls.Add(Me.rbInclude)
		Me.Controls.Add(Me.rbExclude)
		Me.Controls.Add(Me.cbStartup)
		Me.Controls.Add(Me.llSaveInterval)
		Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "MainWindow"
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "AutoSaver v2"
		Me.TopMost = True
		Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
		Me.pDev.ResumeLayout(False)
		CType(Me.pbDev, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents llSaveInterval As System.Windows.Forms.Label
	Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
	Friend WithEvents Timer As System.Windows.Forms.Timer
	Friend WithEvents cbStartup As System.Windows.Forms.CheckBox
	Friend WithEvents rbExclude As System.Windows.Forms.RadioButton
	Friend WithEvents rbInclude As System.Windows.Forms.RadioButton
	Friend WithEvents dtpInterval As System.Windows.Forms.DateTimePicker
	Friend WithEvents clHide As AutoSaver.CommandLink
	Friend WithEvents clExit As AutoSaver.CommandLink
	Friend WithEvents bAdd As System.Windows.Forms.Button
	Friend WithEvents bRemove As System.Windows.Forms.Button
	Friend WithEvents pDev As System.Windows.Forms.Panel
	Friend WithEvents lllDev As System.Windows.Forms.LinkLabel
	Friend WithEvents llDev As System.Windows.Forms.Label
	Friend WithEvents pbDev As System.Windows.Forms.PictureBox
	Friend WithEvents lvApps As System.Windows.Forms.ListView

End Class
