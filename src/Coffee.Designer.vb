<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Coffee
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Coffee))
        Me.Tray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenProgs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgMenu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AllProgMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrefItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open1 = New System.Windows.Forms.Button()
        Me.Open2 = New System.Windows.Forms.Button()
        Me.Open3 = New System.Windows.Forms.Button()
        Me.Open4 = New System.Windows.Forms.Button()
        Me.StartBox = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Here = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Go5 = New System.Windows.Forms.Button()
        Me.Prog5 = New System.Windows.Forms.Label()
        Me.Open5 = New System.Windows.Forms.Button()
        Me.Go4 = New System.Windows.Forms.Button()
        Me.Go3 = New System.Windows.Forms.Button()
        Me.Go2 = New System.Windows.Forms.Button()
        Me.Go1 = New System.Windows.Forms.Button()
        Me.Prog4 = New System.Windows.Forms.Label()
        Me.Prog3 = New System.Windows.Forms.Label()
        Me.Prog1 = New System.Windows.Forms.Label()
        Me.Prog2 = New System.Windows.Forms.Label()
        Me.OkBtn = New System.Windows.Forms.Button()
        Me.ProgOpen1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgOpen2 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgOpen3 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgOpen4 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgOpen5 = New System.Windows.Forms.OpenFileDialog()
        Me.Manager = New System.Windows.Forms.Timer(Me.components)
        Me.Title5 = New System.Windows.Forms.TextBox()
        Me.Title4 = New System.Windows.Forms.TextBox()
        Me.Title3 = New System.Windows.Forms.TextBox()
        Me.Title2 = New System.Windows.Forms.TextBox()
        Me.Title1 = New System.Windows.Forms.TextBox()
        Me.Path5 = New System.Windows.Forms.TextBox()
        Me.Path1 = New System.Windows.Forms.TextBox()
        Me.Path2 = New System.Windows.Forms.TextBox()
        Me.Path3 = New System.Windows.Forms.TextBox()
        Me.Path4 = New System.Windows.Forms.TextBox()
        Me.RunWith = New System.Windows.Forms.CheckBox()
        Me.TrayMenu.SuspendLayout()
        Me.StartBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tray
        '
        Me.Tray.ContextMenuStrip = Me.TrayMenu
        Me.Tray.Icon = CType(resources.GetObject("Tray.Icon"), System.Drawing.Icon)
        Me.Tray.Text = "Morning Coffee"
        '
        'TrayMenu
        '
        Me.TrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenProgs, Me.PrefItem, Me.AboutItem, Me.ExitItem})
        Me.TrayMenu.Name = "TrayMenu"
        Me.TrayMenu.Size = New System.Drawing.Size(144, 92)
        '
        'OpenProgs
        '
        Me.OpenProgs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgMenu1, Me.ProgMenu2, Me.ProgMenu3, Me.ProgMenu4, Me.ProgMenu5, Me.ToolStripSeparator1, Me.AllProgMenuItem})
        Me.OpenProgs.Name = "OpenProgs"
        Me.OpenProgs.Size = New System.Drawing.Size(143, 22)
        Me.OpenProgs.Text = "Open"
        '
        'ProgMenu1
        '
        Me.ProgMenu1.Name = "ProgMenu1"
        Me.ProgMenu1.Size = New System.Drawing.Size(131, 22)
        Me.ProgMenu1.Text = "Program1"
        '
        'ProgMenu2
        '
        Me.ProgMenu2.Name = "ProgMenu2"
        Me.ProgMenu2.Size = New System.Drawing.Size(131, 22)
        Me.ProgMenu2.Text = "Program2"
        '
        'ProgMenu3
        '
        Me.ProgMenu3.Name = "ProgMenu3"
        Me.ProgMenu3.Size = New System.Drawing.Size(131, 22)
        Me.ProgMenu3.Text = "Program3"
        '
        'ProgMenu4
        '
        Me.ProgMenu4.Name = "ProgMenu4"
        Me.ProgMenu4.Size = New System.Drawing.Size(131, 22)
        Me.ProgMenu4.Text = "Program4"
        '
        'ProgMenu5
        '
        Me.ProgMenu5.Name = "ProgMenu5"
        Me.ProgMenu5.Size = New System.Drawing.Size(131, 22)
        Me.ProgMenu5.Text = "Program5"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(128, 6)
        '
        'AllProgMenuItem
        '
        Me.AllProgMenuItem.Name = "AllProgMenuItem"
        Me.AllProgMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AllProgMenuItem.Text = "All"
        '
        'PrefItem
        '
        Me.PrefItem.Name = "PrefItem"
        Me.PrefItem.Size = New System.Drawing.Size(143, 22)
        Me.PrefItem.Text = "Preferences"
        '
        'AboutItem
        '
        Me.AboutItem.Name = "AboutItem"
        Me.AboutItem.Size = New System.Drawing.Size(143, 22)
        Me.AboutItem.Text = "About"
        '
        'ExitItem
        '
        Me.ExitItem.Name = "ExitItem"
        Me.ExitItem.Size = New System.Drawing.Size(143, 22)
        Me.ExitItem.Text = "Exit"
        '
        'Open1
        '
        Me.Open1.Location = New System.Drawing.Point(246, 32)
        Me.Open1.Name = "Open1"
        Me.Open1.Size = New System.Drawing.Size(27, 23)
        Me.Open1.TabIndex = 5
        Me.Open1.Text = "..."
        Me.Open1.UseVisualStyleBackColor = True
        '
        'Open2
        '
        Me.Open2.Location = New System.Drawing.Point(246, 74)
        Me.Open2.Name = "Open2"
        Me.Open2.Size = New System.Drawing.Size(27, 23)
        Me.Open2.TabIndex = 6
        Me.Open2.Text = "..."
        Me.Open2.UseVisualStyleBackColor = True
        '
        'Open3
        '
        Me.Open3.Location = New System.Drawing.Point(246, 114)
        Me.Open3.Name = "Open3"
        Me.Open3.Size = New System.Drawing.Size(27, 23)
        Me.Open3.TabIndex = 7
        Me.Open3.Text = "..."
        Me.Open3.UseVisualStyleBackColor = True
        '
        'Open4
        '
        Me.Open4.Location = New System.Drawing.Point(246, 157)
        Me.Open4.Name = "Open4"
        Me.Open4.Size = New System.Drawing.Size(27, 23)
        Me.Open4.TabIndex = 8
        Me.Open4.Text = "..."
        Me.Open4.UseVisualStyleBackColor = True
        '
        'StartBox
        '
        Me.StartBox.Controls.Add(Me.Label5)
        Me.StartBox.Controls.Add(Me.Label4)
        Me.StartBox.Controls.Add(Me.Label3)
        Me.StartBox.Controls.Add(Me.Label2)
        Me.StartBox.Controls.Add(Me.Here)
        Me.StartBox.Controls.Add(Me.Title5)
        Me.StartBox.Controls.Add(Me.Title4)
        Me.StartBox.Controls.Add(Me.Title3)
        Me.StartBox.Controls.Add(Me.Title2)
        Me.StartBox.Controls.Add(Me.Label1)
        Me.StartBox.Controls.Add(Me.Title1)
        Me.StartBox.Controls.Add(Me.Go5)
        Me.StartBox.Controls.Add(Me.Prog5)
        Me.StartBox.Controls.Add(Me.Open5)
        Me.StartBox.Controls.Add(Me.Path5)
        Me.StartBox.Controls.Add(Me.Go4)
        Me.StartBox.Controls.Add(Me.Go3)
        Me.StartBox.Controls.Add(Me.Go2)
        Me.StartBox.Controls.Add(Me.Go1)
        Me.StartBox.Controls.Add(Me.Prog4)
        Me.StartBox.Controls.Add(Me.Prog3)
        Me.StartBox.Controls.Add(Me.Prog1)
        Me.StartBox.Controls.Add(Me.Prog2)
        Me.StartBox.Controls.Add(Me.Path1)
        Me.StartBox.Controls.Add(Me.Open3)
        Me.StartBox.Controls.Add(Me.Open4)
        Me.StartBox.Controls.Add(Me.Path2)
        Me.StartBox.Controls.Add(Me.Path3)
        Me.StartBox.Controls.Add(Me.Open2)
        Me.StartBox.Controls.Add(Me.Path4)
        Me.StartBox.Controls.Add(Me.Open1)
        Me.StartBox.Location = New System.Drawing.Point(3, 1)
        Me.StartBox.Name = "StartBox"
        Me.StartBox.Size = New System.Drawing.Size(319, 227)
        Me.StartBox.TabIndex = 9
        Me.StartBox.TabStop = False
        Me.StartBox.Text = "Startup"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 181)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Title:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Title:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Title:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Title:"
        '
        'Here
        '
        Me.Here.Location = New System.Drawing.Point(277, 17)
        Me.Here.Name = "Here"
        Me.Here.Size = New System.Drawing.Size(36, 13)
        Me.Here.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(109, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Path:"
        '
        'Go5
        '
        Me.Go5.Location = New System.Drawing.Point(279, 196)
        Me.Go5.Name = "Go5"
        Me.Go5.Size = New System.Drawing.Size(34, 23)
        Me.Go5.TabIndex = 20
        Me.Go5.Text = "Go"
        Me.Go5.UseVisualStyleBackColor = True
        '
        'Prog5
        '
        Me.Prog5.AutoSize = True
        Me.Prog5.Location = New System.Drawing.Point(109, 181)
        Me.Prog5.Name = "Prog5"
        Me.Prog5.Size = New System.Drawing.Size(33, 13)
        Me.Prog5.TabIndex = 19
        Me.Prog5.Text = "Path:"
        '
        'Open5
        '
        Me.Open5.Location = New System.Drawing.Point(246, 196)
        Me.Open5.Name = "Open5"
        Me.Open5.Size = New System.Drawing.Size(27, 23)
        Me.Open5.TabIndex = 18
        Me.Open5.Text = "..."
        Me.Open5.UseVisualStyleBackColor = True
        '
        'Go4
        '
        Me.Go4.Location = New System.Drawing.Point(279, 157)
        Me.Go4.Name = "Go4"
        Me.Go4.Size = New System.Drawing.Size(34, 23)
        Me.Go4.TabIndex = 16
        Me.Go4.Text = "Go"
        Me.Go4.UseVisualStyleBackColor = True
        '
        'Go3
        '
        Me.Go3.Location = New System.Drawing.Point(279, 114)
        Me.Go3.Name = "Go3"
        Me.Go3.Size = New System.Drawing.Size(34, 23)
        Me.Go3.TabIndex = 15
        Me.Go3.Text = "Go"
        Me.Go3.UseVisualStyleBackColor = True
        '
        'Go2
        '
        Me.Go2.Location = New System.Drawing.Point(279, 74)
        Me.Go2.Name = "Go2"
        Me.Go2.Size = New System.Drawing.Size(34, 23)
        Me.Go2.TabIndex = 14
        Me.Go2.Text = "Go"
        Me.Go2.UseVisualStyleBackColor = True
        '
        'Go1
        '
        Me.Go1.Location = New System.Drawing.Point(279, 32)
        Me.Go1.Name = "Go1"
        Me.Go1.Size = New System.Drawing.Size(34, 23)
        Me.Go1.TabIndex = 13
        Me.Go1.Text = "Go"
        Me.Go1.UseVisualStyleBackColor = True
        '
        'Prog4
        '
        Me.Prog4.AutoSize = True
        Me.Prog4.Location = New System.Drawing.Point(109, 141)
        Me.Prog4.Name = "Prog4"
        Me.Prog4.Size = New System.Drawing.Size(33, 13)
        Me.Prog4.TabIndex = 12
        Me.Prog4.Text = "Path:"
        '
        'Prog3
        '
        Me.Prog3.AutoSize = True
        Me.Prog3.Location = New System.Drawing.Point(109, 99)
        Me.Prog3.Name = "Prog3"
        Me.Prog3.Size = New System.Drawing.Size(33, 13)
        Me.Prog3.TabIndex = 11
        Me.Prog3.Text = "Path:"
        '
        'Prog1
        '
        Me.Prog1.AutoSize = True
        Me.Prog1.Location = New System.Drawing.Point(3, 17)
        Me.Prog1.Name = "Prog1"
        Me.Prog1.Size = New System.Drawing.Size(31, 13)
        Me.Prog1.TabIndex = 10
        Me.Prog1.Text = "Title:"
        '
        'Prog2
        '
        Me.Prog2.AutoSize = True
        Me.Prog2.Location = New System.Drawing.Point(109, 58)
        Me.Prog2.Name = "Prog2"
        Me.Prog2.Size = New System.Drawing.Size(33, 13)
        Me.Prog2.TabIndex = 9
        Me.Prog2.Text = "Path:"
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(241, 234)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 13
        Me.OkBtn.Text = "Ok"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'ProgOpen1
        '
        Me.ProgOpen1.Filter = "Exe files |*.exe"
        Me.ProgOpen1.InitialDirectory = "C:\Program Files"
        '
        'ProgOpen2
        '
        Me.ProgOpen2.Filter = "Exe files |*.exe"
        Me.ProgOpen2.InitialDirectory = "C:\Program Files"
        '
        'ProgOpen3
        '
        Me.ProgOpen3.Filter = "Exe files |*.exe"
        Me.ProgOpen3.InitialDirectory = "C:\Program Files"
        '
        'ProgOpen4
        '
        Me.ProgOpen4.Filter = "Exe files |*.exe"
        Me.ProgOpen4.InitialDirectory = "C:\Program Files"
        '
        'ProgOpen5
        '
        Me.ProgOpen5.Filter = "Exe files |*.exe"
        Me.ProgOpen5.InitialDirectory = "C:\Program Files"
        '
        'Manager
        '
        '
        'Title5
        '
        Me.Title5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Title5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Title5.Location = New System.Drawing.Point(6, 197)
        Me.Title5.Name = "Title5"
        Me.Title5.Size = New System.Drawing.Size(100, 21)
        Me.Title5.TabIndex = 26
        Me.Title5.Text = My.MySettings.Default.Title5
        '
        'Title4
        '
        Me.Title4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Title4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Title4.Location = New System.Drawing.Point(6, 157)
        Me.Title4.Name = "Title4"
        Me.Title4.Size = New System.Drawing.Size(100, 21)
        Me.Title4.TabIndex = 25
        Me.Title4.Text = My.MySettings.Default.Title4
        '
        'Title3
        '
        Me.Title3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Title3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Title3.Location = New System.Drawing.Point(6, 115)
        Me.Title3.Name = "Title3"
        Me.Title3.Size = New System.Drawing.Size(100, 21)
        Me.Title3.TabIndex = 24
        Me.Title3.Text = My.MySettings.Default.Title3
        '
        'Title2
        '
        Me.Title2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Title2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Title2.Location = New System.Drawing.Point(6, 75)
        Me.Title2.Name = "Title2"
        Me.Title2.Size = New System.Drawing.Size(100, 21)
        Me.Title2.TabIndex = 23
        Me.Title2.Text = My.MySettings.Default.Title2
        '
        'Title1
        '
        Me.Title1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Title1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Title1.Location = New System.Drawing.Point(6, 34)
        Me.Title1.Name = "Title1"
        Me.Title1.Size = New System.Drawing.Size(100, 21)
        Me.Title1.TabIndex = 21
        Me.Title1.Text = My.MySettings.Default.Title1
        '
        'Path5
        '
        Me.Path5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProgPath5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Path5.Location = New System.Drawing.Point(112, 197)
        Me.Path5.Name = "Path5"
        Me.Path5.Size = New System.Drawing.Size(128, 21)
        Me.Path5.TabIndex = 17
        Me.Path5.Text = My.MySettings.Default.ProgPath5
        '
        'Path1
        '
        Me.Path1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProgPath1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Path1.Location = New System.Drawing.Point(112, 34)
        Me.Path1.Name = "Path1"
        Me.Path1.Size = New System.Drawing.Size(128, 21)
        Me.Path1.TabIndex = 1
        Me.Path1.Text = My.MySettings.Default.ProgPath1
        '
        'Path2
        '
        Me.Path2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProgPath2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Path2.Location = New System.Drawing.Point(112, 75)
        Me.Path2.Name = "Path2"
        Me.Path2.Size = New System.Drawing.Size(128, 21)
        Me.Path2.TabIndex = 2
        Me.Path2.Text = My.MySettings.Default.ProgPath2
        '
        'Path3
        '
        Me.Path3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProgPath3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Path3.Location = New System.Drawing.Point(112, 115)
        Me.Path3.Name = "Path3"
        Me.Path3.Size = New System.Drawing.Size(128, 21)
        Me.Path3.TabIndex = 3
        Me.Path3.Text = My.MySettings.Default.ProgPath3
        '
        'Path4
        '
        Me.Path4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProgPath4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Path4.Location = New System.Drawing.Point(112, 157)
        Me.Path4.Name = "Path4"
        Me.Path4.Size = New System.Drawing.Size(128, 21)
        Me.Path4.TabIndex = 4
        Me.Path4.Text = My.MySettings.Default.ProgPath4
        '
        'RunWith
        '
        Me.RunWith.AutoSize = True
        Me.RunWith.Checked = True
        Me.RunWith.CheckState = My.MySettings.Default.Startup
        Me.RunWith.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", My.MySettings.Default, "Startup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RunWith.Location = New System.Drawing.Point(9, 238)
        Me.RunWith.Name = "RunWith"
        Me.RunWith.Size = New System.Drawing.Size(121, 17)
        Me.RunWith.TabIndex = 14
        Me.RunWith.Text = "Start With Windows"
        Me.RunWith.UseVisualStyleBackColor = True
        '
        'Coffee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.StartBox)
        Me.Controls.Add(Me.RunWith)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Coffee"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Morning Coffee"
        Me.TrayMenu.ResumeLayout(False)
        Me.StartBox.ResumeLayout(False)
        Me.StartBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tray As System.Windows.Forms.NotifyIcon
    Friend WithEvents Path1 As System.Windows.Forms.TextBox
    Friend WithEvents Path2 As System.Windows.Forms.TextBox
    Friend WithEvents Path3 As System.Windows.Forms.TextBox
    Friend WithEvents Path4 As System.Windows.Forms.TextBox
    Friend WithEvents Open1 As System.Windows.Forms.Button
    Friend WithEvents Open2 As System.Windows.Forms.Button
    Friend WithEvents Open3 As System.Windows.Forms.Button
    Friend WithEvents Open4 As System.Windows.Forms.Button
    Friend WithEvents StartBox As System.Windows.Forms.GroupBox
    Friend WithEvents Prog4 As System.Windows.Forms.Label
    Friend WithEvents Prog3 As System.Windows.Forms.Label
    Friend WithEvents Prog1 As System.Windows.Forms.Label
    Friend WithEvents Prog2 As System.Windows.Forms.Label
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents Go4 As System.Windows.Forms.Button
    Friend WithEvents Go3 As System.Windows.Forms.Button
    Friend WithEvents Go2 As System.Windows.Forms.Button
    Friend WithEvents Go1 As System.Windows.Forms.Button
    Friend WithEvents Go5 As System.Windows.Forms.Button
    Friend WithEvents Prog5 As System.Windows.Forms.Label
    Friend WithEvents Open5 As System.Windows.Forms.Button
    Friend WithEvents Path5 As System.Windows.Forms.TextBox
    Friend WithEvents TrayMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenProgs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrefItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgOpen1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgOpen2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgOpen3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgOpen4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgOpen5 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Title1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Title5 As System.Windows.Forms.TextBox
    Friend WithEvents Title4 As System.Windows.Forms.TextBox
    Friend WithEvents Title3 As System.Windows.Forms.TextBox
    Friend WithEvents Title2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Manager As System.Windows.Forms.Timer
    Friend WithEvents AllProgMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Here As System.Windows.Forms.Panel
    Friend WithEvents RunWith As System.Windows.Forms.CheckBox

End Class
