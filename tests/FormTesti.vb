Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works in a fresh folder with a fresh kayit.mdb made from src/kayit.sql, and drives
''' the program's own default form instances (My.Forms).
''' </summary>
Public MustInherit Class FormTesti
    Implements IDisposable

    Friend ReadOnly Forms As paketsiparis_by_galrario.My.MyProject.MyForms = paketsiparis_by_galrario.My.MyProject.Forms
    Protected ReadOnly Klasor As String = Path.Combine(Path.GetTempPath(), "paketsiparis-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Directory.CreateDirectory(Klasor)
        Environment.CurrentDirectory = Klasor
        Sql(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/kayit.sql")))
    End Sub

    ''' <summary>Runs SQL on this test's kayit.mdb (or another file) and returns the first value.</summary>
    Protected Shared Function Sql(komutMetni As String, Optional dosya As String = "kayit.mdb") As Object
        Using baglanti As New SqliteConnection("Data Source=" & dosya), komut = baglanti.CreateCommand()
            baglanti.Open()
            komut.CommandText = komutMetni
            Return komut.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Lets the forms' timers and painting run until kosul holds or the time is up.</summary>
    Protected Shared Sub Bekle(milisaniye As Integer, Optional kosul As Func(Of Boolean) = Nothing)
        Dim bitis = DateTime.Now.AddMilliseconds(milisaniye)
        Do While DateTime.Now < bitis AndAlso (kosul Is Nothing OrElse Not kosul())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Runs eylem, answers the first message box it shows with cevap and returns its text.</summary>
    Protected Shared Function Cevapla(eylem As Action, Optional cevap As DialogResult = DialogResult.OK) As String
        Dim mesaj As String = Nothing
        Using zamanlayici As New Timer With {.Interval = 50}
            AddHandler zamanlayici.Tick,
                Sub()
                    For Each kutu As Form In Application.OpenForms
                        If kutu.GetType().Name = "MessageBoxForm" Then
                            mesaj = kutu.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(kutu)
                            zamanlayici.Stop()
                            kutu.DialogResult = cevap
                            Exit For
                        End If
                    Next
                End Sub
            zamanlayici.Start()
            eylem()
        End Using
        Return mesaj
    End Function

    ''' <summary>Raises a control's protected event method, as a click or key press by the user would.</summary>
    Protected Shared Sub Olay(kontrol As Control, yontem As String, e As EventArgs)
        kontrol.GetType().GetMethod(yontem, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrol, {e})
    End Sub

    ''' <summary>Disposes every form instance the test used; closing Form7 or Form4 would end the process.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each ozellik In Forms.GetType().GetProperties()
            ozellik.SetValue(Forms, Nothing)
        Next
        Environment.CurrentDirectory = Path.GetTempPath()
    End Sub
End Class
