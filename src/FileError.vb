''' <summary>
''' Declares an empty public class with no members beyond those inherited from Object.
''' </summary>
Public Class FileError

End Class
