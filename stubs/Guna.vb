' Stand-in for the Guna.UI WinForms control library, which no package registry here serves:
' only the members that the forms' designers set and their code calls, doing the controls'
' work simply.
Imports System.Drawing.Drawing2D

Namespace Guna.UI.WinForms

    Public Enum FormControlBoxType
        CloseBox
        MinimizeBox
    End Enum

    ''' <summary>Rounds the corners of its target form.</summary>
    Public Class GunaElipse
        Inherits Component

        Public Property Radius As Integer
        Private hedef As Control

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetControl As Control
            Get
                Return hedef
            End Get
            Set(value As Control)
                hedef = value
                Koseler.Yuvarla(hedef, Radius)
            End Set
        End Property
    End Class

    ''' <summary>Lets the user drag the form by its target control.</summary>
    Public Class GunaDragControl
        Inherits Component

        Private hedef As Control
        Private tutulan As Point

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetControl As Control
            Get
                Return hedef
            End Get
            Set(value As Control)
                hedef = value
                AddHandler hedef.MouseDown, Sub(s, e) tutulan = e.Location
                AddHandler hedef.MouseMove, AddressOf Surukle
            End Set
        End Property

        Private Sub Surukle(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                Dim form = hedef.FindForm()
                form.Location += New Size(e.X - tutulan.X, e.Y - tutulan.Y)
            End If
        End Sub
    End Class

    ''' <summary>Closes the form that it sits on, or minimises it; Click is raised first.</summary>
    Public Class GunaControlBox
        Inherits Control

        Public Property AnimationHoverSpeed As Single
        Public Property AnimationSpeed As Single
        Public Property ControlBoxType As FormControlBoxType
        Public Property IconColor As Color
        Public Property IconSize As Single
        Public Property OnHoverBackColor As Color
        Public Property OnHoverIconColor As Color
        Public Property OnPressedColor As Color

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim form = FindForm()
            If form Is Nothing OrElse form.IsDisposed Then Return
            If ControlBoxType = FormControlBoxType.MinimizeBox Then
                form.WindowState = FormWindowState.Minimized
            Else
                form.Close()
            End If
        End Sub

        ''' <summary>
        ''' Draws only a line or a cross in IconColor and ignores the hover and pressed colours,
        ''' whereas the Guna control box changes colour under the mouse.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using kalem As New Pen(IconColor, 2)
                Dim o = Height \ 2
                If ControlBoxType = FormControlBoxType.MinimizeBox Then
                    e.Graphics.DrawLine(kalem, 3, o, Width - 3, o)
                Else
                    e.Graphics.DrawLine(kalem, 3, 3, Width - 3, Height - 3)
                    e.Graphics.DrawLine(kalem, 3, Height - 3, Width - 3, 3)
                End If
            End Using
        End Sub
    End Class

    ''' <summary>A button painted with a two-colour gradient.</summary>
    Public Class GunaGradientButton
        Inherits Button

        Public Property AnimationHoverSpeed As Single
        Public Property AnimationSpeed As Single
        Public Property BaseColor1 As Color
        Public Property BaseColor2 As Color
        Public Property BorderColor As Color
        Public Property FocusedColor As Color
        Public Property ImageSize As Size
        Public Property OnHoverBaseColor1 As Color
        Public Property OnHoverBaseColor2 As Color
        Public Property OnHoverBorderColor As Color
        Public Property OnHoverForeColor As Color
        Public Property OnHoverImage As Image
        Public Property OnPressedColor As Color
        Public Shadows Property TextAlign As HorizontalAlignment

        ''' <summary>
        ''' Paints only the BaseColor1-to-BaseColor2 gradient and the text; the hover, pressed,
        ''' focus, border and image properties are kept but never drawn, whereas the Guna button
        ''' changes its look on hover and press.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using firca As New LinearGradientBrush(ClientRectangle, BaseColor1, BaseColor2, LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(firca, ClientRectangle)
            End Using
            Dim hiza = If(TextAlign = HorizontalAlignment.Left, TextFormatFlags.Left, If(TextAlign = HorizontalAlignment.Right, TextFormatFlags.Right, TextFormatFlags.HorizontalCenter))
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, hiza Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>A plain text box; its line colours are only kept.</summary>
    Public Class GunaLineTextBox
        Inherits TextBox

        Public Property FocusedLineColor As Color
        Public Property LineColor As Color
    End Class

End Namespace
