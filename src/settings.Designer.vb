<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim MetroSwitch1_CS As MetroSuite.MetroSwitch.MainColorScheme = New MetroSuite.MetroSwitch.MainColorScheme
        Dim MetroButton1_CS As MetroSuite.MetroButton.MainColorScheme = New MetroSuite.MetroButton.MainColorScheme
        Dim MetroTextBox1_CS As MetroSuite.MetroTextBox.MainColorScheme = New MetroSuite.MetroTextBox.MainColorScheme
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(settings))
        Dim MetroTextBox2_CS As MetroSuite.MetroTextBox.MainColorScheme = New MetroSuite.MetroTextBox.MainColorScheme
        Dim MetroSwitch2_CS As MetroSuite.MetroSwitch.MainColorScheme = New MetroSuite.MetroSwitch.MainColorScheme
        Dim MetroCheckBox1_CS As MetroSuite.MetroCheckBox.MainColorScheme = New MetroSuite.MetroCheckBox.MainColorScheme
        Dim MetroCheckBox2_CS As MetroSuite.MetroCheckBox.MainColorScheme = New MetroSuite.MetroCheckBox.MainColorScheme
        Dim MetroButton2_CS As MetroSuite.MetroButton.MainColorScheme = New MetroSuite.MetroButton.MainColorScheme
        Me.MetroControlBox1 = New MetroSuite.MetroControlBox
        Me.Einstellungen = New MetroSuite.MetroLabelHeader
        Me.MetroLabel1 = New MetroSuite.MetroLabel
        Me.MetroLabel2 = New MetroSuite.MetroLabel
        Me.MetroLabel4 = New MetroSuite.MetroLabel
        Me.MetroSwitch1 = New MetroSuite.MetroSwitch
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.MetroButton1 = New MetroSuite.MetroButton
        Me.MetroTextBox1 = New MetroSuite.MetroTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.MetroLabel3 = New MetroSuite.MetroLabel
        Me.MetroTextBox2 = New MetroSuite.MetroTextBox
        Me.MetroSwitch2 = New MetroSuite.MetroSwitch
        Me.MetroLabel5 = New MetroSuite.MetroLabel
        Me.MetroCheckBox1 = New MetroSuite.MetroCheckBox
        Me.MetroCheckBox2 = New MetroSuite.MetroCheckBox
        Me.MetroButton2 = New MetroSuite.MetroButton
        Me.SuspendLayout()
        '
        'MetroControlBox1
        '
        Me.MetroControlBox1.BoxMaximize = False
        Me.MetroControlBox1.FormHeight = 0
        Me.MetroControlBox1.FormWidth = 0
        Me.MetroControlBox1.Location = New System.Drawing.Point(287, 0)
        Me.MetroControlBox1.Name = "MetroControlBox1"
        Me.MetroControlBox1.Size = New System.Drawing.Size(110, 26)
        Me.MetroControlBox1.TabIndex = 0
        Me.MetroControlBox1.UseMetroForm = False
        '
        'Einstellungen
        '
        Me.Einstellungen.AutoSize = True
        Me.Einstellungen.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.Einstellungen.ForeColor = System.Drawing.Color.White
        Me.Einstellungen.ForeColorHover = System.Drawing.Color.White
        Me.Einstellungen.ForeColorNormal = System.Drawing.Color.White
        Me.Einstellungen.Location = New System.Drawing.Point(12, 9)
        Me.Einstellungen.Name = "Einstellungen"
        Me.Einstellungen.Size = New System.Drawing.Size(137, 30)
        Me.Einstellungen.TabIndex = 1
        Me.Einstellungen.Text = "Einstellungen"
        Me.Einstellungen.UseHoverMode = False
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel1.ForeColor = System.Drawing.Color.White
        Me.MetroLabel1.ForeColorHover = System.Drawing.Color.White
        Me.MetroLabel1.ForeColorNormal = System.Drawing.Color.White
        Me.MetroLabel1.Location = New System.Drawing.Point(14, 69)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(219, 15)
        Me.MetroLabel1.TabIndex = 2
        Me.MetroLabel1.Text = "Benachrichtigung Akkustand (Infoleiste)"
        Me.MetroLabel1.UseHoverMode = False
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel2.ForeColor = System.Drawing.Color.White
        Me.MetroLabel2.ForeColorHover = System.Drawing.Color.White
        Me.MetroLabel2.ForeColorNormal = System.Drawing.Color.White
        Me.MetroLabel2.Location = New System.Drawing.Point(14, 114)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(292, 15)
        Me.MetroLabel2.TabIndex = 3
        Me.MetroLabel2.Text = "Intervall für Benachrichtigungen (Infoleiste) Zeit in MS"
        Me.MetroLabel2.UseHoverMode = False
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel4.ForeColor = System.Drawing.Color.White
        Me.MetroLabel4.ForeColorHover = System.Drawing.Color.White
        Me.MetroLabel4.ForeColorNormal = System.Drawing.Color.White
        Me.MetroLabel4.Location = New System.Drawing.Point(14, 154)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(170, 15)
        Me.MetroLabel4.TabIndex = 5
        Me.MetroLabel4.Text = "Verhalten beim Programmstart"
        Me.MetroLabel4.UseHoverMode = False
        '
        'MetroSwitch1
        '
        MetroSwitch1_CS.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        MetroSwitch1_CS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MetroSwitch1_CS.BorderColorSwitch = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MetroSwitch1_CS.ColorLeft = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        MetroSwitch1_CS.ColorRight = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        MetroSwitch1_CS.ColorSwitch = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MetroSwitch1_CS.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroSwitch1.ColorScheme = MetroSwitch1_CS
        Me.MetroSwitch1.Location = New System.Drawing.Point(310, 65)
        Me.MetroSwitch1.Name = "MetroSwitch1"
        Me.MetroSwitch1.Size = New System.Drawing.Size(75, 23)
        Me.MetroSwitch1.Style = MetroSuite.Design.Style.Style1
        Me.MetroSwitch1.TabIndex = 6
        Me.MetroSwitch1.UseMiddleStatus = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Nur Gadget starten", "Hauptprogramm starten", "Nur in die Infoleiste starten"})
        Me.ComboBox1.Location = New System.Drawing.Point(17, 172)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(368, 21)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.Text = "Hauptprogramm starten"
        '
        'MetroButton1
        '
        MetroButton1_CS.BackgroundColorHover = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroButton1_CS.BackgroundColorNormal = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        MetroButton1_CS.BackgroundColorPressed = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroButton1_CS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        MetroButton1_CS.BorderColorHover = System.Drawing.Color.SteelBlue
        MetroButton1_CS.BorderColorPressed = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.MetroButton1.ColorScheme = MetroButton1_CS
        Me.MetroButton1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroButton1.ForeColor = System.Drawing.Color.Black
        Me.MetroButton1.Location = New System.Drawing.Point(17, 329)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(368, 27)
        Me.MetroButton1.TabIndex = 10
        Me.MetroButton1.Text = " Übernehmen"
        '
        'MetroTextBox1
        '
        Me.MetroTextBox1.BanChars = False
        MetroTextBox1_CS.BorderColorHover = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroTextBox1_CS.BorderColorNormal = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MetroTextBox1_CS.MainColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.MetroTextBox1.ColorScheme = MetroTextBox1_CS
        Me.MetroTextBox1.DefaultText = Nothing
        Me.MetroTextBox1.DefaultTextColor = System.Drawing.Color.LightGray
        Me.MetroTextBox1.DefaultTextNormalForeColor = System.Drawing.SystemColors.ControlText
        Me.MetroTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTextBox1.IllegalChars = CType(resources.GetObject("MetroTextBox1.IllegalChars"), System.Collections.Generic.List(Of Char))
        Me.MetroTextBox1.Location = New System.Drawing.Point(310, 110)
        Me.MetroTextBox1.Name = "MetroTextBox1"
        Me.MetroTextBox1.Size = New System.Drawing.Size(75, 23)
        Me.MetroTextBox1.TabIndex = 11
        Me.MetroTextBox1.Text = "600000"
        Me.MetroTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.MetroTextBox1.UseDefaultText = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(14, 308)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 18)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Einstellungen wurden gespeichert!"
        Me.Label1.Visible = False
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel3.ForeColor = System.Drawing.Color.White
        Me.MetroLabel3.ForeColorHover = System.Drawing.Color.White
        Me.MetroLabel3.ForeColorNormal = System.Drawing.Color.White
        Me.MetroLabel3.Location = New System.Drawing.Point(14, 211)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(182, 15)
        Me.MetroLabel3.TabIndex = 13
        Me.MetroLabel3.Text = "Warnen bei niedrigen Akkustand:"
        Me.MetroLabel3.UseHoverMode = False
        '
        'MetroTextBox2
        '
        Me.MetroTextBox2.BanChars = False
        MetroTextBox2_CS.BorderColorHover = System.Drawing.Color.RoyalBlue
        MetroTextBox2_CS.BorderColorNormal = System.Drawing.Color.RoyalBlue
        MetroTextBox2_CS.MainColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.MetroTextBox2.ColorScheme = MetroTextBox2_CS
        Me.MetroTextBox2.DefaultText = Nothing
        Me.MetroTextBox2.DefaultTextColor = System.Drawing.Color.LightGray
        Me.MetroTextBox2.DefaultTextNormalForeColor = System.Drawing.SystemColors.ControlText
        Me.MetroTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTextBox2.IllegalChars = CType(resources.GetObject("MetroTextBox2.IllegalChars"), System.Collections.Generic.List(Of Char))
        Me.MetroTextBox2.Location = New System.Drawing.Point(310, 207)
        Me.MetroTextBox2.Name = "MetroTextBox2"
        Me.MetroTextBox2.Size = New System.Drawing.Size(22, 23)
        Me.MetroTextBox2.TabIndex = 14
        Me.MetroTextBox2.Text = "15"
        Me.MetroTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.MetroTextBox2.UseDefaultText = False
        '
        'MetroSwitch2
        '
        MetroSwitch2_CS.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        MetroSwitch2_CS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MetroSwitch2_CS.BorderColorSwitch = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MetroSwitch2_CS.ColorLeft = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        MetroSwitch2_CS.ColorRight = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        MetroSwitch2_CS.ColorSwitch = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MetroSwitch2_CS.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroSwitch2.ColorScheme = MetroSwitch2_CS
        Me.MetroSwitch2.Location = New System.Drawing.Point(219, 207)
        Me.MetroSwitch2.Name = "MetroSwitch2"
        Me.MetroSwitch2.Size = New System.Drawing.Size(75, 23)
        Me.MetroSwitch2.Style = MetroSuite.Design.Style.Style1
        Me.MetroSwitch2.TabIndex = 15
        Me.MetroSwitch2.UseMiddleStatus = False
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel5.ForeColor = System.Drawing.Color.White
        Me.MetroLabel5.ForeColorHover = System.Drawing.Color.White
        Me.MetroLabel5.ForeColorNormal = System.Drawing.Color.White
        Me.MetroLabel5.Location = New System.Drawing.Point(338, 211)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(17, 15)
        Me.MetroLabel5.TabIndex = 16
        Me.MetroLabel5.Text = "%"
        Me.MetroLabel5.UseHoverMode = False
        '
        'MetroCheckBox1
        '
        MetroCheckBox1_CS.BorderColor = System.Drawing.Color.White
        MetroCheckBox1_CS.FillColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(79, Byte), Integer))
        MetroCheckBox1_CS.MainColor = System.Drawing.Color.White
        Me.MetroCheckBox1.ColorScheme = MetroCheckBox1_CS
        Me.MetroCheckBox1.ForeColor = System.Drawing.Color.White
        Me.MetroCheckBox1.Location = New System.Drawing.Point(17, 245)
        Me.MetroCheckBox1.Name = "MetroCheckBox1"
        Me.MetroCheckBox1.Size = New System.Drawing.Size(216, 18)
        Me.MetroCheckBox1.TabIndex = 18
        Me.MetroCheckBox1.Text = "Gadget immer im vordergrund?"
        '
        'MetroCheckBox2
        '
        Me.MetroCheckBox2.Checked = False
        MetroCheckBox2_CS.BorderColor = System.Drawing.Color.White
        MetroCheckBox2_CS.FillColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(79, Byte), Integer))
        MetroCheckBox2_CS.MainColor = System.Drawing.Color.White
        Me.MetroCheckBox2.ColorScheme = MetroCheckBox2_CS
        Me.MetroCheckBox2.ForeColor = System.Drawing.Color.White
        Me.MetroCheckBox2.Location = New System.Drawing.Point(17, 269)
        Me.MetroCheckBox2.Name = "MetroCheckBox2"
        Me.MetroCheckBox2.Size = New System.Drawing.Size(216, 18)
        Me.MetroCheckBox2.TabIndex = 19
        Me.MetroCheckBox2.Text = "Programm mit ""X"" schließen"
        '
        'MetroButton2
        '
        MetroButton2_CS.BackgroundColorHover = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
        MetroButton2_CS.BackgroundColorNormal = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        MetroButton2_CS.BackgroundColorPressed = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MetroButton2_CS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        MetroButton2_CS.BorderColorHover = System.Drawing.Color.SteelBlue
        MetroButton2_CS.BorderColorPressed = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.MetroButton2.ColorScheme = MetroButton2_CS
        Me.MetroButton2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroButton2.ForeColor = System.Drawing.Color.Black
        Me.MetroButton2.Location = New System.Drawing.Point(206, 245)
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.Size = New System.Drawing.Size(179, 42)
        Me.MetroButton2.TabIndex = 20
        Me.MetroButton2.Text = "Mit Windows starten"
        '
        'settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(398, 371)
        Me.Controls.Add(Me.MetroButton2)
        Me.Controls.Add(Me.MetroCheckBox2)
        Me.Controls.Add(Me.MetroCheckBox1)
        Me.Controls.Add(Me.MetroLabel5)
        Me.Controls.Add(Me.MetroSwitch2)
        Me.Controls.Add(Me.MetroTextBox2)
        Me.Controls.Add(Me.MetroLabel3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MetroTextBox1)
        Me.Controls.Add(Me.MetroButton1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.MetroSwitch1)
        Me.Controls.Add(Me.MetroLabel4)
        Me.Controls.Add(Me.MetroLabel2)
        Me.Controls.Add(Me.MetroLabel1)
        Me.Controls.Add(Me.Einstellungen)
        Me.Controls.Add(Me.MetroControlBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "settings"
        Me.Text = "Einstellungen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MetroControlBox1 As MetroSuite.MetroControlBox
    Friend WithEvents Einstellungen As MetroSuite.MetroLabelHeader
    Friend WithEvents MetroLabel1 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel2 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel4 As MetroSuite.MetroLabel
    Friend WithEvents MetroSwitch1 As MetroSuite.MetroSwitch
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents MetroButton1 As MetroSuite.MetroButton
    Friend WithEvents MetroTextBox1 As MetroSuite.MetroTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel3 As MetroSuite.MetroLabel
    Friend WithEvents MetroTextBox2 As MetroSuite.MetroTextBox
    Friend WithEvents MetroSwitch2 As MetroSuite.MetroSwitch
    Friend WithEvents MetroLabel5 As MetroSuite.MetroLabel
    Friend WithEvents MetroCheckBox1 As MetroSuite.MetroCheckBox
    Friend WithEvents MetroCheckBox2 As MetroSuite.MetroCheckBox
    Friend WithEvents MetroButton2 As MetroSuite.MetroButton
End Class
