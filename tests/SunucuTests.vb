Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Mono.Data.Sqlite

' "Oluştur" from SQL Server and the settings' server check, against the SQL Server stand-in,
' started on a free port with a database made here.
Public Class SunucuTests
    Implements IDisposable
    ''' <summary>
    ''' The server process; xunit makes a new instance for each test and disposes it afterwards, so
    ''' each test gets its own server and folder.
    ''' </summary>
    Private ReadOnly sunucu As Process

    Sub New()
        Dim klasor As String = Ortam.YeniKlasor()
        ' The urun table has a repeated barcode, a blank barcode and a NULL price, so the load's
        ' handling of bad rows is exercised.
        Using baglanti As New SqliteConnection("Data Source=" & Path.Combine(klasor, "magaza.db"))
            baglanti.Open()
            Using komut As New SqliteCommand("create table urun(bar text, ad text, fiyat real, adet int);" &
                                             "insert into urun values ('8690000000017', 'ELMA KIRMIZI', 12.5, 3), ('8690000000024', 'ARMUT', NULL, 7), ('8690000000017', 'AYVA', 1, 1), ('', 'BOS', 1, 1)", baglanti)
                komut.ExecuteNonQuery()
            End Using
        End Using
        ' Port 0 lets the system choose a free port; the listener is stopped at once so the server
        ' process can bind to that port.
        Dim dinleyici As New TcpListener(IPAddress.Loopback, 0)
        dinleyici.Start()
        Dim port As Integer = DirectCast(dinleyici.LocalEndpoint, IPEndPoint).Port
        dinleyici.Stop()
        ' The arguments are the port, the user, the password and the folder that holds the
        ' database.
        sunucu = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} sayim gizli ""{2}""", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServerStandIn.exe"), port, klasor)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server writes its first line, and only then goes on to connect.
        sunucu.StandardOutput.ReadLine()
        ' Loads the settings first, then points the online fields at this server.
        dosya_oku()
        x_onlineCalis = True
        x_sunucu = "127.0.0.1," & port
        x_kadi = "sayim"
        x_sifre = "gizli"
        x_vt = "magaza"
        x_tablo = "urun"
        x_barkod = "bar"
        x_adi = "ad"
        x_fiyati = "fiyat"
        x_adet = "adet"
        ' These widths cut each column: with x_adi_uz 5, "ELMA KIRMIZI" arrives as "ELMA ", and
        ' with x_f1_uz 6 the price arrives as "12.5".
        x_bar_uz = 13
        x_adi_uz = 5
        x_f1_uz = 6
        x_adet_uz = 3
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        sunucu.Kill()
        sunucu.Dispose()
    End Sub

    <Fact>
    Sub TableRowsLandInStokWithTheConfiguredWidths()
        Assert.True(onlineVeriAl(New Label))
        Dim tablo As New DataTable()
        Assert.Equal(1, tablo_al("select barkod,kodu,fiyati,adet,fiyati2,article from stok order by barkod", tablo))
        Assert.Equal(2, tablo.Rows.Count)
        ' Only the first 8690000000017 row is kept and AYVA is reported as a repeat; the
        ' blank-barcode row gives neither a row nor a message, and the NULL price arrives as "".
        Assert.Equal({"8690000000017", "ELMA ", "12.5", "3", "", ""}, tablo.Rows(0).ItemArray.Select(Function(d) CStr(d)))
        Assert.Equal({"8690000000024", "ARMUT", "", "7", "", ""}, tablo.Rows(1).ItemArray.Select(Function(d) CStr(d)))
        Assert.Equal("Bağlandı" & vbCrLf & "2 . satırda hatalı kayıt var.( Buyuk olasılıkla tekrar eden barkod (8690000000017))" & vbCrLf, veriAlSonucBilgisi)
    End Sub

    <Fact>
    Sub WrongPasswordIsNotConnected()
        ' Only the password changes, so the failure comes at login.
        x_sifre = "yanlis"
        Assert.False(onlineVeriAl(New Label))
        Assert.StartsWith("Bağlanamadı ...", veriAlSonucBilgisi)
    End Sub

    <Fact>
    Sub LoadThatFailsIsToldAndTheWarningHidden()
        ' The database file is kept (No) but does not open.
        File.WriteAllText(veri_yolu, "not a database")
        ' Writes the current module settings, online fields included, so that Form1's load reads
        ' these values back instead of defaults.
        ayar_yaz()
        Using f As New Form1, kutular As New Kutular(DialogResult.No)
            f.Show()
            f.Button2.PerformClick()
            ' Uyari is hidden again after the failed load.
            Assert.False(f.Uyari.Visible)
            Assert.StartsWith("Veriler Alınamadı", kutular.Mesajlar.Last())
        End Using
    End Sub

    ''' <summary>
    ''' Opens the settings, unlocks them with the current password, presses Button6 on TabPage6 and
    ''' returns the text of each box shown.
    ''' </summary>
    Private Function Kontrol() As List(Of String)
        Using f As New sayim_ayar, kutular As New Kutular()
            f.Show()
            f.TextBox14.Text = sifre
            f.Button4.PerformClick()
            f.TabControl1.SelectedTab = f.TabPage6
            f.Button6.PerformClick()
            Return kutular.Mesajlar
        End Using
    End Function

    <Fact>
    Sub ServerCheckSaysWhichStepFails()
        Assert.Equal({"Bilgiler doğrulandı"}, Kontrol())

        ' With a missing table, the first box says the details were not verified and the second
        ' names the table as the step that failed.
        x_tablo = "yok"
        Dim mesajlar As List(Of String) = Kontrol()
        Assert.Equal(2, mesajlar.Count)
        Assert.StartsWith("Bilgiler doğrulanmadı", mesajlar(0))
        Assert.StartsWith("tablo adı yanlış yada kullanıcı yetkisi yok", mesajlar(1))

        x_tablo = "urun"
        ' With a wrong password, the second box names the server and login step instead.
        x_sifre = "yanlis"
        mesajlar = Kontrol()
        Assert.Equal(2, mesajlar.Count)
        Assert.StartsWith("Sunucu  , kullanıcı adı , şifre yanlış yada erişilemiyor", mesajlar(1))
    End Sub
End Class
