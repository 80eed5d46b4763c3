''' <summary>
''' Button1 opens the default Form8 instance; the form holds no other code.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form8.Show()
    End Sub
End Class
