Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.IO
''' <summary>
''' The module-level fields act as one shared settings store for the whole program. dosya_oku loads
''' them from the file at dosya_adi and ayar_yaz writes them back. The import routines veri_al and
''' onlineVeriAl read them to size the local SQL Server CE tables and to cut each incoming record
''' into fields.
''' </summary>
Module sayim_modul
    ''' <summary>
    ''' sayım ayarlarını oluşturmak ve hesap etmek için gerekli ortak (public) değişkenler
    ''' </summary>
    Dim cEngine As SqlCeEngine
    ''' <summary>
    ''' Of these four output settings, only cikti_adet_uzunluk is used for a check in this module,
    ''' by adetSayisiKontrol; the others are only loaded and saved here.
    ''' </summary>
    Public cikti_uzunluk_onemli As Boolean = True
    Public cikti_ayirac_karakter As String = ";"
    Public cikti_barkod_uzunluk As Integer = 13
    Public cikti_adet_uzunluk As Integer = 4
    ''' <summary>
    ''' True makes veri_al cut each import line at fixed character positions. False makes it split
    ''' the line on giris_ayirac_karakter instead.
    ''' </summary>
    Public giris_uzunluk_onemli As Boolean = True
    Public giris_ayirac_karakter As String = ";"
    ''' <summary>
    ''' What each giris_*_sutun value means depends on sutunNoSutunBaslangic and
    ''' giris_uzunluk_onemli. With character-position mode (1) and fixed-width input, it is the
    ''' one-based character where the field starts, and Mid needs it to be at least 1. In every
    ''' other combination it is a zero-based index into the parsed row, and in column-number mode
    ''' also into the width table of TABLO_OLUSTUR.
    ''' </summary>
    Public giris_barkod_sutun As Integer = 0
    ''' <summary>
    ''' Fixed-width parsing reads exactly this many characters for the field. TABLO_OLUSTUR makes
    ''' the matching nvarchar column one character wider; for example, 13 gives nvarchar(14).
    ''' </summary>
    Public giris_barkod_uzunluk As Integer = 13
    Public giris_kodu_sutun As Integer = 1
    Public giris_kodu_uzunluk As Integer = 12
    Public giris_fiyat_sutun As Integer = 2
    Public giris_fiyat_uzunluk As Integer = 10
    Public kontrollu_fiyat_hesapla As Boolean = False
    Public kaydedince_temizle As Boolean = True
    Public giris_adet_sutun As Integer = 3
    Public giris_adet_uzunluk As Integer = 10
    Public ayni_urun_tek_satir As Boolean = True
    ''' <summary>
    ''' Chooses the code page veri_al uses to decode the import file. Decoding with the wrong one
    ''' changes every non-ASCII character in the kodu and article values.
    ''' </summary>
    Public windows_tabanli_mi As Boolean = True
    ''' <summary>
    ''' giriş dosyasındaki ilk sütunun bilgilerinin hangi sütundan başladığı
    ''' 0 ise deli->sütun numarası kullanılır
    ''' Hücre uzunlukları seçilir
    ''' 1 ise başlangıç karakteri ve sütun uzunluğu verilir
    ''' </summary>
    Public sutunNoSutunBaslangic As Integer = 0
    Public onlineKaydet As Boolean = False
    ''' <summary>
    ''' The second and third price fields have a default width of 0. A fixed-width import therefore
    ''' reads nothing for them and stores "0".
    ''' </summary>
    Public girisFiyat2Sutun As Integer = 4
    Public girisFiyat2Uzunluk As Integer = 0
    Public girisFiyat3Sutun As Integer = 5
    Public girisFiyat3Uzunluk As Integer = 0
    Public hesaplananFiyat As String = "fiyati"
    ' sdf veritabanında tablao primery key ile oluşturuluyermi
    Public primeryKey As Boolean = True
    ''' <summary>
    ''' Adetsiz mal girişi yapılabilir mi.
    ''' </summary>
    Public adettomiktar As Boolean = False
    ''' <summary>
    ''' In this module this flag decides which dialog urunyokuyariver shows, and whether that dialog
    ''' can ever return True.
    ''' </summary>
    Public uyariSesi As Boolean = True
    Public cikti_fiyat_uzunluk As Integer = 4
    Public yazici_portu As String = "com4"
    Public sipbarkodyaz As Boolean = True
    Public dosyaIslemi As Integer = 1
    Public dosyaYolu As String = "\my documents"
    Public giris_article_sutun As Integer = 6
    Public giris_article_uzunluk As Integer = 25
    Public Adetkontrolu As Boolean = False
    Public depoolsunmu As Boolean = False
    Public depouzunluk As Integer = 5
    Public ciktiDosyasiTipi As String = "txt"
    Public ciktiTerminalAdi As String = "t1"
    Public ciktiterminaluzunluk As Integer = 5
    Public ciktiterminalekle As Boolean = False
    Public sifre As String = "00000"
    Public sifresor As Boolean = True
    ''' <summary>
    ''' Path of the settings file. Its lines map one-to-one, in order, onto the fields listed in
    ''' dosya_oku, in the default-writing branch of dosya_oku and in ayar_yaz. veri_al also opens
    ''' this file before it reads an import file.
    ''' </summary>
    Public dosya_adi As String = "c:\pssv461.dll"
    ''' <summary>
    ''' Path of the local SQL Server CE database. dosya_oku replaces it from the settings file, and
    ''' every SqlCe connection string in this module is built from its current value.
    ''' </summary>
    Public veri_yolu As String = "c:\pssdatav4sql3.sdf"
    Public sayimOnEk As String = "SY"
    Public siparisOnEk As String = "SP"
    Public malKabulOnEk As String = "MK"
    Public iadeOnEk As String = "IA"
    Public sevkiyatOnEk As String = "SV"
    Public SatirSonEksayim As String = ""
    Public SatirSonEksevkiyat As String = ""
    Public SatirSonEkiade As String = ""
    Public SatirSonEkmalKabul As String = ""
    Public SatirSonEksiparis As String = ""
    Public aciklama2depo As Boolean = False
    ''' <summary>
    ''' Target width for sifirDoldur. A value of 0 or less turns zero padding off.
    ''' </summary>
    Public adetSifir As Integer = 0
    Public zaman2depo As Boolean = False
' sevkiyat değişkenleri
    Public sevk_mal As String
    Public dtSevk_Mal As New DataTable("tablo")
    Public sevk_malDevam As Boolean
    Public mygridStyle As New DataGridTableStyle()
    ''' <summary>
    ''' *****Sayım sevkiyat değişkenleri sform lar arasında kullanılacak değişkenler
    ''' </summary>
    ''' <remarks>gelen veriyi aktaran modul bu değişken içinde saklar</remarks>
    Public tamSurum As Boolean = True ' sifre sorulacak mı
    Public sadeceBarkodAl As Boolean = True
    ''' <summary>
    ''' Log text built by veri_al and onlineVeriAl. Each clears it first, then appends one line per
    ''' connection result, rejected insert or empty record, so callers can show it after the import
    ''' returns.
    ''' </summary>
    Public veriAlSonucBilgisi As String

    ''' <summary>
    ''' These m_s_ settings are declared As String but initialised from numbers. VB turns the
    ''' literals into text, and dosya_oku stores whatever text the file line holds.
    ''' </summary>
    Public m_s_barkodHaneGiris As String = 13

    ''' <summary>
    ''' When True, TABLO_OLUSTUR sizes the stok columns from the x_*_uz widths that onlineVeriAl
    ''' truncates to, instead of the giris_* widths used by veri_al.
    ''' </summary>
    Public x_onlineCalis As Boolean = False
    Public m_s_barkodBasGiris As String = 1

    ''' <summary>
    ''' x_sunucu, x_kadi, x_sifre and x_vt become the DataSource, UserID, Password and
    ''' InitialCatalog of the SQL Server connection string built in onlineVeriAl.
    ''' </summary>
    Public x_sunucu As String = ""
    Public m_s_miktarHaneGiris As String = 0

    Public x_kadi As String = ""
    Public m_s_miktarBasGiris As String = 0

    Public x_sifre As String = ""
    Public m_s_uzOnemliGiris As String = 1

    Public x_vt As String = ""
    Public m_s_ayiracGiris As String = ";"

    ''' <summary>
    ''' Source table and column expressions for the SELECT in onlineVeriAl. An empty column setting
    ''' becomes the literal '' so its alias still exists. x_barkod is also placed in WHERE and ORDER
    ''' BY, so it has to be set.
    ''' </summary>
    Public x_tablo As String = ""
    Public x_barkod As String = ""
    Public x_adi As String = ""
    Public x_article As String = ""
    Public x_adet As String = ""
    Public x_fiyati As String = ""
    Public x_fiyati2 As String = ""
    Public x_fiyati3 As String = ""
    ''' <summary>
    ''' Maximum number of characters kept per field in onlineVeriAl; a width of 0 makes Mid return
    ''' an empty string. TABLO_OLUSTUR makes each column one character wider than its width, so
    ''' truncated values fit.
    ''' </summary>
    Public x_bar_uz As Integer = 0
    Public x_adi_uz As Integer = 0
    Public x_act_uz As Integer = 0
    Public x_adet_uz As Integer = 0
    Public x_f1_uz As Integer = 0
    Public x_f2_uz As Integer = 0
    Public x_f3_uz As Integer = 0

    ''' <summary>
    ''' Settings for barkodpetkin. When barkodParcala is True, the item code and the quantity are
    ''' cut out of the scanned barcode at these one-based start positions and lengths.
    ''' </summary>
    Public barkodParcala As Boolean = False
    Public barkodBaslangic As Integer = 2
    Public barkodkarekterSayisi As Integer = 5
    Public barkodSayiyaCevir As Boolean = False
    Public barkodmikbasla As Integer = 8
    Public barkodmikuz As Integer = 5
    ''' <summary>
    ''' A comma-separated list of prefixes. barkodpetkin looks for the first two characters of the
    ''' barcode anywhere in this whole string with InStr, so any substring of it counts as a match.
    ''' </summary>
    Public barkodOnEk As String = "22,24,26,27,28,29"

    Public m_s_uzOnemliCikis As String = 1
    Public m_s_ayiracCikis As String = ";"
    Public m_s_miktarAsimi As String = 1
    Public m_s_barkodHaneCikis As String = 13
    Public m_s_miktarHaneCikis As String = 0
    Public m_s_hazirHaneCikis As String = 0
    Public m_s_eksikHaneCikis As String = 0
    Public m_s_miktarCikis As String = 1
    Public m_s_hazirCikis As String = 1
    Public m_s_eksikCikis As String = 1

    Public Sub messagever()
        If uyariSesi = True Then
        End If
    End Sub

    ''' <summary>
    ''' Asks the user what to do with an unrecognised barcode and returns True only when it should
    ''' still be added to the list. With uyariSesi True, the Yes/No box reappears on No and the loop
    ''' ends only on Yes, which returns False. Otherwise a Yes/No/Cancel box returns True on Yes and
    ''' False on Cancel, and reappears on No.
    ''' </summary>
    Public Function urunyokuyariver(ByVal brkd As String) As Boolean

        Dim a As MsgBoxResult
        urunyokuyariver = False
        If uyariSesi = True Then
            Do
                a = MsgBox("Hatalı Barkod.:" + vbCrLf + brkd + vbCrLf + "Devam etmek için YES e basınız ", MsgBoxStyle.DefaultButton2 Or _
                MsgBoxStyle.YesNo)
                If a = MsgBoxResult.Yes Then
                    urunyokuyariver = False
                    Exit Do
                End If
                If a = MsgBoxResult.Cancel Then
                    urunyokuyariver = False
                    Exit Do
                End If
            Loop
        Else
            Do
                a = System.Windows.Forms.MessageBox.Show("Hatalı Barkod.:" + vbCrLf + brkd + vbCrLf + "Listeye eklemek için YES iptal için CANCEL", "SYVIVO", _
               MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                ' DialogResult and MsgBoxResult share the numeric values for Yes and Cancel. That
                ' is why the MessageBox result stored in a MsgBoxResult can be compared this way.
                If a = MsgBoxResult.Yes Then
                    urunyokuyariver = True
                    Exit Do
                End If
                If a = MsgBoxResult.Cancel Then
                    urunyokuyariver = False
                    Exit Do
                End If
            Loop

        End If
    End Function


    ''' <summary>
    ''' Shows the missing-barcode warning again and again until the user presses Yes, so the caller
    ''' waits until the message is acknowledged.
    ''' </summary>
    Public Sub urunlistedeyokuyariver(ByVal brkd As String)
        Do
        Loop While System.Windows.Forms.MessageBox.Show("Hareket Dosyasında ilgili barkod YOK" + vbCrLf + "Barkod.:" + vbCrLf + brkd, "SYVIVO", _
        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No

    End Sub

    ''' <summary>
    ''' Creates the stok, sevkiyat and mal_kabul tables inside the database at veri_yolu. The
    ''' database file must already exist, which is why callers run CreateLocalDatabase first. Each
    ''' stok column is the configured field width plus one, so values cut to the field width fit.
    ''' </summary>
    Public Sub TABLO_OLUSTUR()
        Dim cn1 As SqlCeConnection = New SqlCeConnection()
        ' The connection string raises the size limit that SQL Server CE enforces for the file to
        ' 512 MB, the same value every other connection in this module uses.
        cn1.ConnectionString = "Data Source=" + veri_yolu + ";max database size=512"
        Application.DoEvents()
        Dim cmd1 As New SqlCeCommand()
        ' The connection is opened before the Try, so a failed Open goes straight to the caller
        ' without reaching Finally. veri_al and onlineVeriAl catch it and report that the database
        ' could not be created.
        cn1.Open()
        Try
            cn1.CreateCommand()

            cmd1.Connection = cn1
            ' Online mode sizes the columns from the x_*_uz widths, each passed through Int before
            ' one is added.
            If x_onlineCalis = True Then
                cmd1.CommandText = "CREATE TABLE stok(" & _
                "barkod nvarchar(" & (Int(x_bar_uz) + 1).ToString & ") " + IIf(primeryKey, "PRIMARY KEY", "") + _
                ",kodu nvarchar(" & (Int(x_adi_uz) + 1).ToString & ")" & _
                ",fiyati nvarchar(" & (Int(x_f1_uz) + 1).ToString & ")" & _
                "," & _
                "adet nvarchar(" & (Int(x_adet_uz) + 1).ToString & ")" & _
                ",fiyati2 nvarchar(" & (Int(x_f2_uz) + 1).ToString & ")" & _
                "," & _
                "fiyati3 nvarchar(" & (Int(x_f3_uz) + 1).ToString & ")" & _
                "," & _
                "article nvarchar(" & (Int(x_act_uz) + 1).ToString & ")" & ")"

            Else
                ' Character-position mode sizes each column from its own giris_*_uzunluk setting,
                ' regardless of column numbers.
                If sutunNoSutunBaslangic = 1 Then
                    cmd1.CommandText = "CREATE TABLE stok(" & _
                    "barkod nvarchar(" & (giris_barkod_uzunluk + 1).ToString & ") " + IIf(primeryKey, "PRIMARY KEY", "") + _
                    ",kodu nvarchar(" & (giris_kodu_uzunluk + 1).ToString & ")" & _
                    ",fiyati nvarchar(" & (giris_fiyat_uzunluk + 1).ToString & ")" & _
                    "," & _
                    "adet nvarchar(" & (giris_adet_uzunluk + 1).ToString & ")" & _
                    ",fiyati2 nvarchar(" & (girisFiyat2Uzunluk + 1).ToString & ")" & _
                    "," & _
                    "fiyati3 nvarchar(" & (girisFiyat3Uzunluk + 1).ToString & ")" & _
                    "," & _
                    "article nvarchar(" & (giris_article_uzunluk + 1).ToString & ")" & ")"

                Else
                    ' In column-number mode, each field's width is looked up in sutunUzunluklari
                    ' by that field's column number. veri_al uses the same lookup to cut
                    ' separator-split values, so the two places must change together. With the
                    ' default numbers 0 to 6, each field gets its own width, for example barkod 13
                    ' + 1 = 14; swapping two column numbers swaps the widths too.
                    Dim barkodsat As Integer
                    Dim adedsat As Integer
                    Dim fiyatisat As Integer
                    Dim fiyati2sat As Integer
                    Dim fiyati3sat As Integer
                    Dim kodusat As Integer
                    Dim articlesat As Integer
                    ' Dim (7) gives eight slots, numbered 0 to 7. Slot 7 is never set and stays 0,
                    ' and any column number above 7 throws IndexOutOfRangeException.
                    Dim sutunUzunluklari(7) As Integer
                    sutunUzunluklari(0) = giris_barkod_uzunluk + 1
                    sutunUzunluklari(1) = giris_kodu_uzunluk + 1
                    sutunUzunluklari(2) = giris_fiyat_uzunluk + 1
                    sutunUzunluklari(3) = giris_adet_uzunluk + 1
                    sutunUzunluklari(4) = girisFiyat2Uzunluk + 1
                    sutunUzunluklari(5) = girisFiyat3Uzunluk + 1
                    sutunUzunluklari(6) = giris_article_uzunluk + 1
                    barkodsat = sutunUzunluklari(giris_barkod_sutun)
                    adedsat = sutunUzunluklari(giris_adet_sutun)
                    fiyatisat = sutunUzunluklari(giris_fiyat_sutun)
                    fiyati2sat = sutunUzunluklari(girisFiyat2Sutun)
                    fiyati3sat = sutunUzunluklari(girisFiyat3Sutun)
                    kodusat = sutunUzunluklari(giris_kodu_sutun)
                    articlesat = sutunUzunluklari(giris_article_sutun)

                    cmd1.CommandText = "CREATE TABLE stok(" & _
                    "barkod nvarchar(" & barkodsat.ToString & ") " + IIf(primeryKey, "PRIMARY KEY", "") + _
                    ",kodu nvarchar(" & kodusat.ToString & ")" & _
                    ",fiyati nvarchar(" & fiyatisat.ToString & ")" & _
                    "," & _
                    "adet nvarchar(" & adedsat.ToString & ")" & _
                    ",fiyati2 nvarchar(" & fiyati2sat.ToString & ")" & _
                    "," & _
                    "fiyati3 nvarchar(" & fiyati3sat.ToString & ")" & _
                    "," & _
                    "article nvarchar(" & articlesat.ToString & ")" & ")"


                End If

            End If
            ' stok is created first. If it fails, for example because the table already exists,
            ' the exception skips the creation of sevkiyat and mal_kabul.
            cmd1.ExecuteNonQuery()

            ' The sevkiyat and mal_kabul tables have fixed column widths that do not depend on any
            ' setting.
            cmd1.CommandText = "CREATE TABLE sevkiyat(barkod nvarchar(30), adet nvarchar(20),hazir nvarchar(20),eksik nvarchar(20))"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "CREATE TABLE mal_kabul(barkod nvarchar(30), adet nvarchar(20),hazir nvarchar(20),eksik nvarchar(20))"
            cmd1.ExecuteNonQuery()
        Finally
            ' Runs whether or not a CREATE TABLE throws, and the exception still reaches the
            ' caller afterwards.
            cn1.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Replaces every single quote with a backtick, so a value placed inside the '...' literals of
    ''' the INSERT strings below cannot end the literal early. For example, O'NEIL is stored as
    ''' O`NEIL.
    ''' </summary>
    Public Function sql_temizle(ByVal sql_str As String) As String
        sql_temizle = sql_str.Replace("'", "`")
    End Function

    ''' <summary>
    ''' Copies rows from a SQL Server table into the local stok table. When a local database already
    ''' exists it first offers to rebuild it; answering No keeps the old rows and adds to them. It
    ''' then reads the source with one SELECT and inserts the rows one by one, writing progress to
    ''' uy_label and problems to veriAlSonucBilgisi. It returns True only if the connection opened
    ''' and reading finished; failed single inserts do not change the result.
    ''' </summary>
    Public Function onlineVeriAl(ByRef uy_label As Label) As Boolean


        ' Rebuilding means CreateLocalDatabase deletes the file and TABLO_OLUSTUR creates empty
        ' tables again. A failure in either one ends the import with False before the server is
        ' contacted.
        If File.Exists(veri_yolu) = True Then
            If MsgBox("Sayim veritabani yenilensin mi?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    CreateLocalDatabase()
                    TABLO_OLUSTUR()
                Catch ex As Exception
                    MsgBox("Veri Tabanı yaratılamadı. Sql ce yuklu olmayabilir. " + vbCrLf _
                    + "Yol doğru olmayabilir..:" + "\" + veri_yolu + vbCrLf + "Bellek yetersiz olabilir")
                    Return False
                End Try
            End If
        Else
            Try
                CreateLocalDatabase()
                TABLO_OLUSTUR()
            Catch ex As Exception
                MsgBox("Veri Tabanı yaratılamadı. Sql ce yuklu olmayabilir. " + vbCrLf _
                + "Yol doğru olmayabilir..:" + "\" + veri_yolu + vbCrLf + "Bellek yetersiz olabilir")
                Return False
            End Try
        End If

        ' Cleared here so the log describes only this run.
        veriAlSonucBilgisi = ""
        ' One local connection and command stay open for the whole import and are reused by every
        ' INSERT.
        Dim cn As SqlCeConnection = New SqlCeConnection()
        cn.ConnectionString = "Data Source=" + veri_yolu + ";max database size=512"
        Dim cmd As New SqlCeCommand()
        cmd.Connection = cn
        cn.Open()

        Dim conn_str As String
        Dim baglan As Boolean
        ' SqlConnectionStringBuilder assembles the keyword pairs from the stored server, database,
        ' user and password settings.
        conn_str = (New SqlConnectionStringBuilder With {.DataSource = x_sunucu, .InitialCatalog = x_vt, .UserID = x_kadi, .Password = x_sifre}).ConnectionString

        Dim sql_select As String

        ' Each empty column setting is replaced by the literal '' so the result always carries the
        ' seven aliases the reader asks for; for example, with x_adet = "" the select list
        ' contains '' as adet. Rows whose barkod expression equals '' are filtered out on the
        ' server, and the rest arrive sorted by it.
        sql_select = "select  " + IIf(x_barkod = "", "''", x_barkod) + " as barkod , " &
                       " " + IIf(x_adet = "", "''", x_adet) + " as adet , " &
                       " " + IIf(x_adi = "", "''", x_adi) + " as kodu , " &
                        " " + IIf(x_article = "", "''", x_article) + " as article , " &
                       " " + IIf(x_fiyati = "", "''", x_fiyati) + " as fiyati , " &
                       " " + IIf(x_fiyati2 = "", "''", x_fiyati2) + " as fiyati2 , " &
                       " " + IIf(x_fiyati3 = "", "''", x_fiyati3) + " as fiyati3 from " +
                       x_tablo + " where " + x_barkod + "<>'' order by " + x_barkod
        Dim sc As New SqlClient.SqlConnection(conn_str)
        Dim cmdsql As New SqlClient.SqlCommand(sql_select, sc)
        ' baglan records whether the reader opened. A connection or query error is caught and
        ' logged with its message, and the function then returns False without reading anything.
        baglan = False
        Dim oReader As SqlClient.SqlDataReader = Nothing
        Try
            cmdsql.Connection = sc
            sc.Open()
            oReader = cmdsql.ExecuteReader
            veriAlSonucBilgisi = veriAlSonucBilgisi + "Bağlandı" + vbCrLf
            baglan = True
        Catch ex As Exception

            veriAlSonucBilgisi = veriAlSonucBilgisi + "Bağlanamadı ..." + ex.Message + vbCrLf

        End Try
        If baglan = True Then
            Dim topkayit As Integer = 0
            Try
                While oReader.Read()
                    ' Rows with an empty barkod are skipped and not counted, so topkayit numbers
                    ' only the rows an insert was tried for.
                    If oReader.Item("barkod").ToString.Length > 0 Then
                        topkayit += 1
                        Try
                            ' Every value is cut to its x_*_uz width with Mid and passed through
                            ' sql_temizle. In the price and article values, commas are first
                            ' turned into dots; for example, fiyati 12,50 with x_f1_uz = 10 is
                            ' stored as 12.50.
                            cmd.CommandText = "INSERT INTO stok(barkod,kodu,fiyati,adet,fiyati2,fiyati3,article) VALUES('" _
                     + sql_temizle(Mid(oReader.Item("barkod").ToString, 1, x_bar_uz)) + "','" + sql_temizle(Mid(oReader.Item("kodu").ToString, 1, x_adi_uz)) + "','" +
                   sql_temizle(Mid(oReader.Item("fiyati").ToString.Replace(",", "."), 1, x_f1_uz)) + "','" + _
                   sql_temizle(Mid(oReader.Item("adet").ToString, 1, x_adet_uz)) + "','" + sql_temizle(Mid(oReader.Item("fiyati2").ToString.Replace(",", "."), 1, x_f2_uz)) + "','" +
                   sql_temizle(Mid(oReader.Item("fiyati3").ToString.Replace(",", "."), 1, x_f3_uz)) + "','" + _
                   sql_temizle(Mid(oReader.Item("article").ToString.Replace(",", "."), 1, x_act_uz)) + "')"

                            cmd.ExecuteNonQuery()
                        Catch ex As Exception
                            ' If the failed insert also closed the local connection, it is
                            ' reopened so later rows can still be written. The log line gives the
                            ' running count and names a repeated barkod as the likely cause; with
                            ' primeryKey True, the PRIMARY KEY rejects a repeated barkod.
                            If cn.State <> ConnectionState.Open Then
                                cn.Close()
                                cn.Open()
                            End If
                            veriAlSonucBilgisi = veriAlSonucBilgisi + topkayit.ToString + " . satırda hatalı kayıt var.( Buyuk olasılıkla tekrar eden barkod (" + oReader.Item("barkod").ToString + "))" + vbCrLf

                        End Try
                        ' The label is refreshed every 50 rows, and DoEvents lets the form repaint
                        ' during the long loop. For example, after 150 rows the label shows 150.
                        If topkayit Mod 50 = 0 Then
                            uy_label.Text = "Veriler Aliniyor" + "     Alinan Kayit Sayisi.........:   " + topkayit.ToString
                            System.Windows.Forms.Application.DoEvents()

                        End If
                    End If

                End While
                ' Reached only when the reader has finished. An exception while reading or
                ' converting a row returns False instead, and the rows inserted before it stay in
                ' the table.
                onlineVeriAl = True
            Catch ex As Exception
                onlineVeriAl = False
            End Try
        Else
            onlineVeriAl = False
        End If
        ' Both connections are closed on every path that reaches here, including the one where the
        ' server connection failed.
        sc.Close()
        cn.Close()

    End Function



    ''' <summary>
    ''' Imports a text file into the local stok table, using the same rebuild prompt as
    ''' onlineVeriAl. It reads dosya line by line, cuts each line into seven fields either at fixed
    ''' character positions or on the separator, and inserts one row per line. It returns True when
    ''' the whole file was read, and False when the file is missing, when reading throws, or when
    ''' the database could not be built.
    ''' </summary>
    Public Function veri_al(ByVal dosya As String, ByRef uy_label As Label) As Boolean

        If File.Exists(veri_yolu) = True Then
            If MsgBox("Sayim veritabani yenilensin mi?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    CreateLocalDatabase()
                    TABLO_OLUSTUR()
                Catch ex As Exception
                    MsgBox("Veri Tabanı yaratılamadı. Sql ce yuklu olmayabilir. " + vbCrLf _
                    + "Yol doğru olmayabilir..:" + "\" + veri_yolu + vbCrLf + "Bellek yetersiz olabilir")
                    Return False
                End Try
            End If
        Else
            Try
                CreateLocalDatabase()
                TABLO_OLUSTUR()
            Catch ex As Exception
                MsgBox("Veri Tabanı yaratılamadı. Sql ce yuklu olmayabilir. " + vbCrLf _
                + "Yol doğru olmayabilir..:" + "\" + veri_yolu + vbCrLf + "Bellek yetersiz olabilir")
                Return False
            End Try
        End If
        veriAlSonucBilgisi = ""
        ' One local connection and command are reused for all rows of the import.
        Dim cn As SqlCeConnection = New SqlCeConnection()
        cn.ConnectionString = "Data Source=" + veri_yolu + ";max database size=512"
        Dim cmd As New SqlCeCommand()
        cmd.Connection = cn

        cn.Open()


        ' A missing import file shows a message and returns False. By then the local database may
        ' already have been rebuilt above.
        If File.Exists(dosya) = True Then
            Dim bosluksız_barkod_uz As Integer
            Dim bosluksız_adet_uz As Integer
            Dim bosluksız_fiyati_uz As Integer
            Dim bosluksız_fiyati2_uz As Integer
            Dim bosluksız_fiyati3_uz As Integer
            Dim bosluksız_kodu_uz As Integer
            Dim bosluksız_article_uz As Integer
            Dim barkodbasla As Integer
            Dim adetbasla As Integer
            Dim fiyatibasla As Integer
            Dim fiyati2başla As Integer
            Dim fiyati3başla As Integer
            Dim kodubasla As Integer
            Dim sutunBas0 As Integer
            Dim sutunBas1 As Integer
            Dim sutunBas2 As Integer
            Dim sutunBas3 As Integer
            Dim sutunBas4 As Integer
            Dim sutunBas5 As Integer
            Dim articlebasla As Integer
            Dim sutunBas As Integer
            Dim stream As StreamReader

            ' The settings file at dosya_adi is opened and closed again before anything is read.
            ' If it cannot be opened, the exception leaves veri_al here, outside the Try below.
            stream = New StreamReader(dosya_adi)
            stream.Close()
            If windows_tabanli_mi = True Then
                stream = New StreamReader(dosya, System.Text.Encoding.GetEncoding(1254))
            Else
                stream = New StreamReader(dosya, System.Text.Encoding.GetEncoding(857))
            End If

            Dim satir As String
            Dim sutunsrt(20) As String
            Dim gelen_barkod As String = ""
            ' In fixed-width column-number mode, each sutunBasN is the one-based start of the
            ' field that follows field N, in the order barkod, kodu, fiyati, adet, fiyati2,
            ' fiyati3, article. With the defaults (widths 13, 12, 10, 10, 0, 0 and ";"), kodu
            ' starts at 15, fiyati at 28, adet at 39, fiyati2 at 50, fiyati3 at 51 and article at
            ' 52.
            bosluksız_barkod_uz = giris_barkod_uzunluk
            sutunBas0 = 1 + giris_barkod_uzunluk + giris_ayirac_karakter.Length
            bosluksız_kodu_uz = giris_kodu_uzunluk
            sutunBas1 = 1 + giris_barkod_uzunluk + (2 * giris_ayirac_karakter.Length) + giris_kodu_uzunluk
            bosluksız_fiyati_uz = giris_fiyat_uzunluk
            sutunBas2 = 1 + giris_barkod_uzunluk + (3 * giris_ayirac_karakter.Length) + giris_kodu_uzunluk + giris_fiyat_uzunluk
            bosluksız_adet_uz = giris_adet_uzunluk
            sutunBas3 = sutunBas2 + bosluksız_adet_uz + 1
            bosluksız_fiyati2_uz = girisFiyat2Uzunluk
            sutunBas4 = sutunBas3 + bosluksız_fiyati2_uz + 1
            bosluksız_fiyati3_uz = girisFiyat3Uzunluk
            sutunBas5 = sutunBas4 + bosluksız_fiyati3_uz + 1
            bosluksız_article_uz = giris_article_uzunluk
            barkodbasla = giris_barkod_sutun
            kodubasla = giris_kodu_sutun
            fiyatibasla = giris_fiyat_sutun
            adetbasla = giris_adet_sutun
            fiyati2başla = girisFiyat2Sutun
            fiyati3başla = girisFiyat3Sutun
            articlebasla = giris_article_sutun
            sutunBas = sutunNoSutunBaslangic
            Dim sayac As Integer = 0
            ' The same width table as in TABLO_OLUSTUR, indexed by column number. In separator
            ' mode with column numbers, each value is cut to this width so it fits the column
            ' created there.
            Dim sutunUzunluklari(7) As Integer
            sutunUzunluklari(0) = giris_barkod_uzunluk + 1
            sutunUzunluklari(1) = giris_kodu_uzunluk + 1
            sutunUzunluklari(2) = giris_fiyat_uzunluk + 1
            sutunUzunluklari(3) = giris_adet_uzunluk + 1
            sutunUzunluklari(4) = girisFiyat2Uzunluk + 1
            sutunUzunluklari(5) = girisFiyat3Uzunluk + 1
            sutunUzunluklari(6) = giris_article_uzunluk + 1

            Try
                While stream.Peek <> -1
                    satir = stream.ReadLine

                    If satir.Length > 2 Then
                        sayac += 1
                        If giris_uzunluk_onemli Then

                            ' In fixed-width mode the seven fields are stored in sutunsrt in field
                            ' order. Any field other than barkod and kodu that is empty after
                            ' trimming becomes "0". Mid returns an empty string when a start lies
                            ' past the end of the line, so a short line gives "0" rather than an
                            ' error.
                            If sutunBas = 0 Then
                                sutunsrt(0) = Trim(Mid(satir, 1, bosluksız_barkod_uz))
                                sutunsrt(1) = Trim(Mid(satir, sutunBas0, bosluksız_kodu_uz))
                                sutunsrt(2) = IIf(Trim(Mid(satir, sutunBas1, bosluksız_fiyati_uz)) = "", "0", Trim(Mid(satir, sutunBas1, bosluksız_fiyati_uz)))
                                sutunsrt(3) = IIf(Trim(Mid(satir, sutunBas2, bosluksız_adet_uz)) = "", "0", Trim(Mid(satir, sutunBas2, bosluksız_adet_uz)))
                                sutunsrt(4) = IIf(Trim(Mid(satir, sutunBas3, bosluksız_fiyati2_uz)) = "", "0", Trim(Mid(satir, sutunBas3, bosluksız_fiyati2_uz)))
                                sutunsrt(5) = IIf(Trim(Mid(satir, sutunBas4, bosluksız_fiyati3_uz)) = "", "0", Trim(Mid(satir, sutunBas4, bosluksız_fiyati3_uz)))
                                sutunsrt(6) = IIf(Trim(Mid(satir, sutunBas5, bosluksız_article_uz)) = "", "0", Trim(Mid(satir, sutunBas5, bosluksız_article_uz)))


                            Else
                                ' In character-position mode, each giris_*_sutun value is used
                                ' directly as the one-based start. A 0 there makes Mid throw,
                                ' which ends the import with False.
                                sutunsrt(0) = Trim(Mid(satir, barkodbasla, bosluksız_barkod_uz))
                                sutunsrt(1) = Trim(Mid(satir, kodubasla, bosluksız_kodu_uz))

                                sutunsrt(2) = IIf(Trim(Mid(satir, fiyatibasla, bosluksız_fiyati_uz)) = "", "0", Trim(Mid(satir, fiyatibasla, bosluksız_fiyati_uz)))
                                sutunsrt(3) = IIf(Trim(Mid(satir, adetbasla, bosluksız_adet_uz)) = "", "0", Trim(Mid(satir, adetbasla, bosluksız_adet_uz)))
                                sutunsrt(4) = IIf(Trim(Mid(satir, fiyati2başla, bosluksız_fiyati2_uz)) = "", "0", Trim(Mid(satir, fiyati2başla, bosluksız_fiyati2_uz)))
                                sutunsrt(5) = IIf(Trim(Mid(satir, fiyati3başla, bosluksız_fiyati3_uz)) = "", "0", Trim(Mid(satir, fiyati3başla, bosluksız_fiyati3_uz)))
                                sutunsrt(6) = IIf(Trim(Mid(satir, articlebasla, bosluksız_article_uz)) = "", "0", Trim(Mid(satir, articlebasla, bosluksız_article_uz)))
                            End If

                        Else


                            ' Seven extra separators are added to the line before splitting, so
                            ' Split returns at least eight elements and column numbers 0 to 7 can
                            ' be indexed even when the line has fewer fields. For example, 123;ABC
                            ' becomes 123;ABC;;;;;;; and yields 123, ABC and seven empty strings.
                            ' Missing fields here stay empty rather than becoming "0".
                            Dim ssatir(15) As String
                            ssatir(0) = satir
                            ssatir(1) = ""
                            ssatir(2) = giris_ayirac_karakter
                            ssatir(3) = ""
                            ssatir(4) = giris_ayirac_karakter
                            ssatir(5) = ""
                            ssatir(6) = giris_ayirac_karakter
                            ssatir(7) = ""
                            ssatir(8) = giris_ayirac_karakter
                            ssatir(9) = ""
                            ssatir(10) = giris_ayirac_karakter
                            ssatir(11) = ""
                            ssatir(12) = giris_ayirac_karakter
                            ssatir(13) = ""
                            ssatir(14) = giris_ayirac_karakter
                            ssatir(15) = ""
                            satir = String.Concat(ssatir)
                            sutunsrt = satir.Split(giris_ayirac_karakter)
                        End If
                        ' In column-number mode, every value is taken from sutunsrt at the field's
                        ' giris_*_sutun index, and separator rows are also cut to sutunUzunluklari
                        ' at that index. In character-position mode, fixed-width rows are already
                        ' in slots 0 to 6, while separator rows are taken by giris_*_sutun without
                        ' cutting.
                        If sutunBas = 0 Then
                            If giris_uzunluk_onemli = True Then
                                ' gelen_barkod keeps the escaped barkod so that an empty one can
                                ' be skipped and a rejected one named in the log.
                                gelen_barkod = sql_temizle(sutunsrt(barkodbasla))
                                cmd.CommandText = "INSERT INTO stok(barkod,kodu,fiyati,adet,fiyati2,fiyati3,article) VALUES('" _
                                    + sql_temizle(sutunsrt(barkodbasla)) + "','" + sql_temizle(sutunsrt(kodubasla)) + "','" _
                                    + sql_temizle(sutunsrt(fiyatibasla).Replace(",", ".")) + "','" + sql_temizle(sutunsrt(adetbasla)) _
                                    + "','" + sql_temizle(sutunsrt(fiyati2başla).Replace(",", ".")) + "','" + sql_temizle(sutunsrt(fiyati3başla).Replace(",", ".")) + _
                                    "','" + sql_temizle(sutunsrt(articlebasla).Replace(",", ".")) & "')"
                            Else
                                gelen_barkod = sql_temizle(Mid(sutunsrt(barkodbasla), 1, sutunUzunluklari(barkodbasla)))
                                cmd.CommandText = "INSERT INTO stok(barkod,kodu,fiyati,adet,fiyati2,fiyati3,article) VALUES('" _
                                    + sql_temizle(Mid(sutunsrt(barkodbasla), 1, sutunUzunluklari(barkodbasla))) + "','" + sql_temizle(Mid(sutunsrt(kodubasla), 1, sutunUzunluklari(kodubasla))) + "','" _
                                    + sql_temizle(Mid(sutunsrt(fiyatibasla).Replace(",", "."), 1, sutunUzunluklari(fiyatibasla))) + "','" + sql_temizle(Mid(sutunsrt(adetbasla), 1, sutunUzunluklari(adetbasla))) _
                                    + "','" + sql_temizle(Mid(sutunsrt(fiyati2başla).Replace(",", "."), 1, sutunUzunluklari(fiyati2başla))) + "','" + sql_temizle(Mid(sutunsrt(fiyati3başla).Replace(",", "."), 1, sutunUzunluklari(fiyati3başla))) + _
                                    "','" + sql_temizle(Mid(sutunsrt(articlebasla).Replace(",", "."), 1, sutunUzunluklari(articlebasla))) & "')"

                            End If
                        Else
                            If giris_uzunluk_onemli = True Then
                                gelen_barkod = sql_temizle(sutunsrt(0))
                                cmd.CommandText = "INSERT INTO stok(barkod,kodu,fiyati,adet,fiyati2,fiyati3,article) VALUES('" _
                                    + sql_temizle(sutunsrt(0)) + "','" + sql_temizle(sutunsrt(1)) + "','" _
                                    + sql_temizle(sutunsrt(2).Replace(",", ".")) + "','" + sql_temizle(sutunsrt(3)) _
                                    + "','" + sql_temizle(sutunsrt(4).Replace(",", ".")) + "','" + sql_temizle(sutunsrt(5).Replace(",", ".")) + _
                                    "','" + sql_temizle(sutunsrt(6).Replace(",", ".")) & "')"

                            Else

                                gelen_barkod = sql_temizle(sutunsrt(barkodbasla))

                                cmd.CommandText = "INSERT INTO stok(barkod,kodu,fiyati,adet,fiyati2,fiyati3,article) VALUES('" _
                                   + sql_temizle(sutunsrt(barkodbasla)) + "','" + sql_temizle(sutunsrt(kodubasla)) + "','" _
                                   + sql_temizle(sutunsrt(fiyatibasla).Replace(",", ".")) + "','" + sql_temizle(sutunsrt(adetbasla)) _
                                   + "','" + sql_temizle(sutunsrt(fiyati2başla).Replace(",", ".")) + "','" + sql_temizle(sutunsrt(fiyati3başla).Replace(",", ".")) + _
                                          "','" + sql_temizle(sutunsrt(articlebasla).Replace(",", ".")) & "')"

                            End If

                        End If
                        ' An empty barkod is not inserted; the line is logged as an empty record
                        ' and the loop continues.
                        If gelen_barkod <> "" Then
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As Exception
                                ' Same handling as in onlineVeriAl: the connection is reopened if
                                ' needed and the line is logged with sayac, so one bad line does
                                ' not stop the import.
                                If cn.State <> ConnectionState.Open Then
                                    cn.Close()
                                    cn.Open()
                                End If
                                veriAlSonucBilgisi = veriAlSonucBilgisi + sayac.ToString + " . satırda hatalı kayıt var.( Buyuk olasılıkla tekrar eden barkod (" + gelen_barkod + "))" + vbCrLf
                            End Try
                        Else
                            veriAlSonucBilgisi = veriAlSonucBilgisi + sayac.ToString + " . satırda boş kayıt var." + vbCrLf
                        End If
                        ' Progress is updated every 50 counted lines, the same way as in
                        ' onlineVeriAl.
                        If sayac Mod 50 = 0 Then
                            uy_label.Text = "Veriler Aliniyor" + "     Alinan Kayit Sayisi.........:   " + sayac.ToString
                            System.Windows.Forms.Application.DoEvents()

                        End If

                    End If

                End While
                ' Set only after the last line has been read. Any exception while parsing a line
                ' jumps to the Catch and returns False, and the rows inserted before it stay in
                ' the table.
                veri_al = True
            Catch ex As Exception
                veri_al = False

            End Try
            ' The reader is closed after the Try, so it is released both when the loop ends and
            ' when it throws.
            stream.Close()


        Else
            MsgBox(dosya + " dosyası bulunamadı...")
            veri_al = False
        End If
        cn.Close()

    End Function
    ''' <summary>
    ''' Deletes any existing database file at veri_yolu and creates an empty one with the same 512
    ''' MB limit as the connection strings. Every earlier row is lost, and TABLO_OLUSTUR must then
    ''' create the tables.
    ''' </summary>
    Private Sub CreateLocalDatabase()

        ' Delete existing SDF file.

        If File.Exists(veri_yolu) = True Then File.Delete(veri_yolu)


        cEngine = New SqlCeEngine("Data Source=" + veri_yolu + ";max database size=512")

        ' Create local database.

        cEngine.CreateDatabase()

    End Sub

    ''' <summary>
    ''' Returns True when the typed key should be rejected. Digits, comma, period and backspace
    ''' pass, and the result stays False unless a rule sets it. A second comma is rejected when the
    ''' TextBox already contains one; for example, typing "," into 12,5 returns True.
    ''' </summary>
    Public Function sayisal_giris(ByVal sender As Object, ByVal kr As Char) As Boolean

        Dim sKontol As String
        sKontol = "1234567890,." & vbBack
        ' sender is converted to TextBox here, so any other control type throws
        ' InvalidCastException.
        Dim myColumn As System.Windows.Forms.TextBox = sender
        If InStr(sKontol, kr) <= 0 Then
            sayisal_giris = True
        End If

        If kr = "," Then
            If InStr(myColumn.Text, ",") > 0 Then
                sayisal_giris = True
            End If

        End If


    End Function
    ''' <summary>
    ''' Loads every setting from dosya_adi, one line per field in a fixed order. When the file does
    ''' not exist, it is created from the current values instead. The order here, in the writing
    ''' branch below and in ayar_yaz must stay identical. New settings go at the end of all three
    ''' lists so that older files still load their earlier lines.
    ''' </summary>
    Public Sub dosya_oku()
        If File.Exists(dosya_adi) = True Then
            Dim sw As StreamReader = File.OpenText(dosya_adi)
            Try
                ' Each trimmed line is converted to the field's type, for example "True" to
                ' Boolean and "13" to Integer.
                cikti_uzunluk_onemli = Trim(sw.ReadLine)
                ' Separator lines are read without Trim, so a space or tab separator survives.
                ' m_s_ayiracGiris is read the same way, while m_s_ayiracCikis is trimmed.
                cikti_ayirac_karakter = sw.ReadLine
                cikti_barkod_uzunluk = Trim(sw.ReadLine)
                cikti_adet_uzunluk = Trim(sw.ReadLine)
                giris_uzunluk_onemli = Trim(sw.ReadLine)
                giris_ayirac_karakter = sw.ReadLine
                giris_barkod_sutun = Trim(sw.ReadLine)
                giris_barkod_uzunluk = Trim(sw.ReadLine)
                giris_kodu_sutun = Trim(sw.ReadLine)
                giris_kodu_uzunluk = Trim(sw.ReadLine)
                giris_fiyat_sutun = Trim(sw.ReadLine)
                giris_fiyat_uzunluk = Trim(sw.ReadLine)
                kontrollu_fiyat_hesapla = Trim(sw.ReadLine)
                kaydedince_temizle = Trim(sw.ReadLine)
                giris_adet_sutun = Trim(sw.ReadLine)
                giris_adet_uzunluk = Trim(sw.ReadLine)
                ayni_urun_tek_satir = Trim(sw.ReadLine)
                windows_tabanli_mi = Trim(sw.ReadLine)
                sutunNoSutunBaslangic = Trim(sw.ReadLine)
                onlineKaydet = Trim(sw.ReadLine)
                girisFiyat2Sutun = Trim(sw.ReadLine)
                girisFiyat2Uzunluk = Trim(sw.ReadLine)
                girisFiyat3Sutun = Trim(sw.ReadLine)
                girisFiyat3Uzunluk = Trim(sw.ReadLine)
                hesaplananFiyat = Trim(sw.ReadLine)
                ' The database path comes from the settings file, so running dosya_oku before the
                ' SqlCe routines makes them use the configured file.
                veri_yolu = Trim(sw.ReadLine)
                primeryKey = Trim(sw.ReadLine)
                adettomiktar = Trim(sw.ReadLine)
                uyariSesi = Trim(sw.ReadLine)
                cikti_fiyat_uzunluk = Trim(sw.ReadLine)
                yazici_portu = Trim(sw.ReadLine)
                sipbarkodyaz = Trim(sw.ReadLine)
                dosyaIslemi = Trim(sw.ReadLine)
                dosyaYolu = Trim(sw.ReadLine)
                giris_article_sutun = Trim(sw.ReadLine)
                giris_article_uzunluk = Trim(sw.ReadLine)
                Adetkontrolu = Trim(sw.ReadLine)
                depoolsunmu = Trim(sw.ReadLine)
                depouzunluk = Trim(sw.ReadLine)
                ciktiDosyasiTipi = Trim(sw.ReadLine)
                ciktiTerminalAdi = Trim(sw.ReadLine)
                ciktiterminaluzunluk = Trim(sw.ReadLine)
                ciktiterminalekle = Trim(sw.ReadLine)
                sifre = Trim(sw.ReadLine)
                sifresor = Trim(sw.ReadLine)
                m_s_barkodHaneGiris = Trim(sw.ReadLine)
                m_s_barkodBasGiris = Trim(sw.ReadLine)
                m_s_miktarHaneGiris = Trim(sw.ReadLine)
                m_s_miktarBasGiris = Trim(sw.ReadLine)
                m_s_uzOnemliGiris = Trim(sw.ReadLine)
                m_s_ayiracGiris = sw.ReadLine
                m_s_uzOnemliCikis = Trim(sw.ReadLine)
                m_s_ayiracCikis = Trim(sw.ReadLine)
                m_s_miktarAsimi = Trim(sw.ReadLine)
                m_s_barkodHaneCikis = Trim(sw.ReadLine)
                m_s_miktarHaneCikis = Trim(sw.ReadLine)
                m_s_hazirHaneCikis = Trim(sw.ReadLine)
                m_s_eksikHaneCikis = Trim(sw.ReadLine)
                m_s_miktarCikis = Trim(sw.ReadLine)
                m_s_hazirCikis = Trim(sw.ReadLine)
                m_s_eksikCikis = Trim(sw.ReadLine)
                SatirSonEkiade = Trim(sw.ReadLine)
                SatirSonEkmalKabul = Trim(sw.ReadLine)
                SatirSonEksayim = Trim(sw.ReadLine)
                SatirSonEksevkiyat = Trim(sw.ReadLine)
                SatirSonEksiparis = Trim(sw.ReadLine)
                aciklama2depo = Trim(sw.ReadLine)
                adetSifir = Trim(sw.ReadLine)
                x_onlineCalis = Trim(sw.ReadLine)
                x_sunucu = Trim(sw.ReadLine)
                x_kadi = Trim(sw.ReadLine)
                x_sifre = Trim(sw.ReadLine)
                x_vt = Trim(sw.ReadLine)
                x_tablo = Trim(sw.ReadLine)
                x_barkod = Trim(sw.ReadLine)
                x_adi = Trim(sw.ReadLine)
                x_article = Trim(sw.ReadLine)
                x_adet = Trim(sw.ReadLine)
                x_fiyati = Trim(sw.ReadLine)
                x_fiyati2 = Trim(sw.ReadLine)
                x_fiyati3 = Trim(sw.ReadLine)
                x_act_uz = Trim(sw.ReadLine)
                x_adet_uz = Trim(sw.ReadLine)
                x_adi_uz = Trim(sw.ReadLine)
                x_bar_uz = Trim(sw.ReadLine)
                x_f1_uz = Trim(sw.ReadLine)
                x_f2_uz = Trim(sw.ReadLine)
                x_f3_uz = Trim(sw.ReadLine)
                zaman2depo = Trim(sw.ReadLine)
                barkodParcala = Trim(sw.ReadLine)
                barkodBaslangic = Trim(sw.ReadLine)
                barkodkarekterSayisi = Trim(sw.ReadLine)
                barkodSayiyaCevir = Trim(sw.ReadLine)
                barkodmikbasla = Trim(sw.ReadLine)
                barkodmikuz = Trim(sw.ReadLine)
                barkodOnEk = Trim(sw.ReadLine)
                sadeceBarkodAl = Trim(sw.ReadLine)
            Catch ex As Exception

            End Try
            ' A failed conversion ends the reading silently. A file shorter than the list does the
            ' same once Trim turns the Nothing from ReadLine into "", which a Boolean or Integer
            ' cannot take. Fields before that point keep the file's values, and the rest keep
            ' their current values.
            sw.Close()
        Else
            ' On first run the file is written with the current in-memory values, in the order the
            ' read branch expects, so a later dosya_oku reads them back unchanged.
            Dim sw As StreamWriter = File.CreateText(dosya_adi)
            sw.WriteLine(cikti_uzunluk_onemli)
            sw.WriteLine(cikti_ayirac_karakter)
            sw.WriteLine(cikti_barkod_uzunluk)
            sw.WriteLine(cikti_adet_uzunluk)
            sw.WriteLine(giris_uzunluk_onemli)
            sw.WriteLine(giris_ayirac_karakter)
            sw.WriteLine(giris_barkod_sutun)
            sw.WriteLine(giris_barkod_uzunluk)
            sw.WriteLine(giris_kodu_sutun)
            sw.WriteLine(giris_kodu_uzunluk)
            sw.WriteLine(giris_fiyat_sutun)
            sw.WriteLine(giris_fiyat_uzunluk)
            sw.WriteLine(kontrollu_fiyat_hesapla)
            sw.WriteLine(kaydedince_temizle)
            sw.WriteLine(giris_adet_sutun)
            sw.WriteLine(giris_adet_uzunluk)
            sw.WriteLine(ayni_urun_tek_satir)
            sw.WriteLine(windows_tabanli_mi)
            sw.WriteLine(sutunNoSutunBaslangic)
            sw.WriteLine(onlineKaydet)
            sw.WriteLine(girisFiyat2Sutun)
            sw.WriteLine(girisFiyat2Uzunluk)
            sw.WriteLine(girisFiyat3Sutun)
            sw.WriteLine(girisFiyat3Uzunluk)
            sw.WriteLine(hesaplananFiyat)
            sw.WriteLine(veri_yolu)
            sw.WriteLine(primeryKey)
            sw.WriteLine(adettomiktar)
            sw.WriteLine(uyariSesi)
            sw.WriteLine(cikti_fiyat_uzunluk)
            sw.WriteLine(yazici_portu)
            sw.WriteLine(sipbarkodyaz)
            sw.WriteLine(dosyaIslemi)
            sw.WriteLine(dosyaYolu)
            sw.WriteLine(giris_article_sutun)
            sw.WriteLine(giris_article_uzunluk)
            sw.WriteLine(Adetkontrolu)
            sw.WriteLine(depoolsunmu)
            sw.WriteLine(depouzunluk)
            sw.WriteLine(ciktiDosyasiTipi)
            sw.WriteLine(ciktiTerminalAdi)
            sw.WriteLine(ciktiterminaluzunluk)
            sw.WriteLine(ciktiterminalekle)
            sw.WriteLine(sifre)
            sw.WriteLine(sifresor)
            sw.WriteLine(m_s_barkodHaneGiris)
            sw.WriteLine(m_s_barkodBasGiris)
            sw.WriteLine(m_s_miktarHaneGiris)
            sw.WriteLine(m_s_miktarBasGiris)
            sw.WriteLine(m_s_uzOnemliGiris)
            sw.WriteLine(m_s_ayiracGiris)
            sw.WriteLine(m_s_uzOnemliCikis)
            sw.WriteLine(m_s_ayiracCikis)
            sw.WriteLine(m_s_miktarAsimi)
            sw.WriteLine(m_s_barkodHaneCikis)
            sw.WriteLine(m_s_miktarHaneCikis)
            sw.WriteLine(m_s_hazirHaneCikis)
            sw.WriteLine(m_s_eksikHaneCikis)
            sw.WriteLine(m_s_miktarCikis)
            sw.WriteLine(m_s_hazirCikis)
            sw.WriteLine(m_s_eksikCikis)
            sw.WriteLine(SatirSonEkiade)
            sw.WriteLine(SatirSonEkmalKabul)
            sw.WriteLine(SatirSonEksayim)
            sw.WriteLine(SatirSonEksevkiyat)
            sw.WriteLine(SatirSonEksiparis)
            sw.WriteLine(aciklama2depo)
            sw.WriteLine(adetSifir)
            sw.WriteLine(x_onlineCalis)
            sw.WriteLine(x_sunucu)
            sw.WriteLine(x_kadi)
            sw.WriteLine(x_sifre)
            sw.WriteLine(x_vt)
            sw.WriteLine(x_tablo)
            sw.WriteLine(x_barkod)
            sw.WriteLine(x_adi)
            sw.WriteLine(x_article)
            sw.WriteLine(x_adet)
            sw.WriteLine(x_fiyati)
            sw.WriteLine(x_fiyati2)
            sw.WriteLine(x_fiyati3)
            sw.WriteLine(x_act_uz)
            sw.WriteLine(x_adet_uz)
            sw.WriteLine(x_adi_uz)
            sw.WriteLine(x_bar_uz)
            sw.WriteLine(x_f1_uz)
            sw.WriteLine(x_f2_uz)
            sw.WriteLine(x_f3_uz)
            sw.WriteLine(zaman2depo)
            sw.WriteLine(barkodParcala)
            sw.WriteLine(barkodBaslangic)
            sw.WriteLine(barkodkarekterSayisi)
            sw.WriteLine(barkodSayiyaCevir)
            sw.WriteLine(barkodmikbasla)
            sw.WriteLine(barkodmikuz)
            sw.WriteLine(barkodOnEk)
            sw.WriteLine(sadeceBarkodAl)
            sw.Close()
        End If

    End Sub

    ''' <summary>
    ''' Overwrites dosya_adi with the current value of every setting, in the order dosya_oku reads
    ''' them. Apart from the first-run write in dosya_oku, this is the only place in the module that
    ''' stores settings. Booleans are written as True or False, which dosya_oku converts back.
    ''' </summary>
    Public Sub ayar_yaz()
        Dim sw As StreamWriter = File.CreateText(dosya_adi)
        sw.WriteLine(cikti_uzunluk_onemli)
        sw.WriteLine(cikti_ayirac_karakter)
        sw.WriteLine(cikti_barkod_uzunluk)
        sw.WriteLine(cikti_adet_uzunluk)
        sw.WriteLine(giris_uzunluk_onemli)
        sw.WriteLine(giris_ayirac_karakter)
        sw.WriteLine(giris_barkod_sutun)
        sw.WriteLine(giris_barkod_uzunluk)
        sw.WriteLine(giris_kodu_sutun)
        sw.WriteLine(giris_kodu_uzunluk)
        sw.WriteLine(giris_fiyat_sutun)
        sw.WriteLine(giris_fiyat_uzunluk)
        sw.WriteLine(kontrollu_fiyat_hesapla)
        sw.WriteLine(kaydedince_temizle)
        sw.WriteLine(giris_adet_sutun)
        sw.WriteLine(giris_adet_uzunluk)
        sw.WriteLine(ayni_urun_tek_satir)
        sw.WriteLine(windows_tabanli_mi)
        sw.WriteLine(sutunNoSutunBaslangic)
        sw.WriteLine(onlineKaydet)
        sw.WriteLine(girisFiyat2Sutun)
        sw.WriteLine(girisFiyat2Uzunluk)
        sw.WriteLine(girisFiyat3Sutun)
        sw.WriteLine(girisFiyat3Uzunluk)
        sw.WriteLine(hesaplananFiyat)
        sw.WriteLine(veri_yolu)
        sw.WriteLine(primeryKey)
        sw.WriteLine(adettomiktar)
        sw.WriteLine(uyariSesi)
        sw.WriteLine(cikti_fiyat_uzunluk)
        sw.WriteLine(yazici_portu)
        sw.WriteLine(sipbarkodyaz)
        sw.WriteLine(dosyaIslemi)
        sw.WriteLine(dosyaYolu)
        sw.WriteLine(giris_article_sutun)
        sw.WriteLine(giris_article_uzunluk)
        sw.WriteLine(Adetkontrolu)
        sw.WriteLine(depoolsunmu)
        sw.WriteLine(depouzunluk)
        sw.WriteLine(ciktiDosyasiTipi)
        sw.WriteLine(ciktiTerminalAdi)
        sw.WriteLine(ciktiterminaluzunluk)
        sw.WriteLine(ciktiterminalekle)
        sw.WriteLine(sifre)
        sw.WriteLine(sifresor)
        sw.WriteLine(m_s_barkodHaneGiris)
        sw.WriteLine(m_s_barkodBasGiris)
        sw.WriteLine(m_s_miktarHaneGiris)
        sw.WriteLine(m_s_miktarBasGiris)
        sw.WriteLine(m_s_uzOnemliGiris)
        sw.WriteLine(m_s_ayiracGiris)
        sw.WriteLine(m_s_uzOnemliCikis)
        sw.WriteLine(m_s_ayiracCikis)
        sw.WriteLine(m_s_miktarAsimi)
        sw.WriteLine(m_s_barkodHaneCikis)
        sw.WriteLine(m_s_miktarHaneCikis)
        sw.WriteLine(m_s_hazirHaneCikis)
        sw.WriteLine(m_s_eksikHaneCikis)
        sw.WriteLine(m_s_miktarCikis)
        sw.WriteLine(m_s_hazirCikis)
        sw.WriteLine(m_s_eksikCikis)
        sw.WriteLine(SatirSonEkiade)
        sw.WriteLine(SatirSonEkmalKabul)
        sw.WriteLine(SatirSonEksayim)
        sw.WriteLine(SatirSonEksevkiyat)
        sw.WriteLine(SatirSonEksiparis)
        sw.WriteLine(aciklama2depo)
        sw.WriteLine(adetSifir)
        sw.WriteLine(x_onlineCalis)
        sw.WriteLine(x_sunucu)
        sw.WriteLine(x_kadi)
        sw.WriteLine(x_sifre)
        sw.WriteLine(x_vt)
        sw.WriteLine(x_tablo)
        sw.WriteLine(x_barkod)
        sw.WriteLine(x_adi)
        sw.WriteLine(x_article)
        sw.WriteLine(x_adet)
        sw.WriteLine(x_fiyati)
        sw.WriteLine(x_fiyati2)
        sw.WriteLine(x_fiyati3)
        sw.WriteLine(x_act_uz)
        sw.WriteLine(x_adet_uz)
        sw.WriteLine(x_adi_uz)
        sw.WriteLine(x_bar_uz)
        sw.WriteLine(x_f1_uz)
        sw.WriteLine(x_f2_uz)
        sw.WriteLine(x_f3_uz)
        sw.WriteLine(zaman2depo)
        sw.WriteLine(barkodParcala)
        sw.WriteLine(barkodBaslangic)
        sw.WriteLine(barkodkarekterSayisi)
        sw.WriteLine(barkodSayiyaCevir)
        sw.WriteLine(barkodmikbasla)
        sw.WriteLine(barkodmikuz)
        sw.WriteLine(barkodOnEk)
        sw.WriteLine(sadeceBarkodAl)
        sw.Close()

    End Sub

    ''' <summary>
    ''' Runs sql_str against the local database and adds the result rows to tablo. It returns 1 on
    ''' success and 0 on any error, which is discarded after the connection is closed. Fill adds to
    ''' whatever tablo already holds; it does not clear it.
    ''' </summary>
    Public Function tablo_al(ByVal sql_str As String, ByRef tablo As DataTable) As Integer
        Dim cn1 As SqlCeConnection = New SqlCeConnection()
        Try
            cn1.ConnectionString = "Data Source=" + veri_yolu + ";max database size=512"
            Dim cmd1 As New SqlCeCommand(sql_str, cn1)
            cmd1.Connection = cn1
            Dim adp As SqlCeDataAdapter = New SqlCeDataAdapter
            adp.SelectCommand = cmd1
            cmd1.CommandText = sql_str
            cn1.Open()
            cmd1.ExecuteNonQuery()
            adp.Fill(tablo)
            cn1.Close()
            tablo_al = 1
        Catch ex As Exception
            If cn1.State = ConnectionState.Open Then cn1.Close()
            tablo_al = 0
        End Try
    End Function

    ''' <summary>
    ''' Runs one statement on its own connection and returns 1 on success or 0 on any error. The
    ''' exception is discarded, so callers learn only whether the statement worked.
    ''' </summary>
    Public Function komutCalistir(ByVal sql_str As String) As Integer
        Dim cn1 As SqlCeConnection = New SqlCeConnection()
        Try
            cn1.ConnectionString = "Data Source=" + veri_yolu + ";max database size=512"
            Dim cmd1 As New SqlCeCommand(sql_str, cn1)
            cmd1.Connection = cn1
            cmd1.CommandText = sql_str
            cn1.Open()
            cmd1.ExecuteNonQuery()
            cn1.Close()
            komutCalistir = 1
        Catch ex As Exception
            If cn1.State = ConnectionState.Open Then cn1.Close()
            komutCalistir = 0
        End Try
    End Function
    ''' <summary>
    ''' Shows a message and returns False when the typed quantity is longer than cikti_adet_uzunluk.
    ''' For example, with the default 4, "12345" fails and "1234" passes.
    ''' </summary>
    Public Function adetSayisiKontrol(ByVal str As String) As Boolean
        If str.Length > cikti_adet_uzunluk Then
            MsgBox("Girilen Adet uzunluğu çıktı uzunluğundan fazla")
            adetSayisiKontrol = False
            Exit Function
        End If
        adetSayisiKontrol = True
    End Function

    ''' <summary>
    ''' Fits str into uzunluk characters using spaces: basSon = 0 pads on the right, any other value
    ''' pads on the left. A longer str is cut to its first uzunluk characters either way; for
    ''' example, "AB" with 5 gives "AB   " or "   AB", and "ABCDEFG" with 3 gives "ABC". The padding
    ''' comes from the blank template, so the result is shorter than uzunluk when more spaces are
    ''' needed than the template holds.
    ''' </summary>
    Public Function strHazirla(ByVal str As String, ByVal uzunluk As Integer, ByVal basSon As Integer) As String
        Dim bostest As String = "                                                         "
        If basSon = 0 Then
            strHazirla = Mid(str & (Mid(bostest, 1, IIf(str.Length >= uzunluk, uzunluk, uzunluk - str.Length))), 1, uzunluk)
        Else
            strHazirla = Mid((Mid(bostest, 1, IIf(str.Length >= uzunluk, 0, uzunluk - str.Length))) & str, 1, uzunluk)
        End If
    End Function

    ''' <summary>
    ''' Left-pads str with zeros to adetSifir characters, or returns it unchanged when adetSifir is
    ''' 0 or less. For example, adetSifir 5 turns "42" into "00042" and cuts "1234567" to "12345".
    ''' At most ten zeros are added, the length of the zero template.
    ''' </summary>
    Public Function sifirDoldur(ByVal str As String) As String
        If adetSifir > 0 Then
            sifirDoldur = Mid(Mid("0000000000", 1, IIf(str.Length >= adetSifir, 0, adetSifir - str.Length)) & str, 1, adetSifir)
        Else
            sifirDoldur = str
        End If
    End Function

    ''' <summary>
    ''' Cuts an item code and a quantity out of str when splitting is on and the first two
    ''' characters match barkodOnEk, and returns True only if that succeeds. On every other path
    ''' barkod is str and miktar is "1". For example, with the defaults, 2812345012509 gives barkod
    ''' 81234 and miktar 01250, which Val turns into 1250.
    ''' </summary>
    Public Function barkodpetkin(ByVal str As String, ByRef barkod As String, ByRef miktar As String) As Boolean
        barkod = str
        miktar = 1
        If barkodParcala = True Then
            ' InStr looks for the two characters anywhere in the barkodOnEk text. An empty str
            ' also matches, because InStr finds an empty search string at position 1.
            If InStr(barkodOnEk, Mid(str, 1, 2)) > 0 Then
                Try
                    barkod = Mid(str, barkodBaslangic, barkodkarekterSayisi)
                    miktar = Mid(str, barkodmikbasla, barkodmikuz)
                    miktar = Val(miktar)
                    If barkodSayiyaCevir = True Then
                        ' Int drops leading zeros, turning 00123 into 123, and throws on
                        ' non-digits. The Catch then restores barkod to str, but miktar keeps the
                        ' value already parsed, and the function returns False.
                        barkod = Int(barkod)
                    End If
                    barkodpetkin = True
                Catch ex As Exception
                    barkod = str
                    barkodpetkin = False
                End Try
                Exit Function
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns only the item code, cut from barkodBaslangic for barkodkarekterSayisi characters
    ''' whenever barkodParcala is True, with no prefix test. When splitting is off or a conversion
    ''' fails, str comes back unchanged.
    ''' </summary>
    Public Function barkodpetkin(ByVal str As String) As String

        barkodpetkin = str
        If barkodParcala = True Then
            Try
                barkodpetkin = Mid(str, barkodBaslangic, barkodkarekterSayisi)
                If barkodSayiyaCevir = True Then
                    barkodpetkin = Int(barkodpetkin)
                End If

            Catch ex As Exception
                barkodpetkin = str
            End Try
        End If
    End Function


End Module
