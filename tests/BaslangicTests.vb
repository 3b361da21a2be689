Imports System.IO

''' <summary>
''' Runs the built program as a separate mono process, then checks a second start inside the test
''' process against the file that the first start wrote.
''' </summary>
Public Class BaslangicTests
    Private Const Ayar As String = "c:\pssv461.dll"

    ' The program itself is started: My.MyApplication opens Form1, whose load writes the defaults.
    <Fact>
    Sub StartWritesTheDefaultSettingsAndReadsAPresentFile()
        Dim klasor As String = Ortam.YeniKlasor()
        ' The working folder is the new folder, so the program's settings file lands there.
        Dim bilgi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TxttoSdf.exe") & """") With {.WorkingDirectory = klasor, .UseShellExecute = False}
        Dim satirlar As String() = {}
        Using program As Process = Process.Start(bilgi)
            Try
                Dim sure As Stopwatch = Stopwatch.StartNew()
                ' Polls every 200 ms for up to a minute until all 97 lines are present; an
                ' IOException raised while the program is still writing is ignored and the read is
                ' retried.
                While satirlar.Length < 97 AndAlso sure.ElapsedMilliseconds < 60000
                    Threading.Thread.Sleep(200)
                    Try
                        If File.Exists(Ayar) Then satirlar = File.ReadAllLines(Ayar)
                    Catch ex As IOException
                    End Try
                End While
                ' The program must still be running, so start-up did not end early; it is killed
                ' either way in the Finally block.
                Assert.False(program.HasExited)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
        Assert.Equal(97, satirlar.Length)
        Assert.Equal({"True", ";", "13", "4", "True", ";", "0", "13"}, satirlar.Take(8))
        Assert.Equal("c:\pssdatav4sql3.sdf", satirlar(25))
        Assert.Equal("00000", satirlar(43))
        Assert.Equal("True", satirlar(96))

        ' Changes chosen fields so the second start can be seen to read the present file rather
        ' than rewrite the defaults.
        satirlar(2) = "20"
        satirlar(25) = "stok.sdf"
        satirlar(43) = "4321"
        satirlar(69) = "127.0.0.1,1433"
        satirlar(96) = "False"
        File.WriteAllLines(Ayar, satirlar)
        ' Showing a Form1 runs its load, which reads the present file into the module variables.
        Using f As New Form1
            f.Show()
        End Using
        Assert.Equal(20, cikti_barkod_uzunluk)
        Assert.Equal("stok.sdf", veri_yolu)
        Assert.Equal("4321", sifre)
        Assert.Equal("127.0.0.1,1433", x_sunucu)
        Assert.False(sadeceBarkodAl)
    End Sub
End Class
