''' <summary>
''' Form class with no members declared in this file.
''' </summary>
Public Class musteriayrinti

End Class
