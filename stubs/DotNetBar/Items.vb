' Stand-in for DevComponents DotNetBar: the items that a MetroTilePanel shows, their style
' object and the enums that MobiText's designers set.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
    End Enum

    ''' <summary>
    ''' Only Metro is defined in this stub, while DotNetBar's eDotNetBarStyle also has other styles
    ''' such as Office2007.
    ''' </summary>
    Public Enum eDotNetBarStyle
        Metro
    End Enum

    Public Enum eMenuVisibility
        VisibleAlways
    End Enum

    Public Enum eImagePosition
        Top
    End Enum

    Public Enum eItemAlignment
        Far
    End Enum

    Public Enum eHorizontalItemsAlignment
        Center
    End Enum

    ''' <summary>
    ''' This stub lacks Near, which DotNetBar's eStyleTextAlignment also has.
    ''' </summary>
    Public Enum eStyleTextAlignment
        Center
        Far
    End Enum

    Public Enum eColorSchemePart
        None
    End Enum

    Public Enum eOrientation
        Vertical
    End Enum

    Public Class ElementStyle
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    Public Class BaseItem
        Private _enabled As Boolean = True
        ''' <summary>The control that shows this item in a MetroTilePanel, once it is built.</summary>
        Friend View As Control

        Public Event Click As EventHandler

        Public Property Name As String
        Public Property Image As Image

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If View IsNot Nothing Then View.Enabled = value
            End Set
        End Property

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ItemContainer
        Inherits BaseItem

        Public ReadOnly Property SubItems As New List(Of BaseItem)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public Property TitleText As String
        Public Property BeginGroup As Boolean
        Public Property MultiLine As Boolean
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Property Text As String
        Public Property ImagePosition As eImagePosition
        Public Property ItemAlignment As eItemAlignment
    End Class

    Public Class ControlContainerItem
        Inherits BaseItem

        Public Property Control As Control
        Public Property AllowItemResize As Boolean
        Public Property MenuVisibility As eMenuVisibility
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro

    Public Enum eMetroTileColor
        [Default]
        Amber
        Blue
        DarkCyan
        DarkGreen
        Orange
        Pink
        Purple
        Teal
    End Enum

    Public Class MetroTileItem
        Inherits BaseItem

        Public ReadOnly Property TileStyle As New ElementStyle
        Public Property TitleText As String
        Public Property TitleTextFont As Font
        Public Property Tooltip As String
        Public Property TileColor As eMetroTileColor
        Public Property SymbolColor As Color
    End Class

End Namespace
