''' <summary>
''' Button1 ends the whole program with End; TextBox2 is where the tests read the machine's IP
''' address.
''' </summary>
Public Class portdinle

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub
End Class
