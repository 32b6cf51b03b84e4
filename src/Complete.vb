''' <summary>
''' Reports a finished job through its size, location, game ID and title boxes.
''' </summary>
Public Class Complete

End Class
