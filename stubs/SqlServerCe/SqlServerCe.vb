' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which is Windows-only and not to be had
' here. Only the members that TxttoSdf calls; the work is handed on to SQLite through Mono.Data.Sqlite.
' The connection string's "Data Source" is the database file; its other keys are let pass.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeEngine
        Private ReadOnly dosya As String

        Public Sub New(ByVal connectionString As String)
            dosya = SqlCeConnection.VeriKaynagi(connectionString)
        End Sub

        ' Makes the empty database file; fails when its folder does not exist.
        Public Sub CreateDatabase()
            SqliteConnection.CreateFile(dosya)
        End Sub
    End Class

    Public Class SqlCeConnection
        Friend ReadOnly Baglanti As New SqliteConnection()
        Public Property ConnectionString As String

        Friend Shared Function VeriKaynagi(ByVal connectionString As String) As String
            Dim olusturucu As New DbConnectionStringBuilder()
            olusturucu.ConnectionString = connectionString
            Return CStr(olusturucu("Data Source"))
        End Function

        Public ReadOnly Property State As ConnectionState
            Get
                Return Baglanti.State
            End Get
        End Property

        ' Like the real engine, opening a database file that does not exist fails.
        Public Sub Open()
            Dim olusturucu As New SqliteConnectionStringBuilder()
            olusturucu.DataSource = VeriKaynagi(ConnectionString)
            olusturucu.FailIfMissing = True
            Baglanti.ConnectionString = olusturucu.ConnectionString
            Baglanti.Open()
        End Sub

        Public Sub Close()
            Baglanti.Close()
        End Sub

        Public Function CreateCommand() As SqlCeCommand
            Return New SqlCeCommand(Nothing, Me)
        End Function
    End Class

    Public Class SqlCeCommand
        Public Property Connection As SqlCeConnection
        Public Property CommandText As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Friend Function SqliteKomutu() As SqliteCommand
            Return New SqliteCommand(CommandText, Connection.Baglanti)
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using komut As SqliteCommand = SqliteKomutu()
                Return komut.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Public Property SelectCommand As SqlCeCommand

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using komut As SqliteCommand = SelectCommand.SqliteKomutu()
                Using adaptor As New SqliteDataAdapter(komut)
                    Return adaptor.Fill(dataTable)
                End Using
            End Using
        End Function
    End Class

End Namespace
