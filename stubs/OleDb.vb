' Stand-in for the Microsoft Jet 4.0 OLE DB provider (System.Data.OleDb), which exists only on
' Windows and throws NotImplementedException under Mono. It keeps the members the program calls
' and hands the SQL to SQLite through Mono.Data.Sqlite. The database file named by Data Source is
' built from the SQL script beside it (same name, .sql) when it does not exist yet.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly dosya As String
        Friend baglanti As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim m As Match = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase)
            Dim klasor As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
            If klasor Is Nothing Then klasor = AppDomain.CurrentDomain.BaseDirectory
            dosya = m.Groups(1).Value.Replace("|DataDirectory|", CStr(klasor).TrimEnd("\"c, "/"c) & "\")
            dosya = dosya.Replace("\"c, Path.DirectorySeparatorChar)
        End Sub

        Public Sub Open()
            If baglanti IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim yeni As Boolean = Not File.Exists(dosya)
            ' Like OleDb, a connection whose Open fails stays closed.
            Dim acilan As New SqliteConnection("Data Source=" & dosya)
            acilan.Open()
            baglanti = acilan
            If yeni Then
                Using k As SqliteCommand = baglanti.CreateCommand()
                    k.CommandText = File.ReadAllText(Path.ChangeExtension(dosya, ".sql"))
                    k.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If baglanti Is Nothing Then Return
            baglanti.Dispose()
            baglanti = Nothing
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly degerler As New List(Of Object)

        ''' <summary>OLE DB binds by position to the ? markers; the name is not used.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            degerler.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Private ReadOnly sql As String
        Private ReadOnly bag As OleDbConnection
        Private komut As SqliteCommand
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            sql = cmdText
            bag = connection
        End Sub

        Private Function Hazirla() As SqliteCommand
            If bag Is Nothing OrElse bag.baglanti Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            komut = bag.baglanti.CreateCommand()
            ' Jet accepts "DELETE * FROM"; SQLite wants "DELETE FROM".
            komut.CommandText = Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM", "DELETE FROM", RegexOptions.IgnoreCase)
            For Each deger As Object In Parameters.degerler
                komut.Parameters.Add(New SqliteParameter() With {.Value = deger})
            Next
            Return komut
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Hazirla().ExecuteReader())
        End Function

        Public Function ExecuteScalar() As Object
            Return Hazirla().ExecuteScalar()
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Hazirla().ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If komut IsNot Nothing Then komut.Dispose()
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly okuyucu As SqliteDataReader
        Private satirVar As Boolean

        Friend Sub New(ByVal reader As SqliteDataReader)
            okuyucu = reader
        End Sub

        Public Function Read() As Boolean
            satirVar = okuyucu.Read()
            Return satirVar
        End Function

        ''' <summary>Like Jet, reading a column without a current row throws.</summary>
        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                If Not satirVar Then Throw New InvalidOperationException("No data exists for the row/column.")
                Return okuyucu.GetValue(ordinal)
            End Get
        End Property
    End Class
End Namespace
