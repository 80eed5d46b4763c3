''' <summary>
''' Form class with no members in this file; Form4's GenelAyarlar menu item opens it.
''' </summary>
Public Class frmayarlar

End Class
