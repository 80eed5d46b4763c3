' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OleDb.4.0), which Mono does not have:
' the System.Data.OleDb members that the forms call, handing on to SQLite through Mono.Data.Sqlite.
' kayit.mdb and yedek.mdb are SQLite files made from src/kayit.sql.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly baglantiCumlesi As String
        Friend Sqlite As SqliteConnection
        Friend ReadOnly AcikOkuyucular As New List(Of SqliteDataReader)

        Public Sub New(connectionString As String)
            baglantiCumlesi = connectionString
        End Sub

        Public Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim ayrinti As New Common.DbConnectionStringBuilder With {.ConnectionString = baglantiCumlesi}
            ' Jet resolves a relative Data Source against the current directory when it opens.
            Dim yeni As New SqliteConnection("Data Source=" & IO.Path.GetFullPath(CStr(ayrinti("Data Source"))) & ";FailIfMissing=True")
            yeni.Open()
            Sqlite = yeni
        End Sub

        ' Ends the readers that the forms leave open, so that the file is not kept locked.
        Public Sub Close()
            For Each okuyucu In AcikOkuyucular
                okuyucu.Close()
            Next
            AcikOkuyucular.Clear()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Degerler As New List(Of Object)

        ' OLE DB binds parameters by position: the name is not used.
        Public Sub AddWithValue(parameterName As String, value As Object)
            Degerler.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly sorgu As String
        Private ReadOnly baglanti As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            sorgu = cmdText
            baglanti = connection
        End Sub

        Friend Function SqliteKomutu() As SqliteCommand
            ' Jet's "delete * from" is SQLite's "delete from".
            Dim komut As New SqliteCommand(Text.RegularExpressions.Regex.Replace(sorgu, "delete\s*\*\s*from", "delete from ", Text.RegularExpressions.RegexOptions.IgnoreCase), baglanti.Sqlite)
            For Each deger In Parameters.Degerler
                komut.Parameters.Add(New SqliteParameter With {.Value = deger})
            Next
            Return komut
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim okuyucu = SqliteKomutu().ExecuteReader()
            baglanti.AcikOkuyucular.Add(okuyucu)
            Return New OleDbDataReader(okuyucu)
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return SqliteKomutu().ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly okuyucu As SqliteDataReader

        Friend Sub New(sqliteOkuyucu As SqliteDataReader)
            okuyucu = sqliteOkuyucu
        End Sub

        Public Function Read() As Boolean
            Return okuyucu.Read()
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return okuyucu(name)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly komut As OleDbCommand

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            komut = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(komut.SqliteKomutu()).Fill(dataTable)
        End Function
    End Class
End Namespace
