''' <summary>
''' Window that, on each Timer3 tick, shows the battery level read through the replaceable Akkustand
''' function as a whole percent in a five-second NotifyIcon balloon. Load copies the stored interval
''' and notify switch onto Timer3, and Button1 shows the settings window.
''' </summary>
Public Class main
    ' How the battery level (0 to 1) is read; stubs/Akku puts its stand-in here.
    Public Shared Akkustand As Func(Of Single) = Function() SystemInformation.PowerStatus.BatteryLifePercent

    Private Sub main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NotifyIcon1.Icon = Me.Icon
        Timer3.Interval = My.Settings.interval
        Timer3.Enabled = My.Settings.notify
    End Sub

    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        NotifyIcon1.BalloonTipText = Akkustand().ToString("0 %")
        NotifyIcon1.ShowBalloonTip(5000)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        settings.Show()
    End Sub
End Class
