''' <summary>
''' Form class with no members in this file; both Form4's btn1 and its ÜrünKategori menu item open
''' it.
''' </summary>
Public Class frmkategori

End Class
