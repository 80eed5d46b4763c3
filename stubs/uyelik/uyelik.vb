' Stand-in for the membership (licence) server behind http://www.uyelik.example/baglanti.php and
' http://www.orders.example/baglanti.php. The program reaches it as its HTTP proxy
' (http_proxy=http://127.0.0.1:PORT), listening on 127.0.0.1 only. It always refuses: every
' request (uyegiris, duzelt, uyecikis) is answered 0, "no membership found".
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Module uyelik
    Sub Main(args As String())
        Dim dinleyici As New TcpListener(IPAddress.Loopback, If(args.Length > 0, CInt(args(0)), 18080))
        dinleyici.Start()
        Do
            Using istemci = dinleyici.AcceptTcpClient(), akis = istemci.GetStream()
                Dim okuyucu As New StreamReader(akis)
                Console.WriteLine(okuyucu.ReadLine())
                Do While okuyucu.ReadLine() <> ""
                Loop
                Dim cevap = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf & "Content-Length: 1" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & "0")
                akis.Write(cevap, 0, cevap.Length)
                Console.Out.Flush()
            End Using
        Loop
    End Sub
End Module
