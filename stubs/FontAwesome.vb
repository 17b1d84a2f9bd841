' Stand-in for the FontAwesome.Sharp icon library, which no package registry here serves. No
' icon font is to be had, so an icon is drawn as a plain mark in its colour.
Namespace FontAwesome.Sharp

    ''' <summary>The icon's code point; the designers cast numbers to it.</summary>
    Public Enum IconChar
        None = 0
    End Enum

    ''' <summary>A picture box that draws its icon in IconColor and repaints when that changes.</summary>
    Public Class IconPictureBox
        Inherits PictureBox

        Public Property IconChar As IconChar
        Public Property IconSize As Integer
        Private renk As Color

        Public Property IconColor As Color
            Get
                Return renk
            End Get
            Set(value As Color)
                renk = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using firca As New SolidBrush(renk)
                Dim boy = Math.Min(IconSize, Math.Min(Width, Height)) - 4
                e.Graphics.FillEllipse(firca, (Width - boy) \ 2, (Height - boy) \ 2, boy, boy)
            End Using
        End Sub
    End Class

End Namespace
