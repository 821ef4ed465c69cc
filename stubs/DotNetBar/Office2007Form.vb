' Stand-in for DevComponents DotNetBar: the window base class of MobiText's forms.
Namespace DevComponents.DotNetBar

    Public Class Office2007Form
        Inherits Form

        Public Property EnableGlass As Boolean = True
    End Class

End Namespace
