' Stand-in for the MetroSuite control library, which no package registry serves: only the types and
' members that BatteryInfo's settings screen uses, drawn and working with Windows Forms.

Namespace Design
    Public Enum Style
        Style1
    End Enum
End Namespace

Public Class MetroLabel
    Inherits Label

    Public Property ForeColorNormal As Color
    Public Property ForeColorHover As Color
    Public Property UseHoverMode As Boolean

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        If UseHoverMode Then ForeColor = ForeColorHover
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        If UseHoverMode Then ForeColor = ForeColorNormal
    End Sub
End Class

Public Class MetroLabelHeader
    Inherits MetroLabel
End Class

Public Class MetroSwitch
    Inherits Control

    Public Enum CurrentStatus
        Off
        [On]
    End Enum

    Public Class MainColorScheme
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderColorSwitch As Color
        Public Property ColorLeft As Color
        Public Property ColorRight As Color
        Public Property ColorSwitch As Color
        Public Property FillColor As Color
    End Class

    Private _status As CurrentStatus
    Public Property ColorScheme As New MainColorScheme
    Public Property Style As Design.Style
    Public Property UseMiddleStatus As Boolean

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Public Property Status As CurrentStatus
        Get
            Return _status
        End Get
        Set(ByVal value As CurrentStatus)
            _status = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        Status = If(Status = CurrentStatus.On, CurrentStatus.Off, CurrentStatus.On)
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim cs As MainColorScheme = ColorScheme
        Dim knobWidth As Integer = Width \ 3
        Dim knobLeft As Integer = If(Status = CurrentStatus.On, Width - knobWidth - 1, 0)
        e.Graphics.Clear(cs.BackColor)
        Using fill As New SolidBrush(cs.FillColor), left As New SolidBrush(cs.ColorLeft), right As New SolidBrush(cs.ColorRight),
              knob As New SolidBrush(cs.ColorSwitch), border As New Pen(cs.BorderColor), knobBorder As New Pen(cs.BorderColorSwitch)
            e.Graphics.FillRectangle(fill, 0, 0, Width - 1, Height - 1)
            e.Graphics.FillRectangle(left, 2, 2, knobLeft - 2, Height - 4)
            e.Graphics.FillRectangle(right, knobLeft + knobWidth, 2, Width - knobLeft - knobWidth - 2, Height - 4)
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
            e.Graphics.FillRectangle(knob, knobLeft, 0, knobWidth, Height - 1)
            e.Graphics.DrawRectangle(knobBorder, knobLeft, 0, knobWidth, Height - 1)
        End Using
    End Sub
End Class

Public Class MetroButton
    Inherits Button

    Public Class MainColorScheme
        Public Property BackgroundColorNormal As Color
        Public Property BackgroundColorHover As Color
        Public Property BackgroundColorPressed As Color
        Public Property BorderColor As Color
        Public Property BorderColorHover As Color
        Public Property BorderColorPressed As Color
    End Class

    Private hover, pressed As Boolean
    Public Property ColorScheme As New MainColorScheme

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        hover = True
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        hover = False
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        pressed = True
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        pressed = False
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim cs As MainColorScheme = ColorScheme
        e.Graphics.Clear(If(pressed, cs.BackgroundColorPressed, If(hover, cs.BackgroundColorHover, cs.BackgroundColorNormal)))
        Using border As New Pen(If(pressed, cs.BorderColorPressed, If(hover, cs.BorderColorHover, cs.BorderColor)))
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
    End Sub
End Class

Public Class MetroCheckBox
    Inherits CheckBox

    Public Class MainColorScheme
        Public Property BorderColor As Color
        Public Property FillColor As Color
        Public Property MainColor As Color
    End Class

    Public Property ColorScheme As New MainColorScheme

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim box As New Rectangle(0, (Height - 14) \ 2, 13, 13)
        e.Graphics.Clear(BackColor)
        Using main As New SolidBrush(ColorScheme.MainColor), fill As New SolidBrush(ColorScheme.FillColor), border As New Pen(ColorScheme.BorderColor)
            e.Graphics.FillRectangle(main, box)
            If Checked Then e.Graphics.FillRectangle(fill, box.X + 3, box.Y + 3, 8, 8)
            e.Graphics.DrawRectangle(border, box)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(18, 0, Width - 18, Height), ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
End Class

Public Class MetroTextBox
    Inherits Control

    Public Class MainColorScheme
        Public Property BorderColorNormal As Color
        Public Property BorderColorHover As Color
        Public Property MainColor As Color
    End Class

    Private WithEvents box As New TextBox With {.BorderStyle = BorderStyle.None, .Dock = DockStyle.Fill}
    Private hover As Boolean
    Public Property ColorScheme As New MainColorScheme
    Public Property BanChars As Boolean
    Public Property IllegalChars As New List(Of Char)
    Public Property DefaultText As String
    Public Property DefaultTextColor As Color
    Public Property UseDefaultText As Boolean

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        Padding = New Padding(4)
        Controls.Add(box)
    End Sub

    Public Overrides Property Text As String
        Get
            Return box.Text
        End Get
        Set(ByVal value As String)
            box.Text = value
        End Set
    End Property

    Public Property TextAlign As HorizontalAlignment
        Get
            Return box.TextAlign
        End Get
        Set(ByVal value As HorizontalAlignment)
            box.TextAlign = value
        End Set
    End Property

    Public Property DefaultTextNormalForeColor As Color
        Get
            Return box.ForeColor
        End Get
        Set(ByVal value As Color)
            box.ForeColor = value
        End Set
    End Property

    Private Sub box_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles box.KeyPress
        e.Handled = BanChars AndAlso IllegalChars.Contains(e.KeyChar)
    End Sub

    Private Sub box_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles box.MouseEnter
        hover = True
        Invalidate()
    End Sub

    Private Sub box_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles box.MouseLeave
        hover = False
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        box.BackColor = ColorScheme.MainColor
        e.Graphics.Clear(ColorScheme.MainColor)
        Using border As New Pen(If(hover, ColorScheme.BorderColorHover, ColorScheme.BorderColorNormal))
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub
End Class

Public Class MetroControlBox
    Inherits Control

    Public Property BoxMaximize As Boolean = True
    Public Property FormHeight As Integer
    Public Property FormWidth As Integer
    Public Property UseMetroForm As Boolean

    Private Function Boxes() As String()
        Return If(BoxMaximize, {"_", "□", "X"}, {"_", "X"})
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim shown As String() = Boxes()
        For i As Integer = 0 To shown.Length - 1
            TextRenderer.DrawText(e.Graphics, shown(i), Font, New Rectangle(Width - (shown.Length - i) * (Width \ 3), 0, Width \ 3, Height), Color.White)
        Next
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        Dim shown As String() = Boxes()
        Dim i As Integer = shown.Length - 1 - (Width - 1 - e.X) \ (Width \ 3)
        Dim form As Form = FindForm()
        Select Case If(i < 0, "", shown(i))
            Case "_"
                form.WindowState = FormWindowState.Minimized
            Case "□"
                form.WindowState = If(form.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
            Case "X"
                form.Close()
        End Select
    End Sub
End Class
