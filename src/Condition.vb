''' <summary>
''' Declares a public class with no members beyond those it inherits from Object.
''' </summary>
Public Class Condition

End Class
