''' <summary>
''' An empty form that the main window shows as its market page.
''' </summary>
Public Class marketmenu
End Class
