''' <summary>
''' Declares an empty public class with no members.
''' </summary>
Public Class F9

End Class
