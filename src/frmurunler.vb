''' <summary>
''' Form class with no members in this file; Form4's Ürünler menu item opens it.
''' </summary>
Public Class frmurunler

End Class
