Partial Public Class sayim_ayar
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.chkZaman = New System.Windows.Forms.CheckBox
        Me.txtadetSifir = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.chkAciklama2depo = New System.Windows.Forms.CheckBox
        Me.txtterminaladiuzunluk = New System.Windows.Forms.TextBox
        Me.chkterminaladi = New System.Windows.Forms.CheckBox
        Me.txtuzanti = New System.Windows.Forms.TextBox
        Me.txtdepo = New System.Windows.Forms.TextBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.dosyayolbilgi = New System.Windows.Forms.TextBox
        Me.dosyaislemno = New System.Windows.Forms.ComboBox
        Me.txt_cikti_fiyat = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.txtTartimOnEk = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.txtbarpacmikuz = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.txtparcalaMikbas = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.chksayiyacevir = New System.Windows.Forms.CheckBox
        Me.txtbarkodUzunluk = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.txtBarkodBaslangic = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.chkbpe = New System.Windows.Forms.CheckBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.chkveriTabani = New System.Windows.Forms.CheckBox
        Me.txtarticle = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtArticleUzunluk = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtfyt3uzunluk = New System.Windows.Forms.TextBox
        Me.txtfyt3sutun = New System.Windows.Forms.TextBox
        Me.txtfyt2uzunluk = New System.Windows.Forms.TextBox
        Me.txtfyt2sutun = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.chksipbarkod = New System.Windows.Forms.CheckBox
        Me.portbilgi = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.chkwav = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cbxhesaplanan = New System.Windows.Forms.ComboBox
        Me.fiyat_hesapla = New System.Windows.Forms.CheckBox
        Me.sd = New System.Windows.Forms.Button
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.chkkaydet = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.liste_temizle = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.cbkadetsiniri = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.cmbMikAsimi = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtAyiracCikis = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmbUzOnemliCikis = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.chkEksik = New System.Windows.Forms.CheckBox
        Me.chkHazir = New System.Windows.Forms.CheckBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtEksikHaneCikis = New System.Windows.Forms.TextBox
        Me.chkMiktar = New System.Windows.Forms.CheckBox
        Me.txtHazirHaneCikis = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtBarkodBas = New System.Windows.Forms.TextBox
        Me.txtBarkodHaneGiris = New System.Windows.Forms.TextBox
        Me.txtMiktarHaneGiris = New System.Windows.Forms.TextBox
        Me.txtMiktarBas = New System.Windows.Forms.TextBox
        Me.txtMiktarHaneCikis = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtBarkodHaneCikis = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtAyiracGiris = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cmbUzOnemliGiris = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.txtSatirOnEkSevkiyat = New System.Windows.Forms.TextBox
        Me.txtSatirOnEkIade = New System.Windows.Forms.TextBox
        Me.txtSatirOnEkSiparis = New System.Windows.Forms.TextBox
        Me.txtSatirOnEkMalKabul = New System.Windows.Forms.TextBox
        Me.txtSatirOnEkSayim = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtSevkiyatOnEki = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtIadeOnEki = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtSiparisOnEki = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtmalkabuloneki = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtsayimoneki = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.chksifre = New System.Windows.Forms.CheckBox
        Me.txtsifre = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtterminaladi = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.txtvf2uz = New System.Windows.Forms.TextBox
        Me.txtvf1uz = New System.Windows.Forms.TextBox
        Me.txtvarcuz = New System.Windows.Forms.TextBox
        Me.txtvf3yuz = New System.Windows.Forms.TextBox
        Me.txtvadetuz = New System.Windows.Forms.TextBox
        Me.txtvadiuz = New System.Windows.Forms.TextBox
        Me.txtvbaruz = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.txtvfiyat3 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtvfiyat2 = New System.Windows.Forms.TextBox
        Me.txtvadet = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtvfiyat = New System.Windows.Forms.TextBox
        Me.txtvadi = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtvkadi = New System.Windows.Forms.TextBox
        Me.txtvarticle = New System.Windows.Forms.TextBox
        Me.txtvbarkod = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtvtablo = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtvtabani = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtvsifre = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtvSunucu = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ınputPanel1 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label51 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.chkSadeceBarkodAl = New System.Windows.Forms.CheckBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(236, 246)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.chkZaman)
        Me.TabPage4.Controls.Add(Me.txtadetSifir)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.TabPage4.Controls.Add(Me.chkAciklama2depo)
        Me.TabPage4.Controls.Add(Me.txtterminaladiuzunluk)
        Me.TabPage4.Controls.Add(Me.chkterminaladi)
        Me.TabPage4.Controls.Add(Me.txtuzanti)
        Me.TabPage4.Controls.Add(Me.txtdepo)
        Me.TabPage4.Controls.Add(Me.CheckBox5)
        Me.TabPage4.Controls.Add(Me.dosyayolbilgi)
        Me.TabPage4.Controls.Add(Me.dosyaislemno)
        Me.TabPage4.Controls.Add(Me.txt_cikti_fiyat)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.TextBox3)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.ComboBox1)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.label1)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Location = New System.Drawing.Point(0, 0)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(236, 223)
        Me.TabPage4.Text = "Çıktı"
        '
        'chkZaman
        '
        Me.chkZaman.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chkZaman.Location = New System.Drawing.Point(7, 128)
        Me.chkZaman.Name = "chkZaman"
        Me.chkZaman.Size = New System.Drawing.Size(217, 20)
        Me.chkZaman.TabIndex = 93
        Me.chkZaman.Text = "Zaman Bilgisi depo alanına atansın"
        '
        'txtadetSifir
        '
        Me.txtadetSifir.Location = New System.Drawing.Point(62, 50)
        Me.txtadetSifir.Name = "txtadetSifir"
        Me.txtadetSifir.Size = New System.Drawing.Size(25, 21)
        Me.txtadetSifir.TabIndex = 84
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label53.Location = New System.Drawing.Point(7, 53)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(100, 14)
        Me.Label53.Text = "Adet Sıfır"
        '
        'chkAciklama2depo
        '
        Me.chkAciklama2depo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chkAciklama2depo.Location = New System.Drawing.Point(7, 110)
        Me.chkAciklama2depo.Name = "chkAciklama2depo"
        Me.chkAciklama2depo.Size = New System.Drawing.Size(217, 20)
        Me.chkAciklama2depo.TabIndex = 75
        Me.chkAciklama2depo.Text = "Açıklama Bilgisi depo alanına atansın"
        '
        'txtterminaladiuzunluk
        '
        Me.txtterminaladiuzunluk.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtterminaladiuzunluk.Location = New System.Drawing.Point(90, 91)
        Me.txtterminaladiuzunluk.Name = "txtterminaladiuzunluk"
        Me.txtterminaladiuzunluk.Size = New System.Drawing.Size(56, 19)
        Me.txtterminaladiuzunluk.TabIndex = 67
        '
        'chkterminaladi
        '
        Me.chkterminaladi.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chkterminaladi.Location = New System.Drawing.Point(7, 91)
        Me.chkterminaladi.Name = "chkterminaladi"
        Me.chkterminaladi.Size = New System.Drawing.Size(100, 20)
        Me.chkterminaladi.TabIndex = 66
        Me.chkterminaladi.Text = "Terminal Adı"
        '
        'txtuzanti
        '
        Me.txtuzanti.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtuzanti.Location = New System.Drawing.Point(170, 91)
        Me.txtuzanti.Name = "txtuzanti"
        Me.txtuzanti.Size = New System.Drawing.Size(56, 19)
        Me.txtuzanti.TabIndex = 58
        '
        'txtdepo
        '
        Me.txtdepo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtdepo.Location = New System.Drawing.Point(90, 72)
        Me.txtdepo.Name = "txtdepo"
        Me.txtdepo.Size = New System.Drawing.Size(56, 19)
        Me.txtdepo.TabIndex = 50
        '
        'CheckBox5
        '
        Me.CheckBox5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox5.Location = New System.Drawing.Point(7, 72)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(124, 20)
        Me.CheckBox5.TabIndex = 49
        Me.CheckBox5.Text = "Depo bilgisi"
        '
        'dosyayolbilgi
        '
        Me.dosyayolbilgi.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.dosyayolbilgi.Location = New System.Drawing.Point(9, 173)
        Me.dosyayolbilgi.Name = "dosyayolbilgi"
        Me.dosyayolbilgi.Size = New System.Drawing.Size(217, 19)
        Me.dosyayolbilgi.TabIndex = 35
        '
        'dosyaislemno
        '
        Me.dosyaislemno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.dosyaislemno.Items.Add("Dosya adını boş bırak")
        Me.dosyaislemno.Items.Add("Dosyaları Aşağıdaki klasore kaydet")
        Me.dosyaislemno.Items.Add("Sayımlar Aşağıdaki dosya adı ile kaydet")
        Me.dosyaislemno.Items.Add("Dosyayı aşağıdaki klasore otomatik oluştur")
        Me.dosyaislemno.Location = New System.Drawing.Point(9, 150)
        Me.dosyaislemno.Name = "dosyaislemno"
        Me.dosyaislemno.Size = New System.Drawing.Size(217, 20)
        Me.dosyaislemno.TabIndex = 36
        '
        'txt_cikti_fiyat
        '
        Me.txt_cikti_fiyat.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txt_cikti_fiyat.Location = New System.Drawing.Point(172, 50)
        Me.txt_cikti_fiyat.Name = "txt_cikti_fiyat"
        Me.txt_cikti_fiyat.Size = New System.Drawing.Size(54, 19)
        Me.txt_cikti_fiyat.TabIndex = 37
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label35.Location = New System.Drawing.Point(107, 52)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(73, 17)
        Me.Label35.Text = "Sipariş .Fyt:"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox3.Location = New System.Drawing.Point(199, 30)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(27, 19)
        Me.TextBox3.TabIndex = 39
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(152, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 20)
        Me.Label5.Text = "Adet :"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox2.Location = New System.Drawing.Point(118, 30)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(28, 19)
        Me.TextBox2.TabIndex = 41
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(75, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 20)
        Me.Label4.Text = "Barkod:"
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsTab = True
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox1.Location = New System.Drawing.Point(43, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(27, 19)
        Me.TextBox1.TabIndex = 43
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(7, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 20)
        Me.Label3.Text = "Ayıraç"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ComboBox1.Items.Add("Evet")
        Me.ComboBox1.Items.Add("Hayır")
        Me.ComboBox1.Location = New System.Drawing.Point(105, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(54, 20)
        Me.ComboBox1.TabIndex = 45
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(7, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 22)
        Me.Label2.Text = "Uzunluk Önemli mi?"
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.label1.Location = New System.Drawing.Point(7, 1)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(100, 20)
        Me.label1.Text = "Çıktı Ayarları"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label37.Location = New System.Drawing.Point(152, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 17)
        Me.Label37.Text = "Dosya uzantısı"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.chkSadeceBarkodAl)
        Me.TabPage7.Controls.Add(Me.txtTartimOnEk)
        Me.TabPage7.Controls.Add(Me.Label95)
        Me.TabPage7.Controls.Add(Me.txtbarpacmikuz)
        Me.TabPage7.Controls.Add(Me.Label93)
        Me.TabPage7.Controls.Add(Me.txtparcalaMikbas)
        Me.TabPage7.Controls.Add(Me.Label94)
        Me.TabPage7.Controls.Add(Me.chksayiyacevir)
        Me.TabPage7.Controls.Add(Me.txtbarkodUzunluk)
        Me.TabPage7.Controls.Add(Me.Label92)
        Me.TabPage7.Controls.Add(Me.txtBarkodBaslangic)
        Me.TabPage7.Controls.Add(Me.Label91)
        Me.TabPage7.Controls.Add(Me.chkbpe)
        Me.TabPage7.Location = New System.Drawing.Point(0, 0)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(236, 223)
        Me.TabPage7.Text = "Okuma Ayarlari"
        '
        'txtTartimOnEk
        '
        Me.txtTartimOnEk.Location = New System.Drawing.Point(115, 175)
        Me.txtTartimOnEk.Name = "txtTartimOnEk"
        Me.txtTartimOnEk.Size = New System.Drawing.Size(100, 21)
        Me.txtTartimOnEk.TabIndex = 16
        Me.txtTartimOnEk.Text = "25,27,29,28"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(9, 176)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(100, 20)
        Me.Label95.Text = "Tartım Ön Ek"
        '
        'txtbarpacmikuz
        '
        Me.txtbarpacmikuz.Location = New System.Drawing.Point(115, 148)
        Me.txtbarpacmikuz.Name = "txtbarpacmikuz"
        Me.txtbarpacmikuz.Size = New System.Drawing.Size(100, 21)
        Me.txtbarpacmikuz.TabIndex = 12
        Me.txtbarpacmikuz.Text = "11"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(9, 149)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(100, 20)
        Me.Label93.Text = "Miktar Uzunluk"
        '
        'txtparcalaMikbas
        '
        Me.txtparcalaMikbas.Location = New System.Drawing.Point(115, 117)
        Me.txtparcalaMikbas.Name = "txtparcalaMikbas"
        Me.txtparcalaMikbas.Size = New System.Drawing.Size(100, 21)
        Me.txtparcalaMikbas.TabIndex = 11
        Me.txtparcalaMikbas.Text = "2"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(9, 118)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(100, 20)
        Me.Label94.Text = "Miktar Başlangıç"
        '
        'chksayiyacevir
        '
        Me.chksayiyacevir.Location = New System.Drawing.Point(5, 99)
        Me.chksayiyacevir.Name = "chksayiyacevir"
        Me.chksayiyacevir.Size = New System.Drawing.Size(208, 20)
        Me.chksayiyacevir.TabIndex = 6
        Me.chksayiyacevir.Text = "Barkodu Sayıya Çevir"
        '
        'txtbarkodUzunluk
        '
        Me.txtbarkodUzunluk.Location = New System.Drawing.Point(115, 78)
        Me.txtbarkodUzunluk.Name = "txtbarkodUzunluk"
        Me.txtbarkodUzunluk.Size = New System.Drawing.Size(100, 21)
        Me.txtbarkodUzunluk.TabIndex = 4
        Me.txtbarkodUzunluk.Text = "11"
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(9, 80)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(100, 20)
        Me.Label92.Text = "Barkod Uzunluk"
        '
        'txtBarkodBaslangic
        '
        Me.txtBarkodBaslangic.Location = New System.Drawing.Point(115, 56)
        Me.txtBarkodBaslangic.Name = "txtBarkodBaslangic"
        Me.txtBarkodBaslangic.Size = New System.Drawing.Size(100, 21)
        Me.txtBarkodBaslangic.TabIndex = 2
        Me.txtBarkodBaslangic.Text = "2"
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(9, 57)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(100, 20)
        Me.Label91.Text = "Barkod Başlangıç"
        '
        'chkbpe
        '
        Me.chkbpe.Location = New System.Drawing.Point(7, 12)
        Me.chkbpe.Name = "chkbpe"
        Me.chkbpe.Size = New System.Drawing.Size(204, 20)
        Me.chkbpe.TabIndex = 0
        Me.chkbpe.Text = "Barkod Parçalama Etkin"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.chkveriTabani)
        Me.TabPage1.Controls.Add(Me.txtarticle)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.txtArticleUzunluk)
        Me.TabPage1.Controls.Add(Me.ComboBox3)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.txtfyt3uzunluk)
        Me.TabPage1.Controls.Add(Me.txtfyt3sutun)
        Me.TabPage1.Controls.Add(Me.txtfyt2uzunluk)
        Me.TabPage1.Controls.Add(Me.txtfyt2sutun)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(228, 220)
        Me.TabPage1.Text = "Giriş"
        '
        'chkveriTabani
        '
        Me.chkveriTabani.Location = New System.Drawing.Point(8, 22)
        Me.chkveriTabani.Name = "chkveriTabani"
        Me.chkveriTabani.Size = New System.Drawing.Size(192, 20)
        Me.chkveriTabani.TabIndex = 70
        Me.chkveriTabani.Text = "Veritabanı Bağlantısı kullan"
        '
        'txtarticle
        '
        Me.txtarticle.Location = New System.Drawing.Point(168, 169)
        Me.txtarticle.Name = "txtarticle"
        Me.txtarticle.Size = New System.Drawing.Size(23, 21)
        Me.txtarticle.TabIndex = 50
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label39.Location = New System.Drawing.Point(167, 155)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(33, 20)
        Me.Label39.Text = "Artc"
        '
        'txtArticleUzunluk
        '
        Me.txtArticleUzunluk.Location = New System.Drawing.Point(167, 132)
        Me.txtArticleUzunluk.Name = "txtArticleUzunluk"
        Me.txtArticleUzunluk.Size = New System.Drawing.Size(24, 21)
        Me.txtArticleUzunluk.TabIndex = 46
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.Add("sutun")
        Me.ComboBox3.Items.Add("Başlangıç")
        Me.ComboBox3.Location = New System.Drawing.Point(128, 86)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(57, 22)
        Me.ComboBox3.TabIndex = 9
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.Location = New System.Drawing.Point(8, 91)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(128, 17)
        Me.Label24.Text = "2. Satırdaki Değerler :"
        '
        'txtfyt3uzunluk
        '
        Me.txtfyt3uzunluk.Location = New System.Drawing.Point(138, 132)
        Me.txtfyt3uzunluk.Name = "txtfyt3uzunluk"
        Me.txtfyt3uzunluk.Size = New System.Drawing.Size(23, 21)
        Me.txtfyt3uzunluk.TabIndex = 5
        '
        'txtfyt3sutun
        '
        Me.txtfyt3sutun.Location = New System.Drawing.Point(138, 169)
        Me.txtfyt3sutun.Name = "txtfyt3sutun"
        Me.txtfyt3sutun.Size = New System.Drawing.Size(23, 21)
        Me.txtfyt3sutun.TabIndex = 6
        '
        'txtfyt2uzunluk
        '
        Me.txtfyt2uzunluk.Location = New System.Drawing.Point(112, 132)
        Me.txtfyt2uzunluk.Name = "txtfyt2uzunluk"
        Me.txtfyt2uzunluk.Size = New System.Drawing.Size(23, 21)
        Me.txtfyt2uzunluk.TabIndex = 7
        '
        'txtfyt2sutun
        '
        Me.txtfyt2sutun.Location = New System.Drawing.Point(112, 168)
        Me.txtfyt2sutun.Name = "txtfyt2sutun"
        Me.txtfyt2sutun.Size = New System.Drawing.Size(23, 21)
        Me.txtfyt2sutun.TabIndex = 8
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(84, 168)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(23, 21)
        Me.TextBox12.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(83, 153)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 20)
        Me.Label17.Text = "Adet"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(84, 132)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(23, 21)
        Me.TextBox11.TabIndex = 12
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(88, 119)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 20)
        Me.Label16.Text = "3."
        '
        'TextBox10
        '
        Me.TextBox10.AcceptsTab = True
        Me.TextBox10.Location = New System.Drawing.Point(149, 60)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(36, 21)
        Me.TextBox10.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(112, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 20)
        Me.Label12.Text = "Ayıraç:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(58, 168)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(23, 21)
        Me.TextBox9.TabIndex = 16
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(33, 168)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(23, 21)
        Me.TextBox8.TabIndex = 17
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(8, 168)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(23, 21)
        Me.TextBox7.TabIndex = 18
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(58, 132)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(23, 21)
        Me.TextBox6.TabIndex = 19
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(32, 132)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(23, 21)
        Me.TextBox5.TabIndex = 20
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(8, 132)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(23, 21)
        Me.TextBox4.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(56, 154)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 20)
        Me.Label11.Text = "Fiyat"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(32, 154)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 20)
        Me.Label10.Text = "Adı"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.Add("Evet")
        Me.ComboBox2.Items.Add("Hayır")
        Me.ComboBox2.Location = New System.Drawing.Point(58, 56)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(53, 22)
        Me.ComboBox2.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(8, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 20)
        Me.Label9.Text = "Bar"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(59, 119)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 20)
        Me.Label15.Text = "2.s"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(32, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 12)
        Me.Label14.Text = "1.s"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(8, 118)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 20)
        Me.Label13.Text = "0.s"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(114, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 20)
        Me.Label8.Text = "4.s"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label18.Location = New System.Drawing.Point(112, 154)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 20)
        Me.Label18.Text = "Fyt2"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label19.Location = New System.Drawing.Point(137, 155)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 20)
        Me.Label19.Text = "Fyt3"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label20.Location = New System.Drawing.Point(139, 119)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 20)
        Me.Label20.Text = "5.s"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(7, 105)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 12)
        Me.Label23.Text = "Sütunlar"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(8, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 47)
        Me.Label7.Text = "Uzunluk Önemli mi?"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(7, -2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Giriş Ayarları"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label38.Location = New System.Drawing.Point(167, 119)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 20)
        Me.Label38.Text = "6.s"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.chksipbarkod)
        Me.TabPage3.Controls.Add(Me.portbilgi)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.chkwav)
        Me.TabPage3.Controls.Add(Me.CheckBox4)
        Me.TabPage3.Controls.Add(Me.CheckBox3)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.cbxhesaplanan)
        Me.TabPage3.Controls.Add(Me.fiyat_hesapla)
        Me.TabPage3.Controls.Add(Me.sd)
        Me.TabPage3.Controls.Add(Me.TextBox13)
        Me.TabPage3.Controls.Add(Me.chkkaydet)
        Me.TabPage3.Controls.Add(Me.CheckBox2)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.liste_temizle)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.cbkadetsiniri)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(228, 220)
        Me.TabPage3.Text = "Seçenekler"
        '
        'chksipbarkod
        '
        Me.chksipbarkod.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chksipbarkod.Location = New System.Drawing.Point(119, 16)
        Me.chksipbarkod.Name = "chksipbarkod"
        Me.chksipbarkod.Size = New System.Drawing.Size(107, 20)
        Me.chksipbarkod.TabIndex = 0
        Me.chksipbarkod.Text = "Sip. barkod yaz"
        '
        'portbilgi
        '
        Me.portbilgi.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.portbilgi.Location = New System.Drawing.Point(181, 170)
        Me.portbilgi.Name = "portbilgi"
        Me.portbilgi.Size = New System.Drawing.Size(47, 19)
        Me.portbilgi.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label36.Location = New System.Drawing.Point(181, 156)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 20)
        Me.Label36.Text = "Port:"
        '
        'chkwav
        '
        Me.chkwav.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chkwav.Location = New System.Drawing.Point(119, 34)
        Me.chkwav.Name = "chkwav"
        Me.chkwav.Size = New System.Drawing.Size(100, 20)
        Me.chkwav.TabIndex = 3
        Me.chkwav.Text = "Wav ÇAl"
        '
        'CheckBox4
        '
        Me.CheckBox4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox4.Location = New System.Drawing.Point(12, 120)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(191, 20)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Text = "Adet verisini miktara kopyala"
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox3.Location = New System.Drawing.Point(119, 86)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3.TabIndex = 5
        Me.CheckBox3.Text = "Barkod Primery"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label21.Location = New System.Drawing.Point(9, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 15)
        Me.Label21.Text = "Fiyatın hesaplanacağı alan"
        '
        'cbxhesaplanan
        '
        Me.cbxhesaplanan.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cbxhesaplanan.Items.Add("fiyati")
        Me.cbxhesaplanan.Items.Add("fiyati2")
        Me.cbxhesaplanan.Items.Add("fiyati3")
        Me.cbxhesaplanan.Location = New System.Drawing.Point(12, 15)
        Me.cbxhesaplanan.Name = "cbxhesaplanan"
        Me.cbxhesaplanan.Size = New System.Drawing.Size(100, 20)
        Me.cbxhesaplanan.TabIndex = 7
        '
        'fiyat_hesapla
        '
        Me.fiyat_hesapla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.fiyat_hesapla.Location = New System.Drawing.Point(12, 34)
        Me.fiyat_hesapla.Name = "fiyat_hesapla"
        Me.fiyat_hesapla.Size = New System.Drawing.Size(100, 20)
        Me.fiyat_hesapla.TabIndex = 8
        Me.fiyat_hesapla.Text = "fiyat hesapla"
        '
        'sd
        '
        Me.sd.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.sd.Location = New System.Drawing.Point(12, 170)
        Me.sd.Name = "sd"
        Me.sd.Size = New System.Drawing.Size(57, 21)
        Me.sd.TabIndex = 9
        Me.sd.Text = "sd card"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox13.Location = New System.Drawing.Point(75, 170)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(99, 19)
        Me.TextBox13.TabIndex = 10
        Me.TextBox13.Text = "TextBox13"
        '
        'chkkaydet
        '
        Me.chkkaydet.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chkkaydet.Location = New System.Drawing.Point(12, 103)
        Me.chkkaydet.Name = "chkkaydet"
        Me.chkkaydet.Size = New System.Drawing.Size(206, 20)
        Me.chkkaydet.TabIndex = 11
        Me.chkkaydet.Text = "Okutulduğunda kaydet "
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox2.Location = New System.Drawing.Point(12, 86)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(180, 20)
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.Text = "Windows Prog."
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox1.Location = New System.Drawing.Point(12, 69)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(216, 20)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "Her urun tek satır olsun"
        '
        'liste_temizle
        '
        Me.liste_temizle.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.liste_temizle.Location = New System.Drawing.Point(12, 52)
        Me.liste_temizle.Name = "liste_temizle"
        Me.liste_temizle.Size = New System.Drawing.Size(206, 20)
        Me.liste_temizle.TabIndex = 14
        Me.liste_temizle.Text = "Kaydedince listeyi temizle"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label22.Location = New System.Drawing.Point(12, 157)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(191, 16)
        Me.Label22.Text = "Veritabanı dosyası :"
        '
        'cbkadetsiniri
        '
        Me.cbkadetsiniri.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cbkadetsiniri.Location = New System.Drawing.Point(12, 138)
        Me.cbkadetsiniri.Name = "cbkadetsiniri"
        Me.cbkadetsiniri.Size = New System.Drawing.Size(206, 20)
        Me.cbkadetsiniri.TabIndex = 16
        Me.cbkadetsiniri.Text = "Kontrollu sayımda adet sınırı koy"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.cmbMikAsimi)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.txtAyiracCikis)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.cmbUzOnemliCikis)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.chkEksik)
        Me.TabPage2.Controls.Add(Me.chkHazir)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.txtEksikHaneCikis)
        Me.TabPage2.Controls.Add(Me.chkMiktar)
        Me.TabPage2.Controls.Add(Me.txtHazirHaneCikis)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.txtBarkodBas)
        Me.TabPage2.Controls.Add(Me.txtBarkodHaneGiris)
        Me.TabPage2.Controls.Add(Me.txtMiktarHaneGiris)
        Me.TabPage2.Controls.Add(Me.txtMiktarBas)
        Me.TabPage2.Controls.Add(Me.txtMiktarHaneCikis)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.txtBarkodHaneCikis)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.txtAyiracGiris)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.cmbUzOnemliGiris)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(228, 220)
        Me.TabPage2.Text = "Mal Kabul"
        '
        'cmbMikAsimi
        '
        Me.cmbMikAsimi.Items.Add("Evet")
        Me.cmbMikAsimi.Items.Add("Hayır")
        Me.cmbMikAsimi.Location = New System.Drawing.Point(37, 124)
        Me.cmbMikAsimi.Name = "cmbMikAsimi"
        Me.cmbMikAsimi.Size = New System.Drawing.Size(93, 22)
        Me.cmbMikAsimi.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(35, 110)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(97, 11)
        Me.Label29.Text = "Mik Aşımı İzin Ver"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(2, 198)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 13)
        Me.Label34.Text = "Hane:"
        '
        'txtAyiracCikis
        '
        Me.txtAyiracCikis.AcceptsTab = True
        Me.txtAyiracCikis.Location = New System.Drawing.Point(185, 148)
        Me.txtAyiracCikis.Name = "txtAyiracCikis"
        Me.txtAyiracCikis.Size = New System.Drawing.Size(43, 21)
        Me.txtAyiracCikis.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.5!, System.Drawing.FontStyle.Regular)
        Me.Label27.Location = New System.Drawing.Point(141, 151)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 14)
        Me.Label27.Text = "Ayıraç:"
        '
        'cmbUzOnemliCikis
        '
        Me.cmbUzOnemliCikis.Items.Add("Evet")
        Me.cmbUzOnemliCikis.Items.Add("Hayır")
        Me.cmbUzOnemliCikis.Location = New System.Drawing.Point(135, 124)
        Me.cmbUzOnemliCikis.Name = "cmbUzOnemliCikis"
        Me.cmbUzOnemliCikis.Size = New System.Drawing.Size(93, 22)
        Me.cmbUzOnemliCikis.TabIndex = 5
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(133, 110)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(116, 17)
        Me.Label33.Text = "Uzunluk Önemli mi?"
        '
        'chkEksik
        '
        Me.chkEksik.Checked = True
        Me.chkEksik.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEksik.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular)
        Me.chkEksik.Location = New System.Drawing.Point(180, 173)
        Me.chkEksik.Name = "chkEksik"
        Me.chkEksik.Size = New System.Drawing.Size(55, 19)
        Me.chkEksik.TabIndex = 7
        Me.chkEksik.Text = "Eksik"
        '
        'chkHazir
        '
        Me.chkHazir.Checked = True
        Me.chkHazir.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHazir.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular)
        Me.chkHazir.Location = New System.Drawing.Point(132, 173)
        Me.chkHazir.Name = "chkHazir"
        Me.chkHazir.Size = New System.Drawing.Size(62, 19)
        Me.chkHazir.TabIndex = 8
        Me.chkHazir.Text = "Hazir"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular)
        Me.Label43.Location = New System.Drawing.Point(87, 26)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(42, 14)
        Me.Label43.Text = "Miktar"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular)
        Me.Label45.Location = New System.Drawing.Point(37, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(47, 14)
        Me.Label45.Text = "Barkod"
        '
        'txtEksikHaneCikis
        '
        Me.txtEksikHaneCikis.AcceptsTab = True
        Me.txtEksikHaneCikis.Location = New System.Drawing.Point(184, 192)
        Me.txtEksikHaneCikis.Name = "txtEksikHaneCikis"
        Me.txtEksikHaneCikis.Size = New System.Drawing.Size(44, 21)
        Me.txtEksikHaneCikis.TabIndex = 11
        '
        'chkMiktar
        '
        Me.chkMiktar.Checked = True
        Me.chkMiktar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMiktar.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular)
        Me.chkMiktar.Location = New System.Drawing.Point(83, 173)
        Me.chkMiktar.Name = "chkMiktar"
        Me.chkMiktar.Size = New System.Drawing.Size(55, 19)
        Me.chkMiktar.TabIndex = 12
        Me.chkMiktar.Text = "Miktr"
        '
        'txtHazirHaneCikis
        '
        Me.txtHazirHaneCikis.AcceptsTab = True
        Me.txtHazirHaneCikis.Location = New System.Drawing.Point(136, 192)
        Me.txtHazirHaneCikis.Name = "txtHazirHaneCikis"
        Me.txtHazirHaneCikis.Size = New System.Drawing.Size(44, 21)
        Me.txtHazirHaneCikis.TabIndex = 13
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular)
        Me.Label40.Location = New System.Drawing.Point(37, 176)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(47, 14)
        Me.Label40.Text = "Barkod"
        '
        'txtBarkodBas
        '
        Me.txtBarkodBas.AcceptsTab = True
        Me.txtBarkodBas.Location = New System.Drawing.Point(37, 63)
        Me.txtBarkodBas.Name = "txtBarkodBas"
        Me.txtBarkodBas.Size = New System.Drawing.Size(44, 21)
        Me.txtBarkodBas.TabIndex = 15
        '
        'txtBarkodHaneGiris
        '
        Me.txtBarkodHaneGiris.AcceptsTab = True
        Me.txtBarkodHaneGiris.Location = New System.Drawing.Point(37, 40)
        Me.txtBarkodHaneGiris.Name = "txtBarkodHaneGiris"
        Me.txtBarkodHaneGiris.Size = New System.Drawing.Size(44, 21)
        Me.txtBarkodHaneGiris.TabIndex = 16
        '
        'txtMiktarHaneGiris
        '
        Me.txtMiktarHaneGiris.AcceptsTab = True
        Me.txtMiktarHaneGiris.Location = New System.Drawing.Point(86, 40)
        Me.txtMiktarHaneGiris.Name = "txtMiktarHaneGiris"
        Me.txtMiktarHaneGiris.Size = New System.Drawing.Size(44, 21)
        Me.txtMiktarHaneGiris.TabIndex = 17
        '
        'txtMiktarBas
        '
        Me.txtMiktarBas.AcceptsTab = True
        Me.txtMiktarBas.Location = New System.Drawing.Point(86, 63)
        Me.txtMiktarBas.Name = "txtMiktarBas"
        Me.txtMiktarBas.Size = New System.Drawing.Size(44, 21)
        Me.txtMiktarBas.TabIndex = 18
        '
        'txtMiktarHaneCikis
        '
        Me.txtMiktarHaneCikis.AcceptsTab = True
        Me.txtMiktarHaneCikis.Location = New System.Drawing.Point(87, 192)
        Me.txtMiktarHaneCikis.Name = "txtMiktarHaneCikis"
        Me.txtMiktarHaneCikis.Size = New System.Drawing.Size(44, 21)
        Me.txtMiktarHaneCikis.TabIndex = 19
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Location = New System.Drawing.Point(2, 67)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 13)
        Me.Label31.Text = "Başl.:"
        '
        'txtBarkodHaneCikis
        '
        Me.txtBarkodHaneCikis.AcceptsTab = True
        Me.txtBarkodHaneCikis.Location = New System.Drawing.Point(38, 192)
        Me.txtBarkodHaneCikis.Name = "txtBarkodHaneCikis"
        Me.txtBarkodHaneCikis.Size = New System.Drawing.Size(44, 21)
        Me.txtBarkodHaneCikis.TabIndex = 21
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(2, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 13)
        Me.Label30.Text = "Hane:"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(4, 91)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(230, 19)
        Me.Label32.Text = "Çıkış Ayarları..........................."
        '
        'txtAyiracGiris
        '
        Me.txtAyiracGiris.AcceptsTab = True
        Me.txtAyiracGiris.Location = New System.Drawing.Point(186, 63)
        Me.txtAyiracGiris.Name = "txtAyiracGiris"
        Me.txtAyiracGiris.Size = New System.Drawing.Size(43, 21)
        Me.txtAyiracGiris.TabIndex = 24
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.5!, System.Drawing.FontStyle.Regular)
        Me.Label28.Location = New System.Drawing.Point(143, 67)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 14)
        Me.Label28.Text = "Ayıraç:"
        '
        'cmbUzOnemliGiris
        '
        Me.cmbUzOnemliGiris.Items.Add("Evet")
        Me.cmbUzOnemliGiris.Items.Add("Hayır")
        Me.cmbUzOnemliGiris.Location = New System.Drawing.Point(136, 40)
        Me.cmbUzOnemliGiris.Name = "cmbUzOnemliGiris"
        Me.cmbUzOnemliGiris.Size = New System.Drawing.Size(93, 22)
        Me.cmbUzOnemliGiris.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(135, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(114, 17)
        Me.Label25.Text = "Uzunluk Önemli mi?"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(5, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(230, 20)
        Me.Label26.Text = "Giriş Ayarları............................"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtSatirOnEkSevkiyat)
        Me.TabPage5.Controls.Add(Me.txtSatirOnEkIade)
        Me.TabPage5.Controls.Add(Me.txtSatirOnEkSiparis)
        Me.TabPage5.Controls.Add(Me.txtSatirOnEkMalKabul)
        Me.TabPage5.Controls.Add(Me.txtSatirOnEkSayim)
        Me.TabPage5.Controls.Add(Me.Label52)
        Me.TabPage5.Controls.Add(Me.txtSevkiyatOnEki)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.txtIadeOnEki)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.txtSiparisOnEki)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.txtmalkabuloneki)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.txtsayimoneki)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.chksifre)
        Me.TabPage5.Controls.Add(Me.txtsifre)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.txtterminaladi)
        Me.TabPage5.Location = New System.Drawing.Point(0, 0)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(228, 220)
        Me.TabPage5.Text = "Genel Ayarlar"
        '
        'txtSatirOnEkSevkiyat
        '
        Me.txtSatirOnEkSevkiyat.Location = New System.Drawing.Point(169, 170)
        Me.txtSatirOnEkSevkiyat.Name = "txtSatirOnEkSevkiyat"
        Me.txtSatirOnEkSevkiyat.Size = New System.Drawing.Size(46, 21)
        Me.txtSatirOnEkSevkiyat.TabIndex = 32
        '
        'txtSatirOnEkIade
        '
        Me.txtSatirOnEkIade.Location = New System.Drawing.Point(169, 147)
        Me.txtSatirOnEkIade.Name = "txtSatirOnEkIade"
        Me.txtSatirOnEkIade.Size = New System.Drawing.Size(46, 21)
        Me.txtSatirOnEkIade.TabIndex = 31
        '
        'txtSatirOnEkSiparis
        '
        Me.txtSatirOnEkSiparis.Location = New System.Drawing.Point(169, 124)
        Me.txtSatirOnEkSiparis.Name = "txtSatirOnEkSiparis"
        Me.txtSatirOnEkSiparis.Size = New System.Drawing.Size(46, 21)
        Me.txtSatirOnEkSiparis.TabIndex = 30
        '
        'txtSatirOnEkMalKabul
        '
        Me.txtSatirOnEkMalKabul.Location = New System.Drawing.Point(169, 102)
        Me.txtSatirOnEkMalKabul.Name = "txtSatirOnEkMalKabul"
        Me.txtSatirOnEkMalKabul.Size = New System.Drawing.Size(46, 21)
        Me.txtSatirOnEkMalKabul.TabIndex = 29
        '
        'txtSatirOnEkSayim
        '
        Me.txtSatirOnEkSayim.Location = New System.Drawing.Point(169, 80)
        Me.txtSatirOnEkSayim.Name = "txtSatirOnEkSayim"
        Me.txtSatirOnEkSayim.Size = New System.Drawing.Size(46, 21)
        Me.txtSatirOnEkSayim.TabIndex = 28
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label52.Location = New System.Drawing.Point(151, 56)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(64, 21)
        Me.Label52.Text = "Satır On Ek"
        '
        'txtSevkiyatOnEki
        '
        Me.txtSevkiyatOnEki.Location = New System.Drawing.Point(133, 170)
        Me.txtSevkiyatOnEki.Name = "txtSevkiyatOnEki"
        Me.txtSevkiyatOnEki.Size = New System.Drawing.Size(31, 21)
        Me.txtSevkiyatOnEki.TabIndex = 19
        Me.txtSevkiyatOnEki.Text = "svk"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(10, 171)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(106, 20)
        Me.Label50.Text = "Sevkiyat Ön Eki..:"
        '
        'txtIadeOnEki
        '
        Me.txtIadeOnEki.Location = New System.Drawing.Point(133, 147)
        Me.txtIadeOnEki.Name = "txtIadeOnEki"
        Me.txtIadeOnEki.Size = New System.Drawing.Size(31, 21)
        Me.txtIadeOnEki.TabIndex = 16
        Me.txtIadeOnEki.Text = "ia"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(10, 148)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(89, 20)
        Me.Label49.Text = "İade Ön Eki..:"
        '
        'txtSiparisOnEki
        '
        Me.txtSiparisOnEki.Location = New System.Drawing.Point(133, 124)
        Me.txtSiparisOnEki.Name = "txtSiparisOnEki"
        Me.txtSiparisOnEki.Size = New System.Drawing.Size(31, 21)
        Me.txtSiparisOnEki.TabIndex = 13
        Me.txtSiparisOnEki.Text = "sp"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(10, 125)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(106, 20)
        Me.Label48.Text = "Sipariş Ön Eki..:"
        '
        'txtmalkabuloneki
        '
        Me.txtmalkabuloneki.Location = New System.Drawing.Point(133, 102)
        Me.txtmalkabuloneki.Name = "txtmalkabuloneki"
        Me.txtmalkabuloneki.Size = New System.Drawing.Size(31, 21)
        Me.txtmalkabuloneki.TabIndex = 10
        Me.txtmalkabuloneki.Text = "mk"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 103)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(117, 20)
        Me.Label47.Text = "Mal Kabul Ön Eki..:"
        '
        'txtsayimoneki
        '
        Me.txtsayimoneki.Location = New System.Drawing.Point(133, 80)
        Me.txtsayimoneki.Name = "txtsayimoneki"
        Me.txtsayimoneki.Size = New System.Drawing.Size(31, 21)
        Me.txtsayimoneki.TabIndex = 8
        Me.txtsayimoneki.Text = "sy"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 81)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(89, 20)
        Me.Label46.Text = "Sayım Ön Eki..:"
        '
        'chksifre
        '
        Me.chksifre.AutoCheck = False
        Me.chksifre.Location = New System.Drawing.Point(9, 55)
        Me.chksifre.Name = "chksifre"
        Me.chksifre.Size = New System.Drawing.Size(206, 20)
        Me.chksifre.TabIndex = 4
        Me.chksifre.Text = "Şifre Aktif"
        '
        'txtsifre
        '
        Me.txtsifre.Location = New System.Drawing.Point(115, 32)
        Me.txtsifre.Name = "txtsifre"
        Me.txtsifre.Size = New System.Drawing.Size(100, 21)
        Me.txtsifre.TabIndex = 3
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(9, 35)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 20)
        Me.Label42.Text = "Şifre"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(9, 9)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 20)
        Me.Label41.Text = "Terminal Adı..:"
        '
        'txtterminaladi
        '
        Me.txtterminaladi.Location = New System.Drawing.Point(115, 8)
        Me.txtterminaladi.Name = "txtterminaladi"
        Me.txtterminaladi.Size = New System.Drawing.Size(100, 21)
        Me.txtterminaladi.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txtvf2uz)
        Me.TabPage6.Controls.Add(Me.txtvf1uz)
        Me.TabPage6.Controls.Add(Me.txtvarcuz)
        Me.TabPage6.Controls.Add(Me.txtvf3yuz)
        Me.TabPage6.Controls.Add(Me.txtvadetuz)
        Me.TabPage6.Controls.Add(Me.txtvadiuz)
        Me.TabPage6.Controls.Add(Me.txtvbaruz)
        Me.TabPage6.Controls.Add(Me.Button6)
        Me.TabPage6.Controls.Add(Me.txtvfiyat3)
        Me.TabPage6.Controls.Add(Me.Label63)
        Me.TabPage6.Controls.Add(Me.txtvfiyat2)
        Me.TabPage6.Controls.Add(Me.txtvadet)
        Me.TabPage6.Controls.Add(Me.Label65)
        Me.TabPage6.Controls.Add(Me.Label66)
        Me.TabPage6.Controls.Add(Me.txtvfiyat)
        Me.TabPage6.Controls.Add(Me.txtvadi)
        Me.TabPage6.Controls.Add(Me.Label58)
        Me.TabPage6.Controls.Add(Me.txtvkadi)
        Me.TabPage6.Controls.Add(Me.txtvarticle)
        Me.TabPage6.Controls.Add(Me.txtvbarkod)
        Me.TabPage6.Controls.Add(Me.Label61)
        Me.TabPage6.Controls.Add(Me.txtvtablo)
        Me.TabPage6.Controls.Add(Me.Label57)
        Me.TabPage6.Controls.Add(Me.txtvtabani)
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.txtvsifre)
        Me.TabPage6.Controls.Add(Me.Label55)
        Me.TabPage6.Controls.Add(Me.Label54)
        Me.TabPage6.Controls.Add(Me.txtvSunucu)
        Me.TabPage6.Controls.Add(Me.Label60)
        Me.TabPage6.Controls.Add(Me.Label59)
        Me.TabPage6.Controls.Add(Me.Label62)
        Me.TabPage6.Controls.Add(Me.Label90)
        Me.TabPage6.Location = New System.Drawing.Point(0, 0)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(228, 220)
        Me.TabPage6.Text = "Veri Tabanı Bilgileri"
        '
        'txtvf2uz
        '
        Me.txtvf2uz.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvf2uz.Location = New System.Drawing.Point(210, 160)
        Me.txtvf2uz.Name = "txtvf2uz"
        Me.txtvf2uz.Size = New System.Drawing.Size(19, 19)
        Me.txtvf2uz.TabIndex = 60
        '
        'txtvf1uz
        '
        Me.txtvf1uz.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvf1uz.Location = New System.Drawing.Point(210, 137)
        Me.txtvf1uz.Name = "txtvf1uz"
        Me.txtvf1uz.Size = New System.Drawing.Size(19, 19)
        Me.txtvf1uz.TabIndex = 59
        '
        'txtvarcuz
        '
        Me.txtvarcuz.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvarcuz.Location = New System.Drawing.Point(210, 117)
        Me.txtvarcuz.Name = "txtvarcuz"
        Me.txtvarcuz.Size = New System.Drawing.Size(19, 19)
        Me.txtvarcuz.TabIndex = 58
        '
        'txtvf3yuz
        '
        Me.txtvf3yuz.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvf3yuz.Location = New System.Drawing.Point(89, 179)
        Me.txtvf3yuz.Name = "txtvf3yuz"
        Me.txtvf3yuz.Size = New System.Drawing.Size(27, 19)
        Me.txtvf3yuz.TabIndex = 57
        '
        'txtvadetuz
        '
        Me.txtvadetuz.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvadetuz.Location = New System.Drawing.Point(89, 159)
        Me.txtvadetuz.Name = "txtvadetuz"
        Me.txtvadetuz.Size = New System.Drawing.Size(27, 19)
        Me.txtvadetuz.TabIndex = 56
        '
        'txtvadiuz
        '
        Me.txtvadiuz.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvadiuz.Location = New System.Drawing.Point(89, 136)
        Me.txtvadiuz.Name = "txtvadiuz"
        Me.txtvadiuz.Size = New System.Drawing.Size(27, 19)
        Me.txtvadiuz.TabIndex = 55
        '
        'txtvbaruz
        '
        Me.txtvbaruz.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvbaruz.Location = New System.Drawing.Point(89, 116)
        Me.txtvbaruz.Name = "txtvbaruz"
        Me.txtvbaruz.Size = New System.Drawing.Size(27, 19)
        Me.txtvbaruz.TabIndex = 54
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(132, 181)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(97, 20)
        Me.Button6.TabIndex = 41
        Me.Button6.Text = "Kontrol Et"
        '
        'txtvfiyat3
        '
        Me.txtvfiyat3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvfiyat3.Location = New System.Drawing.Point(47, 179)
        Me.txtvfiyat3.Name = "txtvfiyat3"
        Me.txtvfiyat3.Size = New System.Drawing.Size(40, 19)
        Me.txtvfiyat3.TabIndex = 35
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label63.Location = New System.Drawing.Point(8, 179)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(79, 20)
        Me.Label63.Text = "Fiyat3"
        '
        'txtvfiyat2
        '
        Me.txtvfiyat2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvfiyat2.Location = New System.Drawing.Point(152, 160)
        Me.txtvfiyat2.Name = "txtvfiyat2"
        Me.txtvfiyat2.Size = New System.Drawing.Size(52, 19)
        Me.txtvfiyat2.TabIndex = 34
        '
        'txtvadet
        '
        Me.txtvadet.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvadet.Location = New System.Drawing.Point(47, 159)
        Me.txtvadet.Name = "txtvadet"
        Me.txtvadet.Size = New System.Drawing.Size(40, 19)
        Me.txtvadet.TabIndex = 33
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label65.Location = New System.Drawing.Point(8, 159)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(79, 20)
        Me.Label65.Text = "Adet"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label66.Location = New System.Drawing.Point(121, 158)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(59, 20)
        Me.Label66.Text = "Fiyat2"
        '
        'txtvfiyat
        '
        Me.txtvfiyat.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvfiyat.Location = New System.Drawing.Point(152, 137)
        Me.txtvfiyat.Name = "txtvfiyat"
        Me.txtvfiyat.Size = New System.Drawing.Size(52, 19)
        Me.txtvfiyat.TabIndex = 26
        '
        'txtvadi
        '
        Me.txtvadi.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvadi.Location = New System.Drawing.Point(47, 136)
        Me.txtvadi.Name = "txtvadi"
        Me.txtvadi.Size = New System.Drawing.Size(40, 19)
        Me.txtvadi.TabIndex = 25
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label58.Location = New System.Drawing.Point(8, 136)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(79, 20)
        Me.Label58.Text = "Adı"
        '
        'txtvkadi
        '
        Me.txtvkadi.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvkadi.Location = New System.Drawing.Point(68, 28)
        Me.txtvkadi.Name = "txtvkadi"
        Me.txtvkadi.Size = New System.Drawing.Size(76, 19)
        Me.txtvkadi.TabIndex = 3
        '
        'txtvarticle
        '
        Me.txtvarticle.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvarticle.Location = New System.Drawing.Point(152, 117)
        Me.txtvarticle.Name = "txtvarticle"
        Me.txtvarticle.Size = New System.Drawing.Size(52, 19)
        Me.txtvarticle.TabIndex = 17
        '
        'txtvbarkod
        '
        Me.txtvbarkod.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvbarkod.Location = New System.Drawing.Point(47, 116)
        Me.txtvbarkod.Name = "txtvbarkod"
        Me.txtvbarkod.Size = New System.Drawing.Size(40, 19)
        Me.txtvbarkod.TabIndex = 16
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label61.Location = New System.Drawing.Point(8, 68)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(59, 20)
        Me.Label61.Text = "Tablo Adı"
        '
        'txtvtablo
        '
        Me.txtvtablo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvtablo.Location = New System.Drawing.Point(93, 68)
        Me.txtvtablo.Name = "txtvtablo"
        Me.txtvtablo.Size = New System.Drawing.Size(136, 19)
        Me.txtvtablo.TabIndex = 15
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label57.Location = New System.Drawing.Point(8, 48)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(79, 20)
        Me.Label57.Text = "Veri tabanı"
        '
        'txtvtabani
        '
        Me.txtvtabani.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvtabani.Location = New System.Drawing.Point(93, 48)
        Me.txtvtabani.Name = "txtvtabani"
        Me.txtvtabani.Size = New System.Drawing.Size(136, 19)
        Me.txtvtabani.TabIndex = 9
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label56.Location = New System.Drawing.Point(143, 27)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(28, 20)
        Me.Label56.Text = "Şifre"
        '
        'txtvsifre
        '
        Me.txtvsifre.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvsifre.Location = New System.Drawing.Point(172, 28)
        Me.txtvsifre.Name = "txtvsifre"
        Me.txtvsifre.Size = New System.Drawing.Size(57, 19)
        Me.txtvsifre.TabIndex = 6
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label55.Location = New System.Drawing.Point(8, 28)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(66, 20)
        Me.Label55.Text = "Kullanıcı Adı"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label54.Location = New System.Drawing.Point(8, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(59, 20)
        Me.Label54.Text = "Sunucu"
        '
        'txtvSunucu
        '
        Me.txtvSunucu.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.txtvSunucu.Location = New System.Drawing.Point(93, 7)
        Me.txtvSunucu.Name = "txtvSunucu"
        Me.txtvSunucu.Size = New System.Drawing.Size(136, 19)
        Me.txtvSunucu.TabIndex = 0
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label60.Location = New System.Drawing.Point(8, 116)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(79, 20)
        Me.Label60.Text = "Barkod"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label59.Location = New System.Drawing.Point(121, 115)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(59, 20)
        Me.Label59.Text = "Article"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label62.Location = New System.Drawing.Point(121, 135)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(59, 20)
        Me.Label62.Text = "fiyat"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label90.Location = New System.Drawing.Point(8, 88)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(221, 29)
        Me.Label90.Text = "İlk giriş kutuları karşılık gelen alan adı ikinciler ise karakter sayısıdır."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 247)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(46, 20)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "İptal"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(115, 247)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 20)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Kaydet"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(37, 247)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 20)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Klavye"
        '
        'ınputPanel1
        '
        Me.ınputPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ınputPanel1.Name = "ınputPanel1"
        Me.ınputPanel1.Size = New System.Drawing.Size(100, 100)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(238, 280)
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.Location = New System.Drawing.Point(12, 139)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(208, 26)
        Me.Label51.Text = "Şifre değiştirilmediyse 00000 dir"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(115, 101)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(72, 20)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "İptal"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(37, 101)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(72, 20)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Tamam"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(37, 51)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(100, 20)
        Me.Label44.Text = "Şifreyi Giriniz"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(37, 74)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox14.Size = New System.Drawing.Size(150, 21)
        Me.TextBox14.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(8, 175)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(221, 20)
        Me.Button7.TabIndex = 41
        Me.Button7.Text = "Bilgileri Kontrol Et"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox15.Location = New System.Drawing.Point(47, 151)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(40, 19)
        Me.TextBox15.TabIndex = 35
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label64.Location = New System.Drawing.Point(8, 151)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(79, 20)
        Me.Label64.Text = "Fiyat3"
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox16.Location = New System.Drawing.Point(152, 132)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(52, 19)
        Me.TextBox16.TabIndex = 34
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox17.Location = New System.Drawing.Point(47, 131)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(40, 19)
        Me.TextBox17.TabIndex = 33
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label67.Location = New System.Drawing.Point(8, 131)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(79, 20)
        Me.Label67.Text = "Adet"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label68.Location = New System.Drawing.Point(121, 130)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(59, 20)
        Me.Label68.Text = "Fiyat2"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox18.Location = New System.Drawing.Point(152, 109)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(52, 19)
        Me.TextBox18.TabIndex = 26
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox19.Location = New System.Drawing.Point(47, 108)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(40, 19)
        Me.TextBox19.TabIndex = 25
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label69.Location = New System.Drawing.Point(8, 108)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(79, 20)
        Me.Label69.Text = "Adı"
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox20.Location = New System.Drawing.Point(68, 28)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(76, 19)
        Me.TextBox20.TabIndex = 3
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox21.Location = New System.Drawing.Point(152, 89)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(52, 19)
        Me.TextBox21.TabIndex = 17
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox22.Location = New System.Drawing.Point(47, 88)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(40, 19)
        Me.TextBox22.TabIndex = 16
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label70.Location = New System.Drawing.Point(8, 68)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(59, 20)
        Me.Label70.Text = "Tablo Adı"
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox23.Location = New System.Drawing.Point(93, 68)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(136, 19)
        Me.TextBox23.TabIndex = 15
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label71.Location = New System.Drawing.Point(8, 48)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(79, 20)
        Me.Label71.Text = "Veri tabanı"
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox24.Location = New System.Drawing.Point(93, 48)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(136, 19)
        Me.TextBox24.TabIndex = 9
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label72.Location = New System.Drawing.Point(143, 27)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(28, 20)
        Me.Label72.Text = "Şifre"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox25.Location = New System.Drawing.Point(172, 28)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(57, 19)
        Me.TextBox25.TabIndex = 6
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label73.Location = New System.Drawing.Point(8, 28)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(66, 20)
        Me.Label73.Text = "Kullanıcı Adı"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label74.Location = New System.Drawing.Point(8, 7)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(59, 20)
        Me.Label74.Text = "Sunucu"
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox26.Location = New System.Drawing.Point(93, 7)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(136, 19)
        Me.TextBox26.TabIndex = 0
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label75.Location = New System.Drawing.Point(8, 88)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(79, 20)
        Me.Label75.Text = "Barkod"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label76.Location = New System.Drawing.Point(121, 87)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(59, 20)
        Me.Label76.Text = "Article"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label77.Location = New System.Drawing.Point(121, 107)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(59, 20)
        Me.Label77.Text = "fiyat"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(8, 175)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(221, 20)
        Me.Button8.TabIndex = 41
        Me.Button8.Text = "Bilgileri Kontrol Et"
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox27.Location = New System.Drawing.Point(47, 151)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(40, 19)
        Me.TextBox27.TabIndex = 35
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label78.Location = New System.Drawing.Point(8, 151)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(79, 20)
        Me.Label78.Text = "Fiyat3"
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox28.Location = New System.Drawing.Point(152, 132)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(52, 19)
        Me.TextBox28.TabIndex = 34
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox29.Location = New System.Drawing.Point(47, 131)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(40, 19)
        Me.TextBox29.TabIndex = 33
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label79.Location = New System.Drawing.Point(8, 131)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(79, 20)
        Me.Label79.Text = "Adet"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label80.Location = New System.Drawing.Point(121, 130)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(59, 20)
        Me.Label80.Text = "Fiyat2"
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox30.Location = New System.Drawing.Point(152, 109)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(52, 19)
        Me.TextBox30.TabIndex = 26
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox31.Location = New System.Drawing.Point(47, 108)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(40, 19)
        Me.TextBox31.TabIndex = 25
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label81.Location = New System.Drawing.Point(8, 108)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 20)
        Me.Label81.Text = "Adı"
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox32.Location = New System.Drawing.Point(68, 28)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(76, 19)
        Me.TextBox32.TabIndex = 3
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox33.Location = New System.Drawing.Point(152, 89)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(52, 19)
        Me.TextBox33.TabIndex = 17
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox34.Location = New System.Drawing.Point(47, 88)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(40, 19)
        Me.TextBox34.TabIndex = 16
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label82.Location = New System.Drawing.Point(8, 68)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(59, 20)
        Me.Label82.Text = "Tablo Adı"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox35.Location = New System.Drawing.Point(93, 68)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(136, 19)
        Me.TextBox35.TabIndex = 15
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label83.Location = New System.Drawing.Point(8, 48)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(79, 20)
        Me.Label83.Text = "Veri tabanı"
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox36.Location = New System.Drawing.Point(93, 48)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(136, 19)
        Me.TextBox36.TabIndex = 9
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label84.Location = New System.Drawing.Point(143, 27)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(28, 20)
        Me.Label84.Text = "Şifre"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox37.Location = New System.Drawing.Point(172, 28)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(57, 19)
        Me.TextBox37.TabIndex = 6
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label85.Location = New System.Drawing.Point(8, 28)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(66, 20)
        Me.Label85.Text = "Kullanıcı Adı"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label86.Location = New System.Drawing.Point(8, 7)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(59, 20)
        Me.Label86.Text = "Sunucu"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox38.Location = New System.Drawing.Point(93, 7)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(136, 19)
        Me.TextBox38.TabIndex = 0
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label87.Location = New System.Drawing.Point(8, 88)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(79, 20)
        Me.Label87.Text = "Barkod"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label88.Location = New System.Drawing.Point(121, 87)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(59, 20)
        Me.Label88.Text = "Article"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label89.Location = New System.Drawing.Point(121, 107)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 20)
        Me.Label89.Text = "fiyat"
        '
        'chkSadeceBarkodAl
        '
        Me.chkSadeceBarkodAl.Location = New System.Drawing.Point(7, 30)
        Me.chkSadeceBarkodAl.Name = "chkSadeceBarkodAl"
        Me.chkSadeceBarkodAl.Size = New System.Drawing.Size(206, 20)
        Me.chkSadeceBarkodAl.TabIndex = 22
        Me.chkSadeceBarkodAl.Text = "Sadece Barkod Al"
        '
        'sayim_ayar
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(236, 280)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "sayim_ayar"
        Me.Text = "Ayarlar Sayfası"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
