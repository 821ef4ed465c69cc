''' <summary>
''' Declares calculator as a public class with no members or behaviour.
''' </summary>
Public Class calculator

End Class
