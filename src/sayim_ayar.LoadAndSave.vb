' A settings form for shared configuration values. On load it copies each value into its control,
' and on save it copies every control back, calls ayar_yaz and closes. The two methods mirror each
' other field by field, so a new setting needs a line in both. Separator fields are shown as the
' two-character text "\t" and stored as a real tab. Panel1 covers the form until the typed text
' equals sifre, and some check boxes and a combo enable or disable their related text boxes.
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Partial Public Class sayim_ayar
    Inherits System.Windows.Forms.Form

    Private Sub Label12_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub sayim_ayar_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without copying anything back, so edits made on the form are dropped and the shared
    ''' values keep what they had when the form opened.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles the "storage card\" prefix on the data path. InStr is 1-based and returns 0 when the
    ''' text is absent, so a result above 0 means the prefix is present, and Replace then removes
    ''' every occurrence of it. Otherwise the prefix is prepended. For example, "veri\" becomes
    ''' "storage card\veri\", and a second press gives "veri\" again.
    ''' </summary>
    Private Sub sd_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles sd.Click


        If InStr(TextBox13.Text, "storage card\") > 0 Then
            TextBox13.Text = TextBox13.Text.Replace("storage card\", "")
        Else
            TextBox13.Text = "storage card\" & TextBox13.Text
        End If


    End Sub

    ''' <summary>
    ''' Saves the form by writing every control back into the shared value that sayim_ayar_Load read
    ''' it from, then persists and closes. Any control added to the form needs a matching line here
    ''' and in the load method, or its value is shown but never saved.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SelectedIndex 0 means the length matters. Index 1, and -1 when nothing is selected, both
        ' give False.
        cikti_uzunluk_onemli = IIf(ComboBox1.SelectedIndex = 0, True, False)
        giris_uzunluk_onemli = IIf(ComboBox2.SelectedIndex = 0, True, False)
        ' The user types "\t" as two characters to mean a tab, since a tab cannot be typed into a
        ' single-line box. Here ";" stays ";" and "\t" becomes vbTab. Load turns vbTab back into
        ' "\t" for display.
        cikti_ayirac_karakter = TextBox1.Text.Replace("\t", vbTab)
        cikti_barkod_uzunluk = TextBox2.Text
        cikti_adet_uzunluk = TextBox3.Text
        giris_barkod_uzunluk = TextBox4.Text
        giris_barkod_sutun = TextBox7.Text
        giris_kodu_uzunluk = TextBox5.Text
        giris_kodu_sutun = TextBox8.Text
        giris_fiyat_uzunluk = TextBox6.Text
        giris_fiyat_sutun = TextBox9.Text
        giris_adet_uzunluk = TextBox11.Text
        giris_adet_sutun = TextBox12.Text
        giris_ayirac_karakter = TextBox10.Text.Replace("\t", vbTab)
        kontrollu_fiyat_hesapla = fiyat_hesapla.Checked
        kaydedince_temizle = liste_temizle.Checked
        ayni_urun_tek_satir = CheckBox1.Checked
        windows_tabanli_mi = CheckBox2.Checked
        ' Stored as a raw index, and Load assigns it straight back to ComboBox3.SelectedIndex, so
        ' it must stay within the combo's item range or be -1.
        sutunNoSutunBaslangic = ComboBox3.SelectedIndex

        onlineKaydet = chkkaydet.Checked
        girisFiyat2Sutun = txtfyt2sutun.Text
        girisFiyat2Uzunluk = txtfyt2uzunluk.Text
        girisFiyat3Sutun = txtfyt3sutun.Text
        girisFiyat3Uzunluk = txtfyt3uzunluk.Text

        ' Taken from Text rather than SelectedIndex, so a value typed into the combo is kept as
        ' well as a picked item.
        hesaplananFiyat = cbxhesaplanan.Text

        ' Includes the "storage card\" prefix if the sd button added it.
        veri_yolu = TextBox13.Text
        primeryKey = CheckBox3.Checked

        adettomiktar = CheckBox4.Checked
        uyariSesi = chkwav.Checked
        cikti_fiyat_uzunluk = txt_cikti_fiyat.Text
        yazici_portu = portbilgi.Text
        sipbarkodyaz = chksipbarkod.Checked
        dosyaIslemi = dosyaislemno.SelectedIndex
        dosyaYolu = dosyayolbilgi.Text
        ' CheckState is stored instead of Checked, so the Indeterminate state survives a save and
        ' load round trip.
        Adetkontrolu = cbkadetsiniri.CheckState
        giris_article_sutun = txtarticle.Text
        giris_article_uzunluk = txtArticleUzunluk.Text
        depoolsunmu = CheckBox5.CheckState
        depouzunluk = txtdepo.Text

        ciktiDosyasiTipi = txtuzanti.Text
        ciktiTerminalAdi = txtterminaladi.Text

        ciktiterminaluzunluk = txtterminaladiuzunluk.Text
        ciktiterminalekle = chkterminaladi.Checked
        ' This is the value that Button4_Click compares against the next time the form opens.
        sifre = txtsifre.Text
        sifresor = chksifre.Checked

        iadeOnEk = txtIadeOnEki.Text
        malKabulOnEk = txtmalkabuloneki.Text
        sayimOnEk = txtsayimoneki.Text
        sevkiyatOnEk = txtSevkiyatOnEki.Text
        siparisOnEk = txtSiparisOnEki.Text


        ' The SatirSonEk values come from the txtSatirOnEk boxes, and Load uses the same pairing
        ' in reverse.
        SatirSonEkiade = txtSatirOnEkIade.Text
        SatirSonEkmalKabul = txtSatirOnEkMalKabul.Text
        SatirSonEksayim = txtSatirOnEkSayim.Text
        SatirSonEksevkiyat = txtSatirOnEkSevkiyat.Text
        SatirSonEksiparis = txtSatirOnEkSiparis.Text
        aciklama2depo = chkAciklama2depo.CheckState


        m_s_barkodHaneGiris = txtBarkodHaneGiris.Text
        m_s_barkodBasGiris = txtBarkodBas.Text
        m_s_miktarHaneGiris = txtMiktarHaneGiris.Text
        m_s_miktarBasGiris = txtMiktarBas.Text
        m_s_uzOnemliGiris = cmbUzOnemliGiris.SelectedIndex
        m_s_ayiracGiris = txtAyiracGiris.Text.Replace("\t", vbTab)
        m_s_uzOnemliCikis = cmbUzOnemliCikis.SelectedIndex
        m_s_ayiracCikis = txtAyiracCikis.Text.Replace("\t", vbTab)
        m_s_miktarAsimi = cmbMikAsimi.SelectedIndex
        m_s_barkodHaneCikis = txtBarkodHaneCikis.Text
        m_s_miktarHaneCikis = txtMiktarHaneCikis.Text
        m_s_hazirHaneCikis = txtHazirHaneCikis.Text
        m_s_eksikHaneCikis = txtEksikHaneCikis.Text
        m_s_miktarCikis = chkMiktar.CheckState
        m_s_hazirCikis = chkHazir.CheckState
        m_s_eksikCikis = chkEksik.CheckState

        adetSifir = txtadetSifir.Text
        x_adet = txtvadet.Text
        x_onlineCalis = chkveriTabani.Checked
        x_adi = txtvadi.Text
        x_article = txtvarticle.Text
        x_barkod = txtvbarkod.Text
        x_fiyati = txtvfiyat.Text
        x_fiyati2 = txtvfiyat2.Text
        x_fiyati3 = txtvfiyat3.Text
        x_kadi = txtvkadi.Text
        x_sifre = txtvsifre.Text
        x_sunucu = txtvSunucu.Text
        x_vt = txtvtabani.Text
        x_tablo = txtvtablo.Text
        ' An empty box is stored as 0, and any other text is passed on unchanged, so "" gives 0
        ' and "13" gives "13". IIf evaluates both branches, which is harmless here because both
        ' branches are plain values.
        x_adet_uz = IIf(txtvadetuz.Text = "", 0, txtvadetuz.Text)
        x_adi_uz = IIf(txtvadiuz.Text = "", 0, txtvadiuz.Text)
        x_act_uz = IIf(txtvarcuz.Text = "", 0, txtvarcuz.Text)
        x_bar_uz = IIf(txtvbaruz.Text = "", 0, txtvbaruz.Text)
        x_f1_uz = IIf(txtvf1uz.Text = "", 0, txtvf1uz.Text)
        x_f2_uz = IIf(txtvf2uz.Text = "", 0, txtvf2uz.Text)
        x_f3_uz = IIf(txtvf3yuz.Text = "", 0, txtvf3yuz.Text)
        zaman2depo = chkZaman.Checked
        barkodBaslangic = txtBarkodBaslangic.Text
        barkodkarekterSayisi = txtbarkodUzunluk.Text
        barkodParcala = chkbpe.Checked
        barkodSayiyaCevir = chksayiyacevir.Checked
        barkodmikbasla = txtparcalaMikbas.Text
        barkodmikuz = txtbarpacmikuz.Text
        barkodOnEk = txtTartimOnEk.Text
        sadeceBarkodAl = chkSadeceBarkodAl.Checked
        ' ayar_yaz runs only after every field above is assigned, so it sees the new values. The
        ' form closes after that.
        ayar_yaz()
        Me.Close()
    End Sub




    ''' <summary>
    ''' Index 0 enables the input start and digit-count boxes, and index 1 disables them. Any other
    ''' index leaves them as they are. When Load assigns a different index, this handler fires, so
    ''' the enabled state matches the loaded setting.
    ''' </summary>
    Private Sub cmbUzOnemliGiris_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUzOnemliGiris.SelectedIndexChanged
        If cmbUzOnemliGiris.SelectedIndex = 0 Then
            txtBarkodBas.Enabled = True
            txtMiktarBas.Enabled = True
            txtBarkodHaneGiris.Enabled = True
            txtMiktarHaneGiris.Enabled = True
        ElseIf cmbUzOnemliGiris.SelectedIndex = 1 Then
            txtBarkodBas.Enabled = False
            txtMiktarBas.Enabled = False
            txtBarkodHaneGiris.Enabled = False
            txtMiktarHaneGiris.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables the missing-digit box only while the box is ticked. CheckBox.Checked is also True
    ''' for Indeterminate, so that state enables it too. Load raises this when it assigns a
    ''' different CheckState, and the two handlers below follow the same pattern.
    ''' </summary>
    Private Sub chkEksik_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEksik.CheckStateChanged

        If chkEksik.Checked = True Then
            txtEksikHaneCikis.Enabled = True
        Else
            txtEksikHaneCikis.Enabled = False
        End If
    End Sub
    Private Sub chkHazir_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHazir.CheckStateChanged
        If chkHazir.Checked = True Then
            txtHazirHaneCikis.Enabled = True
        Else
            txtHazirHaneCikis.Enabled = False
        End If
    End Sub
    Private Sub chkMiktar_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMiktar.CheckStateChanged
        If chkMiktar.Checked = True Then
            txtMiktarHaneCikis.Enabled = True
        Else
            txtMiktarHaneCikis.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Fills every control from the shared values, converting stored tabs back to "\t" for display.
    ''' It then restores the default cursor.
    ''' </summary>
    Private Sub sayim_ayar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' True maps to index 0 and False to index 1, the reverse of the IIf in Button1_Click_1.
        ComboBox1.SelectedIndex = IIf(cikti_uzunluk_onemli = True, 0, 1)
        ComboBox2.SelectedIndex = IIf(giris_uzunluk_onemli = True, 0, 1)
        TextBox1.Text = cikti_ayirac_karakter.Replace(vbTab, "\t")
        TextBox2.Text = cikti_barkod_uzunluk
        TextBox3.Text = cikti_adet_uzunluk
        TextBox4.Text = giris_barkod_uzunluk
        TextBox7.Text = giris_barkod_sutun
        TextBox5.Text = giris_kodu_uzunluk
        TextBox8.Text = giris_kodu_sutun
        TextBox6.Text = giris_fiyat_uzunluk
        TextBox9.Text = giris_fiyat_sutun
        TextBox11.Text = giris_adet_uzunluk
        TextBox12.Text = giris_adet_sutun
        TextBox10.Text = giris_ayirac_karakter.Replace(vbTab, "\t")
        fiyat_hesapla.Checked = kontrollu_fiyat_hesapla
        liste_temizle.Checked = kaydedince_temizle

        CheckBox1.Checked = ayni_urun_tek_satir
        CheckBox2.Checked = windows_tabanli_mi
        ' Assigning an index outside the combo's item range throws ArgumentOutOfRangeException, so
        ' a stored value that no longer fits the list stops the load here.
        ComboBox3.SelectedIndex = sutunNoSutunBaslangic
        chkkaydet.Checked = onlineKaydet
        txtfyt2sutun.Text = girisFiyat2Sutun
        txtfyt2uzunluk.Text = girisFiyat2Uzunluk
        txtfyt3sutun.Text = girisFiyat3Sutun
        txtfyt3uzunluk.Text = girisFiyat3Uzunluk
        cbxhesaplanan.Text = hesaplananFiyat

        TextBox13.Text = veri_yolu

        CheckBox3.Checked = primeryKey

        CheckBox4.Checked = adettomiktar
        chkwav.Checked = uyariSesi
        txt_cikti_fiyat.Text = cikti_fiyat_uzunluk
        portbilgi.Text = yazici_portu
        chksipbarkod.Checked = sipbarkodyaz
        dosyaislemno.SelectedIndex = dosyaIslemi
        dosyayolbilgi.Text = dosyaYolu
        cbkadetsiniri.CheckState = Adetkontrolu
        txtarticle.Text = giris_article_sutun
        txtArticleUzunluk.Text = giris_article_uzunluk
        CheckBox5.CheckState = depoolsunmu
        txtdepo.Text = depouzunluk
        txtterminaladi.Text = ciktiTerminalAdi
        txtterminaladiuzunluk.Text = ciktiterminaluzunluk
        chkterminaladi.Checked = ciktiterminalekle
        txtsifre.Text = sifre
        chksifre.Checked = sifresor
        txtIadeOnEki.Text = iadeOnEk
        txtmalkabuloneki.Text = malKabulOnEk
        txtsayimoneki.Text = sayimOnEk
        txtSevkiyatOnEki.Text = sevkiyatOnEk
        txtSiparisOnEki.Text = siparisOnEk

        txtSatirOnEkIade.Text = SatirSonEkiade
        txtSatirOnEkMalKabul.Text = SatirSonEkmalKabul
        txtSatirOnEkSayim.Text = SatirSonEksayim
        txtSatirOnEkSevkiyat.Text = SatirSonEksevkiyat
        txtSatirOnEkSiparis.Text = SatirSonEksiparis
        chkAciklama2depo.CheckState = aciklama2depo

        txtBarkodHaneGiris.Text = m_s_barkodHaneGiris
        txtBarkodBas.Text = m_s_barkodBasGiris
        txtMiktarHaneGiris.Text = m_s_miktarHaneGiris
        txtMiktarBas.Text = m_s_miktarBasGiris
        ' This assignment raises cmbUzOnemliGiris_SelectedIndexChanged when the index changes,
        ' which enables or disables the start and digit-count boxes set just above.
        cmbUzOnemliGiris.SelectedIndex = m_s_uzOnemliGiris
        txtAyiracGiris.Text = m_s_ayiracGiris.Replace(vbTab, "\t")
        cmbUzOnemliCikis.SelectedIndex = m_s_uzOnemliCikis
        txtAyiracCikis.Text = m_s_ayiracCikis.Replace(vbTab, "\t")
        cmbMikAsimi.SelectedIndex = m_s_miktarAsimi
        txtBarkodHaneCikis.Text = m_s_barkodHaneCikis
        txtMiktarHaneCikis.Text = m_s_miktarHaneCikis
        txtHazirHaneCikis.Text = m_s_hazirHaneCikis
        txtEksikHaneCikis.Text = m_s_eksikHaneCikis
        ' These CheckState assignments raise the three CheckStateChanged handlers on a change, so
        ' each digit-count box ends up enabled to match its check box.
        chkMiktar.CheckState = m_s_miktarCikis
        chkHazir.CheckState = m_s_hazirCikis
        chkEksik.CheckState = m_s_eksikCikis
        txtuzanti.Text = ciktiDosyasiTipi


        txtadetSifir.Text = adetSifir
        txtvadet.Text = x_adet
        chkveriTabani.Checked = x_onlineCalis
        txtvadi.Text = x_adi
        txtvarticle.Text = x_article
        txtvbarkod.Text = x_barkod
        txtvfiyat.Text = x_fiyati
        txtvfiyat2.Text = x_fiyati2
        txtvfiyat3.Text = x_fiyati3
        txtvkadi.Text = x_kadi
        txtvsifre.Text = x_sifre
        txtvSunucu.Text = x_sunucu
        txtvtabani.Text = x_vt
        txtvtablo.Text = x_tablo
        ' A length saved as 0 from an empty box comes back as the text "0", not as an empty box.
        txtvadetuz.Text = x_adet_uz
        txtvadiuz.Text = x_adi_uz
        txtvarcuz.Text = x_act_uz
        txtvbaruz.Text = x_bar_uz
        txtvf1uz.Text = x_f1_uz
        txtvf2uz.Text = x_f2_uz
        txtvf3yuz.Text = x_f3_uz
        chkZaman.Checked = zaman2depo
        chkbpe.Checked = barkodParcala
        chksayiyacevir.Checked = barkodSayiyaCevir
        txtBarkodBaslangic.Text = barkodBaslangic
        txtbarkodUzunluk.Text = barkodkarekterSayisi
        txtparcalaMikbas.Text = barkodmikbasla
        txtbarpacmikuz.Text = barkodmikuz
        txtTartimOnEk.Text = barkodOnEk
        chkSadeceBarkodAl.Checked = sadeceBarkodAl


        Cursor.Current = Cursors.Default
    End Sub

    Private Sub TabPage3_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.EnabledChanged

    End Sub

    ''' <summary>
    ''' Another close path that skips saving, so control edits are discarded.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Compares the typed text with sifre. On a match, hiding Panel1 exposes the settings beneath
    ''' it. Otherwise a message is shown and the box is cleared, so the next attempt starts from
    ''' empty.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If sifre = TextBox14.Text Then
            Panel1.Visible = False
        Else
            MsgBox("şifre bu değil")
            TextBox14.Text = ""
        End If
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub

    ''' <summary>
    ''' Pressing Enter in the password box runs the same check as Button4, passing the key event
    ''' through as its arguments.
    ''' </summary>
    Private Sub TextBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            Button4_Click(sender, e)
        End If
    End Sub

    Private Sub chksifre_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chksifre.CheckStateChanged
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmalkabuloneki.TextChanged

    End Sub
    Private Sub txtsevkiyatSatirOnEk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSatirOnEkSevkiyat.TextChanged
    End Sub
End Class
