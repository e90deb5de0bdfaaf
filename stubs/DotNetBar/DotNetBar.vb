' Stand-in for the commercial DevComponents DotNetBar control library, which no package registry
' here serves. It holds only the members that src/ uses, as plain WinForms controls; the designer
' settings that change nothing on screen are plain properties.
Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property GradientAngle As Integer
    End Class

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
    End Class

    ''' <summary>A Panel that fills its background with Style.BackColor1.Color when that is set.</summary>
    Public Class PanelEx
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ItemStyle

        Public Overrides Property BackColor As Color
            Get
                Return If(Style.BackColor1.Color.IsEmpty, MyBase.BackColor, Style.BackColor1.Color)
            End Get
            Set(value As Color)
                MyBase.BackColor = value
            End Set
        End Property
    End Class

    ''' <summary>A Label whose TextAlignment (Near, Center, Far) aligns its text.</summary>
    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Private alignment As StringAlignment

        Public Property TextAlignment As StringAlignment
            Get
                Return alignment
            End Get
            Set(value As StringAlignment)
                alignment = value
                TextAlign = {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight}(value)
            End Set
        End Property
    End Class

    ''' <summary>A Button whose TextColor colours its text.</summary>
    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String
        Public Property SymbolSize As Single

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
        Public Property PreventEnterBeep As Boolean
    End Class

End Namespace
