' Part of the control library stand-ins: the corner rounding that both elipse components do.
Imports System.Drawing.Drawing2D

Friend Module Koseler

    ''' <summary>Clips the control to a rectangle with rounded corners, again whenever it is resized.</summary>
    Friend Sub Yuvarla(hedef As Control, yaricap As Integer)
        Dim uygula = Sub()
                         Dim r = yaricap * 2
                         Using yol As New GraphicsPath()
                             yol.AddArc(0, 0, r, r, 180, 90)
                             yol.AddArc(hedef.Width - r, 0, r, r, 270, 90)
                             yol.AddArc(hedef.Width - r, hedef.Height - r, r, r, 0, 90)
                             yol.AddArc(0, hedef.Height - r, r, r, 90, 90)
                             yol.CloseFigure()
                             hedef.Region = New Region(yol)
                         End Using
                     End Sub
        AddHandler hedef.SizeChanged, Sub(s, e) uygula()
        uygula()
    End Sub

End Module
