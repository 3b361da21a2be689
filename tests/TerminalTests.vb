Imports System.IO

' "Terminale Kopyala" through the rapi.dll stand-in, whose terminal storage is a folder.
Public Class TerminalTests
    ''' <summary>
    ''' RAPI_TERMINAL_DIR names the folder used as the terminal's storage; when that folder is
    ''' absent, the terminal counts as not connected.
    ''' </summary>
    Private Shared Function Kopyala(ByVal terminal As String) As Form1
        Environment.SetEnvironmentVariable("RAPI_TERMINAL_DIR", terminal)
        Dim f As New Form1
        f.Show()
        ' 10000 bytes in a repeating pattern give a database file large enough to show the
        ' progress bar reaching its end.
        File.WriteAllBytes(veri_yolu, Enumerable.Range(0, 10000).Select(Function(i) CByte(i Mod 251)).ToArray())
        ' The settings file goes into this folder on the terminal, while the database goes to the
        ' terminal's root.
        f.ComboBox1.Text = "\backup\"
        f.Button3.PerformClick()
        Return f
    End Function

    <Fact>
    Sub SettingsFileAndDatabaseArriveOnTheTerminal()
        Dim terminal As String = Path.Combine(Ortam.YeniKlasor(), "terminal")
        Directory.CreateDirectory(Path.Combine(terminal, "backup"))
        Using f As Form1 = Kopyala(terminal)
            Assert.Equal("Bağlandı" & vbCrLf &
                         "c:\pssv461.dll dosyası kopyalanıyor" & vbCrLf & "c:\pssv461.dll kopyalandı" & vbCrLf &
                         "c:\pssdatav4sql3.sdf dosyası kopyalanıyor" & vbCrLf & "c:\pssdatav4sql3.sdf kopyalandı" & vbCrLf, f.TextBox1.Text)
            ' dosya_adi is the local settings file, which must arrive byte for byte.
            Assert.Equal(File.ReadAllBytes(dosya_adi), File.ReadAllBytes(Path.Combine(terminal, "backup", "pssv461.dll")))
            Assert.Equal(File.ReadAllBytes(veri_yolu), File.ReadAllBytes(Path.Combine(terminal, "pssdatav4sql3.sdf")))
            ' The bar's maximum is the database file's size in bytes, and the bar ends full.
            Assert.Equal(10000, f.ProgressBar1.Maximum)
            Assert.Equal(10000, f.ProgressBar1.Value)
        End Using
    End Sub

    <Fact>
    Sub NoTerminalIsToldWithoutHanging()
        ' The terminal folder is never created here.
        Dim terminal As String = Path.Combine(Ortam.YeniKlasor(), "terminal")
        Using f As Form1 = Kopyala(terminal)
            ' Each step is still logged, ending in "kopyalanamadı", so the copy gives up instead
            ' of waiting.
            Assert.Equal("Bağlanamadı" & vbCrLf &
                         "c:\pssv461.dll dosyası kopyalanıyor" & vbCrLf & "c:\pssv461.dll kopyalanamadı" & vbCrLf &
                         "c:\pssdatav4sql3.sdf dosyası kopyalanıyor" & vbCrLf & "c:\pssdatav4sql3.sdf kopyalanamadı" & vbCrLf, f.TextBox1.Text)
        End Using
    End Sub
End Class
