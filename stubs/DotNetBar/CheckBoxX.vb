' Stand-in for DevComponents DotNetBar: a CheckBox whose TextColor is its text colour.
Namespace DevComponents.DotNetBar.Controls

    Public Class CheckBoxX
        Inherits CheckBox

        Public Property Style As eDotNetBarStyle
        Public ReadOnly Property BackgroundStyle As New ElementStyle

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
