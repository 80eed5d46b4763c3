''' <summary>
''' Form class with no members in this file; the kurye form's Button2 opens it with the selected
''' courier's details.
''' </summary>
Public Class kuryegecmis

End Class
