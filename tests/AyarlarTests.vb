Imports System.IO

''' <summary>
''' Drives the settings form sayim_ayar through its controls: TextBox14 with Button4 unlocks it,
''' Button1 saves and hides it, and Button2 closes it without saving.
''' </summary>
Public Class AyarlarTests
    <Fact>
    Sub WrongPasswordIsRefusedAndClearedTheDefaultOneOpens()
        ' Each test starts in a fresh folder with the module settings reset, so the default
        ' password "00000" is the one that unlocks.
        Ortam.YeniKlasor()
        Using f As New sayim_ayar, kutular As New Kutular()
            f.Show()
            f.TextBox14.Text = "12345"
            f.Button4.PerformClick()
            ' Kutular has no answers here, so the refusal box is answered OK and only its text is
            ' kept.
            Assert.Equal({"şifre bu değil"}, kutular.Mesajlar)
            Assert.Equal("", f.TextBox14.Text)
            ' Panel1 still showing means the form stays locked after a wrong password.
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
        ' The two characters "\t" typed in the separator box are saved as a real tab character.
        f.TextBox10.Text = "\t"
        f.TextBox13.Text = "yeni.sdf"
        f.chkveriTabani.Checked = True
        f.txtvSunucu.Text = "127.0.0.1,1433"
        f.txtvbaruz.Text = ""
        f.txtsifre.Text = "4321"
        f.Button1.PerformClick()
        Assert.False(f.Visible)

        ' The settings file holds one value per line at fixed indices: index 2 is the output
        ' barcode length, index 4 comes from ComboBox2 (index 1 gives "False"), index 25 is the
        ' database path, index 43 the password, and indices 68 and 69 the online switch and
        ' server; an empty txtvbaruz is saved as "0".
        Dim satirlar As String() = File.ReadAllLines("c:\pssv461.dll")
        Assert.Equal("15", satirlar(2))
        Assert.Equal("False", satirlar(4))
        Assert.Equal(vbTab, satirlar(5))
        Assert.Equal("yeni.sdf", satirlar(25))
        Assert.Equal("4321", satirlar(43))
        Assert.Equal("True", satirlar(68))
        Assert.Equal("127.0.0.1,1433", satirlar(69))
        Assert.Equal("0", satirlar(84))

        ' The saved lines are copied into a fresh folder whose module settings were reset, so only
        ' dosya_oku can bring the values back.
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

    <Fact>
    Sub BoxesEnableTheirFieldsSdTogglesAndIptalClosesUnsaved()
        Ortam.YeniKlasor()
        dosya_oku()
        ' The file's text before the form opens is kept to prove that Button2 writes nothing.
        Dim once As String = File.ReadAllText("c:\pssv461.dll")
        Using f As New sayim_ayar
            f.Show()
            f.TextBox14.Text = "00000"
            f.Button4.PerformClick()
            f.TabControl1.SelectedTab = f.TabPage3
            f.TextBox13.Text = "data.sdf"
            ' sd toggles the "storage card\" prefix on the database name: one click adds it and a
            ' second click removes it.
            f.sd.PerformClick()
            Assert.Equal("storage card\data.sdf", f.TextBox13.Text)
            f.sd.PerformClick()
            Assert.Equal("data.sdf", f.TextBox13.Text)

            ' Index 1 disables the barcode-start and quantity-digit input boxes, and index 0
            ' enables them again.
            f.cmbUzOnemliGiris.SelectedIndex = 1
            Assert.False(f.txtBarkodBas.Enabled)
            Assert.False(f.txtMiktarHaneGiris.Enabled)
            f.cmbUzOnemliGiris.SelectedIndex = 0
            Assert.True(f.txtBarkodBas.Enabled)
            ' Unchecking chkMiktar disables txtMiktarHaneCikis and enables txtHazirHaneCikis.
            f.chkMiktar.CheckState = CheckState.Unchecked
            Assert.False(f.txtMiktarHaneCikis.Enabled)
            Assert.True(f.txtHazirHaneCikis.Enabled)

            f.Button2.PerformClick()
            Assert.False(f.Visible)
        End Using
        Assert.Equal(once, File.ReadAllText("c:\pssv461.dll"))
        ' The edited database name is not kept: veri_yolu stays at the default that dosya_oku
        ' gave.
        Assert.Equal("c:\pssdatav4sql3.sdf", veri_yolu)
    End Sub
End Class
