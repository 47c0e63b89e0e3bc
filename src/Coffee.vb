''' <summary>
''' Keeps five program paths in application settings and lets the user pick them, launch them one at
''' a time or all together from this window or a tray menu, and can launch all of them when the form
''' loads. The settings are the shared state. Each text box writes its path back on every edit, and
''' FillPaths copies the settings into the boxes and RunWith. The Manager timer then repeatedly
''' reloads the boxes, re-derives AppStart, writes everything back and refreshes the menu titles.
''' The window normally sits hidden behind a tray icon: Load, the timer and OkBtn move it there, and
''' PrefItem brings it back.
''' </summary>
Public Class Coffee
#Region "Creating"

    ' Mono raises Load again each time a ShowInTaskbar change recreates the handle.
    Private Loaded As Boolean

    Private Sub Coffee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Loaded Then Exit Sub
        Loaded = True
        ' RunWith is read before FillPaths copies the Startup setting into it, so this check sees
        ' the check state the designer or binding left on the control.
        If RunWith.CheckState = CheckState.Checked Then
            OpenAll()
        End If
        Me.WindowState = FormWindowState.Minimized
        ' The state is read back after setting it, so the taskbar entry is dropped and the tray
        ' icon shown only if minimizing actually took effect.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.ShowInTaskbar = False
            Tray.Visible = True
        End If
        ' Ticks run on the UI thread, so the first tick cannot fire until Load has finished
        ' filling the boxes below.
        Manager.Enabled = True
        FillPaths()
        BoxCheck()
    End Sub

    Private Sub Coffee_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including after ExitItem has already saved, so edits made through
        ' the text boxes persist either way.
        My.Settings.Save()
        ' Removes the tray icon while the display is still open.
        Tray.Dispose()
    End Sub

    Private Sub Path1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Path1.TextChanged
        ' Each edit is stored at once, which keeps the setting current when the next Manager tick
        ' reloads the box from it.
        My.Settings.ProgPath1 = Path1.Text
    End Sub

    Private Sub Path2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Path2.TextChanged
        My.Settings.ProgPath2 = Path2.Text
    End Sub

    Private Sub Path3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Path3.TextChanged
        My.Settings.ProgPath3 = Path3.Text
    End Sub

    Private Sub Path4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Path4.TextChanged
        My.Settings.ProgPath4 = Path4.Text
    End Sub

    Private Sub Path5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Path5.TextChanged
        My.Settings.ProgPath5 = Path5.Text
    End Sub

    Private Sub Open1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open1.Click
        ' Cancelling the dialog leaves both the box and the setting untouched.
        If ProgOpen1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If ProgOpen1.FileName <> Nothing Then
            Path1.Text = ProgOpen1.FileName
            My.Settings.ProgPath1 = Path1.Text
        End If
        ' In VB a string compared with Nothing also matches the empty string, so an OK with no
        ' file name restores the saved path into the box.
        If ProgOpen1.FileName = Nothing Then
            Path1.Text = My.Settings.ProgPath1
        End If
    End Sub

    Private Sub Open2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open2.Click
        If ProgOpen2.ShowDialog() <> DialogResult.OK Then Exit Sub
        If ProgOpen2.FileName <> Nothing Then
            Path2.Text = ProgOpen2.FileName
            My.Settings.ProgPath2 = Path2.Text
        End If
        If ProgOpen2.FileName = Nothing Then
            Path2.Text = My.Settings.ProgPath2
        End If
    End Sub

    Private Sub Open3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open3.Click
        If ProgOpen3.ShowDialog() <> DialogResult.OK Then Exit Sub
        If ProgOpen3.FileName <> Nothing Then
            Path3.Text = ProgOpen3.FileName
            My.Settings.ProgPath3 = Path3.Text
        End If
        If ProgOpen3.FileName = Nothing Then
            Path3.Text = My.Settings.ProgPath3
        End If
    End Sub

    Private Sub Open4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open4.Click
        If ProgOpen4.ShowDialog() <> DialogResult.OK Then Exit Sub
        If ProgOpen4.FileName <> Nothing Then
            Path4.Text = ProgOpen4.FileName
            My.Settings.ProgPath4 = Path4.Text
        End If
        If ProgOpen4.FileName = Nothing Then
            Path4.Text = My.Settings.ProgPath4
        End If
    End Sub

    Private Sub Open5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open5.Click
        If ProgOpen5.ShowDialog() <> DialogResult.OK Then Exit Sub
        If ProgOpen5.FileName <> Nothing Then
            Path5.Text = ProgOpen5.FileName
            My.Settings.ProgPath5 = Path5.Text
        End If
        If ProgOpen5.FileName = Nothing Then
            Path5.Text = My.Settings.ProgPath5
        End If
    End Sub

    Private Sub Go1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go1.Click
        Try
            ' Shell starts the stored path as a program. Any exception it raises, such as for an
            ' empty or nonexistent path, is reported with the same message.
            Shell(My.Settings.ProgPath1)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

    Private Sub Go2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go2.Click
        Try
            Shell(My.Settings.ProgPath2)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

    Private Sub Go3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go3.Click
        Try
            Shell(My.Settings.ProgPath3)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

    Private Sub Go4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go4.Click
        Try
            Shell(My.Settings.ProgPath4)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

    Private Sub Go5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go5.Click
        Try
            Shell(My.Settings.ProgPath5)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

#End Region
#Region "Manager/Functions"

    ''' <summary>
    ''' Order matters: boxes are first overwritten from settings, then AppStart is derived, then
    ''' SetPref writes the boxes back. Text typed since the last tick survives this round trip only
    ''' because TextChanged already stored it.
    ''' </summary>
    Private Sub Manager_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Manager.Tick
        FillPaths()
        BoxCheck()
        SetPref()
        ProgMenu1.Text = My.Settings.Title1
        ProgMenu2.Text = My.Settings.Title2
        ProgMenu3.Text = My.Settings.Title3
        ProgMenu4.Text = My.Settings.Title4
        ProgMenu5.Text = My.Settings.Title5
        ' Re-hides the taskbar entry whenever the user minimizes the window after PrefItem
        ' restored it.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.ShowInTaskbar = False
            Tray.Visible = True
        End If
    End Sub

    Private Sub HelpPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        About.Show()
    End Sub

    Private Sub FillPaths()
        Path1.Text = My.Settings.ProgPath1
        Path2.Text = My.Settings.ProgPath2
        Path3.Text = My.Settings.ProgPath3
        Path4.Text = My.Settings.ProgPath4
        Path5.Text = My.Settings.ProgPath5
        ' Assigning CheckState raises RunWith.CheckedChanged when the value differs, which
        ' registers or removes the startup item.
        RunWith.CheckState = My.Settings.Startup
    End Sub

    ''' <summary>
    ''' Only the two definite states are copied. For example, an Indeterminate RunWith leaves
    ''' AppStart at its previous value.
    ''' </summary>
    Private Sub BoxCheck()
        If RunWith.CheckState = CheckState.Checked Then
            My.Settings.AppStart = CheckState.Checked
        End If
        If RunWith.CheckState = CheckState.Unchecked Then
            My.Settings.AppStart = CheckState.Unchecked
        End If
    End Sub

    Private Sub SetPref()
        My.Settings.ProgPath1 = Path1.Text
        My.Settings.ProgPath2 = Path2.Text
        My.Settings.ProgPath3 = Path3.Text
        My.Settings.ProgPath4 = Path4.Text
        My.Settings.ProgPath5 = Path5.Text
        ' Startup and AppStart both receive the same RunWith state, so after a tick they always
        ' agree.
        My.Settings.Startup = RunWith.CheckState
        My.Settings.AppStart = RunWith.CheckState
    End Sub

    ''' <summary>
    ''' Each launch has its own Try, so a failing path is skipped silently and the remaining paths
    ''' are still started.
    ''' </summary>
    Private Sub OpenAll()
        Try
            Shell(My.Settings.ProgPath1)
        Catch ex As Exception
        End Try
        Try
            Shell(My.Settings.ProgPath2)
        Catch ex As Exception
        End Try
        Try
            Shell(My.Settings.ProgPath3)
        Catch ex As Exception
        End Try
        Try
            Shell(My.Settings.ProgPath4)
        Catch ex As Exception
        End Try
        Try
            Shell(My.Settings.ProgPath5)
        Catch ex As Exception
        End Try
    End Sub

#End Region
#Region "Options"

    ''' <summary>
    ''' Fires both on user clicks and when FillPaths assigns the state from settings. It passes the
    ''' entry assembly's file location as the program to register under the given name.
    ''' </summary>
    Private Sub StartCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunWith.CheckedChanged
        If RunWith.Checked = True Then
            WindowsAPI.AddStartupItem("BackgroundCycler", System.Reflection.Assembly.GetEntryAssembly.Location)
        Else
            WindowsAPI.RemoveStartupItem("BackgroundCycler")
        End If
    End Sub

    Private Sub BarCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AutoCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Checked maps onto only the two definite states, so AppStart never becomes Indeterminate
        ' through this handler.
        If RunWith.Checked = True Then
            My.Settings.AppStart = CheckState.Checked
        Else
            My.Settings.AppStart = CheckState.Unchecked
        End If
    End Sub

    Private Sub CloseCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#End Region
#Region "Tray"

    Private Sub ExitItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitItem.Click
        ' Saves before closing, and FormClosing then saves again and disposes the tray icon.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub PrefItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrefItem.Click
        ' Visible is restored because OkBtn hides the window entirely rather than only minimizing
        ' it.
        Me.Visible = True
        Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
        ' The tray icon stays hidden until OkBtn or a minimized Manager tick shows it again.
        Tray.Visible = False
    End Sub

    Private Sub AboutItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutItem.Click
        About.Show()
    End Sub

#End Region
#Region "Dead Zone"

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        ' Hidden after the taskbar change, whose new handle Mono would show again.
        Me.ShowInTaskbar = False
        Me.Visible = False
        Tray.Visible = True
        ' Persists the current paths immediately, without waiting for the form to close.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The menu text comes from the Title1 setting, which each Manager tick copies in. A failed
    ''' launch shows the same message as the window's Go buttons.
    ''' </summary>
    Private Sub ProgMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgMenu1.Click
        Try
            Shell(My.Settings.ProgPath1)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

    Private Sub ProgMenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgMenu2.Click
        Try
            Shell(My.Settings.ProgPath2)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

    Private Sub ProgMenu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgMenu3.Click
        Try
            Shell(My.Settings.ProgPath3)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

    Private Sub ProgMenu4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgMenu4.Click
        Try
            Shell(My.Settings.ProgPath4)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub

    Private Sub ProgMenu5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgMenu5.Click
        Try
            Shell(My.Settings.ProgPath5)
        Catch ex As Exception
            MsgBox("Path not set.")
        End Try
    End Sub


    Private Sub AllProgMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllProgMenuItem.Click
        ' Uses the same silent per-path launching as the startup run, so no message appears for
        ' unset paths.
        OpenAll()
    End Sub

    Private Sub ClickHere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        EasterEgg.Show()
    End Sub

    Private Sub Here_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Here.Click
        ' Opens the EasterEgg form each time the Here control is clicked.
        EasterEgg.Show()
    End Sub

   
#End Region

End Class
