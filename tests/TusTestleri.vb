''' <summary>
''' Checks key filtering: the copy box takes digits and backspace but rejects letters and commas,
''' while the phone box also lets a comma through yet rejects '+'. Reddeder raises OnKeyPress and
''' reports whether the handler set Handled.
''' </summary>
Public Class TusTestleri
    Inherits FormTesti

    Private Shared Function Reddeder(kutu As TextBox, tus As Char) As Boolean
        Dim e As New KeyPressEventArgs(tus)
        Olay(kutu, "OnKeyPress", e)
        Return e.Handled
    End Function

    <Fact>
    Public Sub KopyaVeTelefonKutulariFiltreninReddettiginiAlmaz()
        Dim kutu = Forms.Form11.txtyazdirkopya
        Assert.False(Reddeder(kutu, "3"c))
        Assert.False(Reddeder(kutu, ChrW(8)))
        Assert.True(Reddeder(kutu, "a"c))
        Assert.True(Reddeder(kutu, ","c))
        Dim telefon = Forms.kurye.TextBox2
        Assert.False(Reddeder(telefon, "5"c))
        Assert.False(Reddeder(telefon, ChrW(8)))
        Assert.False(Reddeder(telefon, ","c))
        Assert.True(Reddeder(telefon, "+"c))
    End Sub
End Class
