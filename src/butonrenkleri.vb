''' <summary>
''' Holds two shared, writable Color values that any code can read or reassign.
''' </summary>
Public Class butonrenkleri
    Public Shared renk1 As Color = Color.FromArgb(41, 197, 102)
    Public Shared renk2 As Color = Color.FromArgb(255, 255, 255)
End Class
