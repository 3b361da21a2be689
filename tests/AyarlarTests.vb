Imports System.IO

Public Class AyarlarTests
    <Fact>
    Sub WrongPasswordIsRefusedAndClearedTheDefaultOneOpens()
        Ortam.YeniKlasor()
        Using f As New sayim_ayar, kutular As New Kutular()
            f.Show()
            f.TextBox14.Text = "12345"
            f.Button4.PerformClick()
            Assert.Equal({"şifre bu değil"}, kutular.Mesajlar)
            Assert.Equal("", f.TextBox14.Text)
            Assert.True(f.Panel1.Visible)
            f.TextBox14.Text = "00000"
            f.Button4.PerformClick()
            Assert.False(f.Panel1.Visible)
        End Using
    End Sub

    <Fact>
    Sub SavedSettingsAreInTheFileAndComeBackAfterARestart()
        Ortam.YeniKlasor()
        Dim f As New sayim_ayar
        f.Show()
        f.TextBox14.Text = "00000"
        f.Button4.PerformClick()
        f.TextBox2.Text = "15"
        f.ComboBox2.SelectedIndex = 1
        f.TextBox10.Text = "\t"
        f.TextBox13.Text = "yeni.sdf"
        f.chkveriTabani.Checked = True
        f.txtvSunucu.Text = "127.0.0.1,1433"
        f.txtvbaruz.Text = ""
        f.txtsifre.Text = "4321"
        f.Button1.PerformClick()
        Assert.False(f.Visible)

        Dim satirlar As String() = File.ReadAllLines("c:\pssv461.dll")
        Assert.Equal("15", satirlar(2))
        Assert.Equal("False", satirlar(4))
        Assert.Equal(vbTab, satirlar(5))
        Assert.Equal("yeni.sdf", satirlar(25))
        Assert.Equal("4321", satirlar(43))
        Assert.Equal("True", satirlar(68))
        Assert.Equal("127.0.0.1,1433", satirlar(69))
        Assert.Equal("0", satirlar(84))

        Ortam.YeniKlasor()
        File.WriteAllLines("c:\pssv461.dll", satirlar)
        dosya_oku()
        Assert.Equal(15, cikti_barkod_uzunluk)
        Assert.False(giris_uzunluk_onemli)
        Assert.Equal(vbTab, giris_ayirac_karakter)
        Assert.Equal("yeni.sdf", veri_yolu)
        Assert.Equal("4321", sifre)
        Assert.True(x_onlineCalis)
        Assert.Equal("127.0.0.1,1433", x_sunucu)
    End Sub
End Class
