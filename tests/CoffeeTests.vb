''' <summary>
''' Drives the real Coffee form. A slot's program is /usr/bin/touch with a marker file as its
''' argument, so each launch leaves that file behind.
''' </summary>
Public Class CoffeeTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh directory under the temp path for each test instance; every marker file lands here,
    ''' and Dispose deletes it with all its contents.
    ''' </summary>
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
    ''' <summary>
    ''' Assigned only by ShowForm, and Dispose calls Window.Dispose unconditionally, so every test
    ''' must call ShowForm before it ends.
    ''' </summary>
    Private Window As Coffee

    ''' <summary>
    ''' The shared default settings object, so values written in one test stay in memory for later
    ''' ones; ShowForm resets Startup and the five ProgPath slots, but not the titles.
    ''' </summary>
    Private Shared ReadOnly Property Settings As Global.MorningCoffee.My.MySettings
        Get
            Return Global.MorningCoffee.My.MySettings.Default
        End Get
    End Property

    Public Sub New()
        Directory.CreateDirectory(Dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        ' Clears any Run entry a test left behind; RemoveStartupItem ignores a missing value, so
        ' this holds when nothing was added.
        WindowsAPI.RemoveStartupItem("BackgroundCycler")
        Directory.Delete(Dir, True)
    End Sub

    ''' <summary>
    ''' Points each given slot at its marker, empties the others and shows a new Coffee form.
    ''' </summary>
    Private Sub ShowForm(ByVal startup As CheckState, ByVal ParamArray slots As Integer())
        ' Written before the form is built, since the Checked case starts the programs at load.
        Settings.Startup = startup
        For slot = 1 To 5
            ' For ShowForm(Unchecked, 1, 3, 5), slots 1, 3 and 5 get "/usr/bin/touch" plus ran1,
            ' ran3 or ran5 in Dir, while slots 2 and 4 get an empty string and count as unset.
            Settings("ProgPath" & slot) = If(slots.Contains(slot), "/usr/bin/touch " & Marker(slot), "")
        Next
        Window = New Coffee()
        Window.Show()
    End Sub

    Private Function Marker(ByVal slot As Integer) As String
        Return Path.Combine(Dir, "ran" & slot)
    End Function

    ''' <summary>
    ''' Pumps the form's messages until the condition holds or three seconds pass.
    ''' </summary>
    Private Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until = DateTime.Now.AddSeconds(3)
        Do Until condition() OrElse DateTime.Now > until
            ' Lets the form's timers and handlers run on this thread; without it no tick or launch
            ' callback would be processed while waiting.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' Rechecked after the loop, so a condition that turns true right at the deadline still
        ' passes; a condition that never holds costs the full three seconds.
        Return condition()
    End Function

    ''' <summary>
    ''' Runs the action while a timer closes each other window that it opens (a message or a file
    ''' dialog), and returns the first of them.
    ''' </summary>
    Private Function Dismissing(ByVal action As Action) As Form
        Dim seen As Form = Nothing
        ' A Windows Forms timer ticks on this thread, and a modal message box or dialog keeps
        ' pumping messages, so the tick can close it while the action is still blocked on it.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        Dim other = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(form) form IsNot Window)
                                        If other Is Nothing Then Return
                                        ' Only the first window is remembered; later ones are
                                        ' closed but not returned.
                                        If seen Is Nothing Then seen = other
                                        other.Close()
                                    End Sub
            closer.Start()
            action()
        End Using
        ' Nothing when no other window opened before the action returned; disposing the timer
        ' stops any further closing.
        Return seen
    End Function

    Private Function Ran(ByVal slot As Integer) As Boolean
        Return WaitFor(Function() File.Exists(Marker(slot)))
    End Function

    <Fact>
    Public Sub GoButtonStartsItsSlotsProgramOrSaysItsPathIsNotSet()
        ShowForm(CheckState.Unchecked)
        ' Typed after the form loaded, so the launch must use the box's current text.
        Window.Path2.Text = "/usr/bin/touch " & Marker(2)
        Window.Go2.PerformClick()
        Assert.True(Ran(2))
        ' Slot 1 is empty here, so the test expects some window to appear.
        Assert.NotNull(Dismissing(AddressOf Window.Go1.PerformClick))
    End Sub

    <Fact>
    Public Sub CancelledBrowseKeepsTheTypedPath()
        Dim typed = "/usr/bin/touch " & Marker(1)
        ShowForm(CheckState.Unchecked)
        Window.ProgOpen1.FileName = "/usr/bin/touch"
        Window.Path1.Text = typed
        ' Closing the dialog this way cancels it, and both the box and the setting must still hold
        ' the typed path.
        Assert.NotNull(Dismissing(AddressOf Window.Open1.PerformClick))
        Assert.Equal({typed, typed}, {Window.Path1.Text, Settings.ProgPath1})
    End Sub

    <Fact>
    Public Sub TrayAllStartsEachSetSlotAndPassesOverEmptyOnes()
        ShowForm(CheckState.Unchecked, 1, 3, 5)
        Window.AllProgMenuItem.PerformClick()
        Assert.True(Ran(1) AndAlso Ran(3) AndAlso Ran(5))
    End Sub

    <Fact>
    Public Sub TrayProgramItemStartsItsOwnSlot()
        ShowForm(CheckState.Unchecked, 1, 2, 3, 4, 5)
        Window.ProgMenu4.PerformClick()
        Assert.True(Ran(4))
        ' Only ran4 may exist, which shows the other four slots were not launched.
        Assert.Equal({"ran4"}, Directory.GetFiles(Dir).Select(AddressOf Path.GetFileName))
    End Sub

    <Fact>
    Public Sub StartWithWindowsAddsAndRemovesTheRunEntry()
        ' Registry.GetValue returns Nothing when the value is absent, which the final assertion
        ' relies on.
        Dim runEntry = Function() Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", "BackgroundCycler", Nothing)
        ShowForm(CheckState.Unchecked)
        Window.RunWith.Checked = True
        Assert.Equal(Reflection.Assembly.GetEntryAssembly().Location, runEntry())
        Window.RunWith.Checked = False
        Assert.Null(runEntry())
    End Sub

    <Fact>
    Public Sub TypedPathAndTitleComeBackAfterSaveAndReload()
        Dim value = Guid.NewGuid().ToString()
        ShowForm(CheckState.Unchecked)
        Window.Path3.Text = value
        Window.Title3.Text = value
        Settings.Save()
        Settings.Reload()
        ' Reload reads back from the store, so a match shows the typed text reached the settings
        ' before Save.
        Assert.Equal({value, value}, {Settings.ProgPath3, Settings.Title3})
    End Sub

    <Fact>
    Public Sub ManagerTickPutsTheTitlesIntoTheTrayMenu()
        Dim titles = {"Mail", "News", "Chat", "Music", "Notes"}
        For slot = 1 To 5
            Settings("Title" & slot) = titles(slot - 1)
        Next
        ShowForm(CheckState.Unchecked)
        Dim items = {Window.ProgMenu1, Window.ProgMenu2, Window.ProgMenu3, Window.ProgMenu4, Window.ProgMenu5}
        ' Polls because the menu text may change only on a later tick rather than during Show.
        Assert.True(WaitFor(Function() items.Select(Function(item) item.Text).SequenceEqual(titles)))
    End Sub

    <Fact>
    Public Sub StartupCheckedStartsEverySlotWhenTheFormLoads()
        ShowForm(CheckState.Checked, 1, 2, 3, 4, 5)
        Assert.True(Enumerable.Range(1, 5).All(AddressOf Ran))
    End Sub

    <Fact>
    Public Sub OkHidesTheWindowAndWritesTheSettings()
        Dim value = Guid.NewGuid().ToString()
        ShowForm(CheckState.Unchecked)
        Window.Path1.Text = value
        Window.OkBtn.PerformClick()
        ' Reload drops unsaved in-memory values, so the match proves OK wrote ProgPath1 to the
        ' store.
        Settings.Reload()
        Assert.False(Window.Visible)
        Assert.True(Window.Tray.Visible)
        Assert.Equal(value, Settings.ProgPath1)
    End Sub

    <Fact>
    Public Sub PreferencesShowsTheWindowAgainWithoutStartingTheProgramsTwice()
        ShowForm(CheckState.Checked, 1)
        Assert.True(Ran(1))
        ' Deleting the marker means any further launch of slot 1 would recreate it.
        File.Delete(Marker(1))
        For round = 1 To 2
            Window.OkBtn.PerformClick()
            Window.PrefItem.PerformClick()
            Assert.True(Window.Visible AndAlso Window.ShowInTaskbar AndAlso Not Window.Tray.Visible)
        Next
        ' Waits the full three seconds and expects no marker, so hiding and showing twice must not
        ' repeat the start-at-load launch.
        Assert.False(Ran(1))
    End Sub

    <Fact>
    Public Sub AboutOpensAndItsOkClosesIt()
        ShowForm(CheckState.Unchecked)
        For round = 1 To 2
            Window.AboutItem.PerformClick()
            ' Single throws on none or more than one, so the second round also confirms the first
            ' box was gone.
            Dim box = Application.OpenForms.OfType(Of About)().Single()
            Assert.True(box.Visible)
            box.AboutOkBtn.PerformClick()
            Assert.True(box.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub HereOpensTheEasterEgg()
        ShowForm(CheckState.Unchecked)
        ' OnClick is protected on Control, so reflection raises Here's click without needing a
        ' PerformClick method.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Window.Here, {EventArgs.Empty})
        Dim egg = Application.OpenForms.OfType(Of EasterEgg)().Single()
        Assert.True(egg.Visible)
        ' Closed here because Dispose only disposes Window.
        egg.Close()
    End Sub

    <Fact>
    Public Sub ExitSavesTheSettingsAndClosesTheForm()
        Dim value = Guid.NewGuid().ToString()
        ShowForm(CheckState.Unchecked)
        Window.Path5.Text = value
        Window.ExitItem.PerformClick()
        Settings.Reload()
        Assert.True(Window.IsDisposed)
        ' After Reload this matches only if exiting saved the settings.
        Assert.Equal(value, Settings.ProgPath5)
    End Sub
End Class
