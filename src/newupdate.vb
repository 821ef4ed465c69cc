''' <summary>
''' Declares the newupdate class, with no members or event handlers of its own.
''' </summary>
Public Class newupdate

End Class
