' Loads the stored My.Settings values into the form's switches, text boxes, combo box and check
' boxes. Clicking MetroButton1 writes them back as strings, switches main.Timer3 on or off and
' sets its interval. A text box whose text is not a valid number gets the stored value back
' instead of overwriting it. Dragging the form works from the offset that Me_MouseDown stores and
' Me_MouseMove reads. MetroButton2 registers the program to start with Windows for the current
' user.
Imports Microsoft.Win32
Imports MetroSuite

Public Class settings
    ''' <summary>
    ''' Holds the negated client coordinates of the last press, so adding it to the screen cursor
    ''' position gives the form's top-left corner.
    ''' </summary>
    Private mouseOffset As Point

    Public Sub New()
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf Me_MouseDown
    End Sub

    Private Sub settings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.notify = True Then
            MetroSwitch1.Status = MetroSwitch.CurrentStatus.On
        End If
        ' Both "true" and "wait" turn the switch on, but saving only ever writes "true" or
        ' "false", so a stored "wait" does not survive a save.
        If My.Settings.warnung = "true" Then
            MetroSwitch2.Status = MetroSwitch.CurrentStatus.On
        End If
        If My.Settings.warnung = "wait" Then
            MetroSwitch2.Status = MetroSwitch.CurrentStatus.On
        End If
        MetroTextBox1.Text = My.Settings.interval
        ' Only "gadget" and "info" set the combo box here; any other stored value, such as
        ' "normal", leaves its text as it was.
        If My.Settings.start = "gadget" Then
            ComboBox1.Text = "Nur Gadget starten"
        End If
        If My.Settings.start = "info" Then
            ComboBox1.Text = "Nur in die Infoleiste starten"
        End If
        MetroTextBox2.Text = My.Settings.warnungvalue
        If My.Settings.gadgettopmost = "true" Then
            MetroCheckBox1.Checked = True
        Else
            MetroCheckBox1.Checked = False
        End If
        If My.Settings.close = "true" Then
            MetroCheckBox2.Checked = True
        Else
            MetroCheckBox2.Checked = False
        End If

    End Sub

    Private Sub Me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        mouseOffset = New Point(-e.X, -e.Y) 'Speichern, wo das Fenster gegriffen wurde
    End Sub

    ''' <summary>
    ''' A press at client point (30,10) stores (-30,-10), and with the cursor later at screen point
    ''' (500,300) the form moves to (470,290). Only presses on the form itself, not on its child
    ''' controls, reach these handlers.
    ''' </summary>
    Private Sub Me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim newLocation As Point = MousePosition 'Speichern der aktuellen Maus Position
            newLocation.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = newLocation 'Positionieren des Fensters
        End If
    End Sub

    Private Sub MetroButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton1.Click
        If MetroCheckBox2.Checked = True Then
            My.Settings.close = "true"
        Else
            My.Settings.close = "false"
        End If
        If MetroCheckBox1.Checked = True Then
            My.Settings.gadgettopmost = "true"
        Else
            My.Settings.gadgettopmost = "false"
        End If
        Label1.Visible = True
        If MetroSwitch1.Status = MetroSwitch.CurrentStatus.On Then
            main.Timer3.Enabled = True
            My.Settings.notify = "true"
        Else
            main.Timer3.Enabled = False

            My.Settings.notify = "false"
        End If
        If MetroSwitch2.Status = MetroSwitch.CurrentStatus.On Then
            My.Settings.warnung = "true"
        Else
            My.Settings.warnung = "false"
        End If
        ' The text becomes the Interval in milliseconds, so the default "600000" is 10 minutes.
        ' Text that is no whole number above 0 keeps the stored interval and puts it back in the box.
        Dim interval As Integer
        If Integer.TryParse(MetroTextBox1.Text, interval) AndAlso interval > 0 Then
            main.Timer3.Interval = interval
            My.Settings.interval = interval
        Else
            MetroTextBox1.Text = My.Settings.interval
        End If

        If ComboBox1.Text = "Nur Gadget starten" Then
            My.Settings.start = "gadget"
        End If
        If ComboBox1.Text = "Hauptprogramm starten" Then
            My.Settings.start = "normal"
        End If
        If ComboBox1.Text = "Nur in die Infoleiste starten" Then
            My.Settings.start = "info"
        End If

        ' Unlike the interval, any whole number is accepted here, including zero and negative
        ' values.
        Dim warnungvalue As Integer
        If Integer.TryParse(MetroTextBox2.Text, warnungvalue) Then
            My.Settings.warnungvalue = warnungvalue
        Else
            MetroTextBox2.Text = My.Settings.warnungvalue
        End If
    End Sub

    Public Shared Sub AddToAutorun()

        ' To de-autorun, delete the value from here

        Dim reg As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        ' The value name is the product name, so repeated calls overwrite the same entry, and the
        ' quotes keep a path with spaces together as one command.
        reg.SetValue(My.Application.Info.ProductName, """" & System.Reflection.Assembly.GetEntryAssembly.Location & """")
        reg.Close()
    End Sub

    Private Sub MetroButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton2.Click
        AddToAutorun()
        autostart_info.Show()
    End Sub
End Class
