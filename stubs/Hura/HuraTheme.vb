' Stand-in for the Hura theme, a third-party set of Windows Forms controls that can't be had here.
' A small replacement with only the members the designers set: each control draws itself in the
' colours it is given and otherwise behaves as the plain control it is built on.

Public Class HuraForm
    Inherits ContainerControl

    Public Enum ColorSchemes
        Dark
    End Enum

    Public Property AccentColor As Color = Color.White
    Public Property ColorScheme As ColorSchemes = ColorSchemes.Dark
    Private dragStart As Point

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(45, 47, 49)), 0, 0, Width, 30)
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(10, 0, Width - 20, 30), AccentColor, TextFormatFlags.VerticalCenter)
        e.Graphics.DrawRectangle(New Pen(ForeColor), 0, 0, Width - 1, Height - 1)
    End Sub

    ' The windows have no border: the title bar drags the window that holds this control.
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If e.Button = MouseButtons.Left AndAlso e.Y < 30 Then dragStart = e.Location
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If e.Button = MouseButtons.Left AndAlso dragStart.Y > 0 AndAlso FindForm() IsNot Nothing Then
            FindForm().Location += New Size(e.X - dragStart.X, e.Y - dragStart.Y)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        dragStart = Point.Empty
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub
End Class

Public Class HuraButton
    Inherits Button

    Public Property BaseColour As Color = Color.White
    Public Property BorderColour As Color = Color.FromArgb(0, 170, 220)
    Public Property FontColour As Color = Color.FromArgb(150, 150, 150)
    Public Property HoverColour As Color = Color.White
    Public Property PressedColour As Color = Color.FromArgb(245, 245, 245)
    Public Property ProgressColour As Color = Color.FromArgb(0, 191, 255)
    Private hovered, pressed As Boolean

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(If(pressed, PressedColour, If(hovered, HoverColour, BaseColour)))
        e.Graphics.DrawRectangle(New Pen(BorderColour), 0, 0, Width - 1, Height - 1)
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, FontColour, Color.Gainsboro), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        hovered = True
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        hovered = False
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        pressed = True
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        pressed = False
        MyBase.OnMouseUp(e)
    End Sub
End Class

Public Class HuraComboBox
    Inherits ComboBox

    Public Enum ColorSchemes
        Dark
    End Enum

    Public Property AccentColor As Color = Color.FromArgb(180, 180, 180)
    Public Property ColorScheme As ColorSchemes = ColorSchemes.Dark

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        Dim selected As Boolean = (e.State And DrawItemState.Selected) = DrawItemState.Selected
        e.Graphics.FillRectangle(New SolidBrush(If(selected, AccentColor, Color.FromArgb(45, 47, 49))), e.Bounds)
        If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
End Class

Public Class HuraAlertBox
    Inherits Control

    Public Enum Style
        Simple
    End Enum

    Public Property AlertStyle As Style = Style.Simple

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(Color.White)
        e.Graphics.DrawRectangle(Pens.Silver, 0, 0, Width - 1, Height - 1)
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(10, 0, Width - 20, Height), Color.Gray, TextFormatFlags.VerticalCenter)
    End Sub
End Class

Public Class HuraCheckBox
    Inherits CheckBox

    Public Property BaseColour As Color = Color.White
    Public Property BorderColour As Color = Color.FromArgb(180, 180, 180)
    Public Property CheckedColour As Color = Color.FromArgb(0, 170, 220)
    Public Property FontColour As Color = Color.FromArgb(150, 150, 150)

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BaseColour)
        e.Graphics.DrawRectangle(New Pen(BorderColour), 0, 3, 15, 15)
        If Checked Then e.Graphics.FillRectangle(New SolidBrush(CheckedColour), 3, 6, 10, 10)
        TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(20, 0, Width - 20, Height), FontColour, TextFormatFlags.VerticalCenter)
    End Sub
End Class

Public Class HuraGroupBox
    Inherits ContainerControl

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        e.Graphics.DrawRectangle(Pens.Silver, 0, 0, Width - 1, Height - 1)
    End Sub
End Class

Public Class HuraTextBox
    Inherits Control

    Public Enum Styles
        Normal
    End Enum

    Private ReadOnly Box As New TextBox With {.BorderStyle = BorderStyle.None}
    Public Property BorderColour As Color = Color.FromArgb(180, 180, 180)
    Public Property Style As Styles = Styles.Normal

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Controls.Add(Box)
    End Sub

    Public Property BackgroundColour As Color
        Get
            Return Box.BackColor
        End Get
        Set(value As Color)
            Box.BackColor = value
        End Set
    End Property

    Public Property TextColour As Color
        Get
            Return Box.ForeColor
        End Get
        Set(value As Color)
            Box.ForeColor = value
        End Set
    End Property

    Public Overrides Property Text As String
        Get
            Return Box.Text
        End Get
        Set(value As String)
            Box.Text = value
        End Set
    End Property

    Public Property MaxLength As Integer
        Get
            Return Box.MaxLength
        End Get
        Set(value As Integer)
            Box.MaxLength = value
        End Set
    End Property

    Public Property Multiline As Boolean
        Get
            Return Box.Multiline
        End Get
        Set(value As Boolean)
            Box.Multiline = value
            Box.ScrollBars = If(value, ScrollBars.Vertical, ScrollBars.None)
        End Set
    End Property

    Public Property [ReadOnly] As Boolean
        Get
            Return Box.ReadOnly
        End Get
        Set(value As Boolean)
            Box.ReadOnly = value
        End Set
    End Property

    Public Property TextAlign As HorizontalAlignment
        Get
            Return Box.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            Box.TextAlign = value
        End Set
    End Property

    Public Property UseSystemPasswordChar As Boolean
        Get
            Return Box.UseSystemPasswordChar
        End Get
        Set(value As Boolean)
            Box.UseSystemPasswordChar = value
        End Set
    End Property

    ' The text box sits inside the border: centred when it holds one line, filling it otherwise.
    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        MyBase.OnLayout(e)
        Box.SetBounds(5, If(Multiline, 5, (Height - Box.Height) \ 2), Width - 10, If(Multiline, Height - 10, Box.Height))
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackgroundColour)
        e.Graphics.DrawRectangle(New Pen(BorderColour), 0, 0, Width - 1, Height - 1)
    End Sub
End Class
