' Stand-in for the Bunifu WinForms control library, which no package registry here serves:
' only the members that the forms' designers set and their code calls, doing the controls'
' work simply.
Namespace Bunifu.Framework.UI

    ''' <summary>Rounds the corners of its target form.</summary>
    Public Class BunifuElipse
        Inherits Component

        Public Property ElipseRadius As Integer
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
                Koseler.Yuvarla(hedef, ElipseRadius)
            End Set
        End Property
    End Class

    ''' <summary>A text box with an icon beside it.</summary>
    Public Class BunifuTextbox
        Inherits TextBox

        Public Property Icon As Image
    End Class

    ''' <summary>A text box drawn with a line under it.</summary>
    Public Class BunifuMaterialTextbox
        Inherits TextBox

        Public Property HintForeColor As Color
        Public Property HintText As String
        Public Property isPassword As Boolean
        Public Property LineFocusedColor As Color
        Public Property LineIdleColor As Color
        Public Property LineMouseHoverColor As Color
        Public Property LineThickness As Integer
    End Class

    ''' <summary>A flat button that shows its ButtonText.</summary>
    Public Class BunifuFlatButton
        Inherits Button

        Public Property Activecolor As Color
        Public Property BorderRadius As Integer
        Public Property DisabledColor As Color
        Public Property Iconcolor As Color
        Public Property Iconimage As Image
        Public Property Iconimage_right As Image
        Public Property Iconimage_right_Selected As Image
        Public Property Iconimage_Selected As Image
        Public Property IconMarginLeft As Integer
        Public Property IconMarginRight As Integer
        Public Property IconRightVisible As Boolean
        Public Property IconRightZoom As Double
        Public Property IconVisible As Boolean
        Public Property IconZoom As Double
        Public Property IsTab As Boolean
        Public Property Normalcolor As Color
        Public Property OnHovercolor As Color
        Public Property OnHoverTextColor As Color
        Public Property selected As Boolean
        Public Property Textcolor As Color
        Public Property TextFont As Font

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

End Namespace
