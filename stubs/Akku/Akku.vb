' Stand-in for the battery, which this machine does not have: runs BatteryInfo.exe in an AppDomain of
' its own, where main.Akkustand reads the level in percent given as the first argument.
Module Akku

    <STAThread()>
    Sub Main(ByVal args As String())
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BatteryInfo.exe")
        Dim domain As AppDomain = AppDomain.CreateDomain("BatteryInfo", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = exe & ".config"})
        domain.SetData("Akkustand", Single.Parse(args(0), Globalization.CultureInfo.InvariantCulture) / 100)
        domain.DoCallBack(AddressOf SetAkkustand)
        domain.ExecuteAssembly(exe)
    End Sub

    Private Sub SetAkkustand()
        Dim level As Single = CSng(AppDomain.CurrentDomain.GetData("Akkustand"))
        BatteryInfo.main.Akkustand = Function() level
    End Sub
End Module
