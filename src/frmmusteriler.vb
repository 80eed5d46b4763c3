''' <summary>
''' Form class with no members in this file; both Form4's Button6 and its MüşteriHareketleri menu
''' item open it.
''' </summary>
Public Class frmmusteriler

End Class
