' The jobs of BatteryInfo, run through its real forms. Nothing here saves the user's settings.
Public Class BatteryInfoTests
    Implements IDisposable

    ''' <summary>
    ''' The default form instances; assigning Nothing to one disposes it, and the next read creates
    ''' a fresh form.
    ''' </summary>
    Private ReadOnly Forms As BatteryInfo.My.MyProject.MyForms = BatteryInfo.My.MyProject.Forms
    Private ReadOnly Stored As BatteryInfo.My.MySettings = BatteryInfo.My.MySettings.Default

    ' Raises a protected event method such as OnMouseDown, as the window's message would.
    Private Shared Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        ' The lookup is on Control, but Invoke dispatches virtually, so an override in the
        ' target's own class, such as the settings form's or MetroControlBox's, is what runs.
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' A new instance rather than the default one; Show raises Load, so any stored settings a test
    ''' wants read must be set before this call.
    ''' </summary>
    Private Shared Function OpenSettings() As settings
        Dim screen As New settings
        screen.Show()
        Return screen
    End Function

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and calls Dispose afterwards, so
    ''' dropping the default main and settings forms here gives every test fresh ones.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.main = Nothing
        Forms.settings = Nothing
    End Sub

    <Fact>
    Public Sub MainButtonOpensSettingsScreen()
        Forms.main.Show()
        ' main shows the settings form through its default instance, which is the same object as
        ' Forms.settings checked below.
        Forms.main.Button1.PerformClick()
        Assert.True(Forms.settings.Visible)
    End Sub

    <Fact>
    Public Sub SettingsScreenShowsStoredSettings()
        Stored.notify = True
        Stored.warnung = "wait"
        Stored.warnungvalue = 7
        Stored.gadgettopmost = "true"
        Stored.close = "false"
        Stored.interval = 3000
        Stored.start = "gadget"
        ' Expects each stored value on its control: notify and warnung "wait" turn both switches
        ' on, "true" and "false" tick and clear the check boxes, and start "gadget" shows as "Nur
        ' Gadget starten".
        Using screen As settings = OpenSettings()
            Assert.Equal(MetroSwitch.CurrentStatus.On, screen.MetroSwitch1.Status)
            Assert.Equal(MetroSwitch.CurrentStatus.On, screen.MetroSwitch2.Status)
            Assert.Equal("7", screen.MetroTextBox2.Text)
            Assert.True(screen.MetroCheckBox1.Checked)
            Assert.False(screen.MetroCheckBox2.Checked)
            Assert.Equal("3000", screen.MetroTextBox1.Text)
            Assert.Equal("Nur Gadget starten", screen.ComboBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyStoresSettingsAndSetsTimer()
        Using screen As settings = OpenSettings()
            screen.MetroSwitch1.Status = MetroSwitch.CurrentStatus.On
            screen.MetroCheckBox1.Checked = True
            screen.MetroTextBox1.Text = "3000"
            screen.MetroTextBox2.Text = "20"
            screen.ComboBox1.Text = "Nur Gadget starten"
            ' MetroButton1 applies the screen; reading Forms.main afterwards reaches the default
            ' main window, whose Timer3 is expected to take the new notify and interval values.
            screen.MetroButton1.PerformClick()
            Assert.True(screen.Label1.Visible)
            Assert.True(Forms.main.Timer3.Enabled)
            Assert.Equal(3000, Forms.main.Timer3.Interval)
            Assert.True(Stored.notify)
            Assert.Equal(3000, Stored.interval)
            Assert.Equal(20, Stored.warnungvalue)
            Assert.Equal("gadget", Stored.start)
            Assert.Equal("true", Stored.gadgettopmost)

            ' Text that is none of the three items keeps the stored start view.
            screen.MetroSwitch1.Status = MetroSwitch.CurrentStatus.Off
            screen.ComboBox1.Text = "Gadget"
            screen.MetroButton1.PerformClick()
            Assert.False(Forms.main.Timer3.Enabled)
            Assert.False(Stored.notify)
            Assert.Equal("gadget", Stored.start)
        End Using
    End Sub

    ''' <summary>
    ''' "zehn" cannot be read as an interval, so the stored 600000 is expected to stay and be
    ''' written back into the box, while the start view and warning value are still stored.
    ''' </summary>
    <Fact>
    Public Sub InvalidIntervalKeepsStoredIntervalAndStoresTheRest()
        Stored.interval = 600000
        Stored.start = "normal"
        Stored.warnungvalue = 15
        Using screen As settings = OpenSettings()
            screen.MetroTextBox1.Text = "zehn"
            screen.ComboBox1.Text = "Nur Gadget starten"
            screen.MetroTextBox2.Text = "30"
            screen.MetroButton1.PerformClick()
            Assert.Equal(600000, Stored.interval)
            Assert.Equal("600000", screen.MetroTextBox1.Text)
            Assert.Equal("gadget", Stored.start)
            Assert.Equal(30, Stored.warnungvalue)

            ' Zero, and a warning value that is no number, are not stored either.
            screen.MetroTextBox1.Text = "0"
            screen.MetroTextBox2.Text = "viel"
            screen.MetroButton1.PerformClick()
            Assert.Equal(600000, Stored.interval)
            Assert.Equal(30, Stored.warnungvalue)
            Assert.Equal("30", screen.MetroTextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TimerTickShowsBatteryLevelInBalloon()
        Dim reading As Func(Of Single) = main.Akkustand
        ' Akkustand is Shared, so the stub reading must be restored in Finally or it would carry
        ' into later tests.
        main.Akkustand = Function() 0.73F
        Try
            ' The window is never shown, so Load does not run and Timer3 keeps the interval and
            ' start given here.
            Using window As New main
                window.Timer3.Interval = 1
                window.Timer3.Start()
                Dim deadline As Date = Now.AddSeconds(5)
                ' A Windows Forms timer ticks through this thread's message loop, so messages are
                ' pumped until a balloon text appears or five seconds pass.
                While window.NotifyIcon1.BalloonTipText = "" AndAlso Now < deadline
                    Application.DoEvents()
                End While
                ' The "0 %" format multiplies by 100 and rounds: 0.73 gives "73 %".
                Assert.Equal("73 %", window.NotifyIcon1.BalloonTipText)
            End Using
        Finally
            main.Akkustand = reading
        End Try
    End Sub

    <Fact>
    Public Sub MainAppliesStoredNotifyAndIntervalAtStart()
        Stored.notify = True
        Stored.interval = 1234
        Using window As New main
            ' Show raises Load, which copies the stored notify and interval onto Timer3.
            window.Show()
            Assert.True(window.Timer3.Enabled)
            Assert.Equal(1234, window.Timer3.Interval)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithWindowsWritesRunValueAndShowsInfo()
        Dim name As String = BatteryInfo.My.MyProject.Application.Info.ProductName
        Using screen As settings = OpenSettings()
            screen.MetroButton2.PerformClick()
        End Using
        Dim written As Object
        Using run As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            written = run.GetValue(name)
            ' The value is deleted before the asserts so a failing assert does not leave it in the
            ' registry.
            run.DeleteValue(name)
        End Using
        Assert.Equal("""" & Assembly.GetEntryAssembly().Location & """", written)
        Assert.True(Forms.autostart_info.Visible)
        ' Dispose does not reset this form, so the info window opened by the click is disposed
        ' here.
        Forms.autostart_info = Nothing
    End Sub

    <Fact>
    Public Sub DraggingKeepsGrabbedPointUnderCursor()
        Using screen As settings = OpenSettings()
            Raise(screen, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 30, 40, 0))
            Cursor.Position = New Point(500, 400)
            Raise(screen, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 40, 0))
            ' The form is expected at cursor minus grab point: 500 - 30 = 470 and 400 - 40 = 360.
            Assert.Equal(New Point(470, 360), screen.Location)
        End Using
    End Sub

    <Fact>
    Public Sub ControlBoxClosesSettings()
        Using screen As settings = OpenSettings()
            Dim box As MetroControlBox = screen.MetroControlBox1
            ' At X = Width - 5, (Width - 1 - X) \ (Width \ 3) is 0 for any width of 15 or more, so
            ' the last entry is chosen, which is "X" with or without the maximize box; closing a
            ' shown form disposes it.
            Raise(box, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, box.Width - 5, 5, 0))
            Assert.True(screen.IsDisposed)
        End Using
    End Sub
End Class
