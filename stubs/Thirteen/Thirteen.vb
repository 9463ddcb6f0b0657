' Stand-in for the "Thirteen" themed Windows Forms controls, which can't be had here. Each keeps only
' the members the program calls (AccentColor, ColorScheme and its ColorSchemes) on the plain control it
' stands for: setting ColorScheme recolours the control, dark or light.
Friend Module Thirteen
    Friend Sub Recolour(C As Control, Dark As Boolean, DarkShade As Integer, LightShade As Integer)
        Dim Shade As Integer = If(Dark, DarkShade, LightShade)
        C.BackColor = Color.FromArgb(Shade, Shade, Shade)
        C.ForeColor = If(Dark, Color.White, Color.Black)
    End Sub
End Module

''' <summary>Fills the borderless window, draws its Text as the title and moves the window when the title is dragged.</summary>
Public Class ThirteenForm
    Inherits ContainerControl
    Public Enum ColorSchemes
        Light
        Dark
    End Enum
    Private Scheme As ColorSchemes
    Private Grip As Point
    Public Property AccentColor As Color = Color.DodgerBlue

    Public Property ColorScheme As ColorSchemes
        Get
            Return Scheme
        End Get
        Set(value As ColorSchemes)
            Scheme = value
            Recolour(Me, value = ColorSchemes.Dark, 50, 240)
        End Set
    End Property

    Public Sub New()
        Dock = DockStyle.Fill
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.FillRectangle(New SolidBrush(AccentColor), 0, 0, Width, 3)
        TextRenderer.DrawText(e.Graphics, Text, Font, New Point(10, 12), ForeColor)
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Grip = e.Location
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If e.Button = MouseButtons.Left AndAlso Grip.Y < 36 Then FindForm.Location += New Size(e.X - Grip.X, e.Y - Grip.Y)
    End Sub
End Class

''' <summary>Minimises (left half) or closes (right half) the window it sits on.</summary>
Public Class ThirteenControlBox
    Inherits Control
    Public Enum ColorSchemes
        Light
        Dark
    End Enum
    Private Scheme As ColorSchemes

    Public Property ColorScheme As ColorSchemes
        Get
            Return Scheme
        End Get
        Set(value As ColorSchemes)
            Scheme = value
            Recolour(Me, value = ColorSchemes.Dark, 50, 240)
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        TextRenderer.DrawText(e.Graphics, "_     X", Font, ClientRectangle, ForeColor)
    End Sub

    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        If e.X < Width \ 2 Then FindForm.WindowState = FormWindowState.Minimized Else FindForm.Close()
    End Sub
End Class

''' <summary>Draws its tabs itself, the selected one in AccentColor; ColorScheme recolours its tab pages too.</summary>
Public Class ThirteenTabControl
    Inherits TabControl
    Public Enum ColorSchemes
        Light
        Dark
    End Enum
    Private Scheme As ColorSchemes
    Public Property AccentColor As Color = Color.DodgerBlue

    Public Property ColorScheme As ColorSchemes
        Get
            Return Scheme
        End Get
        Set(value As ColorSchemes)
            Scheme = value
            Recolour(Me, value = ColorSchemes.Dark, 50, 240)
            For Each Page As TabPage In TabPages
                Recolour(Page, value = ColorSchemes.Dark, 35, 255)
            Next
            Invalidate()
        End Set
    End Property

    Public Sub New()
        DrawMode = TabDrawMode.OwnerDrawFixed
    End Sub

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        Dim Page As TabPage = TabPages(e.Index)
        e.Graphics.FillRectangle(New SolidBrush(If(e.Index = SelectedIndex, AccentColor, Page.BackColor)), e.Bounds)
        TextRenderer.DrawText(e.Graphics, Page.Text, Font, e.Bounds, ForeColor)
    End Sub
End Class

''' <summary>A flat button whose border and pointer-over colour is AccentColor.</summary>
Public Class ThirteenButton
    Inherits Button
    Public Enum ColorSchemes
        Light
        Dark
    End Enum
    Private Scheme As ColorSchemes

    Public Property AccentColor As Color
        Get
            Return FlatAppearance.BorderColor
        End Get
        Set(value As Color)
            FlatAppearance.BorderColor = value
            FlatAppearance.MouseOverBackColor = value
        End Set
    End Property

    Public Property ColorScheme As ColorSchemes
        Get
            Return Scheme
        End Get
        Set(value As ColorSchemes)
            Scheme = value
            Recolour(Me, value = ColorSchemes.Dark, 50, 240)
        End Set
    End Property

    Public Sub New()
        FlatStyle = FlatStyle.Flat
        AccentColor = Color.DodgerBlue
    End Sub
End Class

''' <summary>The second button style: the same flat button.</summary>
Public Class ThirteenButton2
    Inherits ThirteenButton
End Class

Public Class ThirteenTextBox
    Inherits TextBox
    Public Enum ColorSchemes
        Light
        Dark
    End Enum
    Private Scheme As ColorSchemes

    Public Property ColorScheme As ColorSchemes
        Get
            Return Scheme
        End Get
        Set(value As ColorSchemes)
            Scheme = value
            Recolour(Me, value = ColorSchemes.Dark, 35, 255)
        End Set
    End Property
End Class

''' <summary>The second text box style: the same text box.</summary>
Public Class ThirteenTextBox2
    Inherits ThirteenTextBox
End Class
