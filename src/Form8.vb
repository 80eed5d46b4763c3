' Loads the text from another form's TextBox5, builds a Google Maps search address from it, and
' shows that page in the embedded browser with script error dialogs turned off.
Imports System.Text

Public Class Form8
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The text is read from Form1's default instance once, when this form loads.
        TextBox1.Text = Form1.TextBox5.Text
        Dim query As String = TextBox1.Text
        Try
            Dim sb As New StringBuilder()
            sb.Append("https://maps.google.com/maps?q=")
            ' With empty input, the browser opens the bare maps?q= address with no search term.
            If TextBox1.Text <> "" Then
                ' For example, Ankara is sent as maps?q=Ankara,+ and Gül Sk. 3 as maps?q=G%C3%BCl%20Sk.%203,+.
                sb.Append(Uri.EscapeDataString(query) + ",+")
            End If
            ' If building the address or navigating throws, the user sees the message box below
            ' instead.
            WebBrowser1.Navigate(sb.ToString())
        Catch ex As Exception
            MsgBox("Herhangi bir sonuca ulaşılamadı.")
        End Try

        WebBrowser1.ScriptErrorsSuppressed = True
    End Sub

    ''' <summary>
    ''' Script errors stay suppressed after each page finishes loading.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBrowser1.ScriptErrorsSuppressed = True
    End Sub
End Class
