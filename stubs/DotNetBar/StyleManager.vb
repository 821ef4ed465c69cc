' Stand-in for DevComponents DotNetBar: the style manager keeps the values that the windows'
' theme code sets, so that they can be read back. DotNetBar's style engine is not rebuilt.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eStyle
        Metro
        Office2010Black
        Office2010Silver
        Office2010Blue
        Windows7Blue
        VisualStudio2010Blue
    End Enum

    Public Class StyleManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property ManagerColorTint As Color
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Class MetroColorGeneratorParameters
        Public ReadOnly CanvasColor As Color
        Public ReadOnly BaseColor As Color

        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Class

End Namespace
