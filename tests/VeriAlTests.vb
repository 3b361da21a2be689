Imports System.IO

' "Oluştur" from a text file into the terminal database, read back through tablo_al.
Public Class VeriAlTests
    ''' <summary>
    ''' Reads stok in a fixed column order and checks that tablo_al returns 1.
    ''' </summary>
    Private Shared Function Stok() As DataTable
        Dim tablo As New DataTable()
        Assert.Equal(1, tablo_al("select barkod,kodu,fiyati,adet,fiyati2,fiyati3,article from stok order by barkod", tablo))
        Return tablo
    End Function

    Private Shared Function Satir(ByVal tablo As DataTable, ByVal i As Integer) As String()
        Return tablo.Rows(i).ItemArray.Select(Function(d) CStr(d)).ToArray()
    End Function

    Private Shared Sub AyarDosyasi()
        ' veri_al opens the settings file before it reads the input, as after a start.
        dosya_oku()
    End Sub

    <Fact>
    Sub DelimitedFileGivesItsRowsInStok()
        Ortam.YeniKlasor()
        AyarDosyasi()
        ' Turns the length check off, so fields are split on the separator whatever their width.
        giris_uzunluk_onemli = False
        ' The comma decimal "12,50" is stored as "12.50", and the fields missing from the second
        ' line come back empty.
        File.WriteAllLines("stok.txt", {"8690000000017;ELMA;12,50;3;1;2;A1", "8690000000024;ARMUT"})
        Assert.True(veri_al("stok.txt", New Label))
        Dim tablo As DataTable = Stok()
        Assert.Equal(2, tablo.Rows.Count)
        Assert.Equal({"8690000000017", "ELMA", "12.50", "3", "1", "2", "A1"}, Satir(tablo, 0))
        Assert.Equal({"8690000000024", "ARMUT", "", "", "", "", ""}, Satir(tablo, 1))
        ' The sevkiyat and mal_kabul tables are created as well.
        Assert.Equal(1, tablo_al("select * from sevkiyat", New DataTable()))
        Assert.Equal(1, tablo_al("select * from mal_kabul", New DataTable()))
        ' No message is left when every line loads.
        Assert.Equal("", veriAlSonucBilgisi)
    End Sub

    <Fact>
    Sub FixedWidthFileGivesItsRowsInBothLayouts()
        Ortam.YeniKlasor()
        AyarDosyasi()
        ' The default layout: barcode 13, code 12, price 10, quantity 10, two empty prices, article.
        File.WriteAllLines("stok.txt", {"8690000000017;ELMA        ;12,50     ;3         ;;;A1"})
        ' With the length check on, each field is cut at its width and trimmed, and the empty
        ' price fields are stored as 0.
        Assert.True(veri_al("stok.txt", New Label))
        Assert.Equal({"8690000000017", "ELMA", "12.50", "3", "0", "0", "A1"}, Satir(Stok(), 0))

        ' The start-position layout: each field from its start column, with its width.
        File.Delete(veri_yolu)
        ' sutunNoSutunBaslangic 1 switches to reading by start column; columns count from 1, so
        ' the code starts at 14, just after the 13-character barcode.
        sutunNoSutunBaslangic = 1
        giris_barkod_sutun = 1
        giris_kodu_sutun = 14
        giris_fiyat_sutun = 26
        giris_adet_sutun = 36
        giris_article_sutun = 46
        ' Trace: columns 1–13 hold the barcode, 14–25 hold "ARMUT" padded to 12, 26–35 hold
        ' "7,25", 36–45 hold "12", and "B2" starts at 46.
        File.WriteAllLines("stok.txt", {"8690000000024ARMUT       7,25      12        B2"})
        Assert.True(veri_al("stok.txt", New Label))
        Assert.Equal({"8690000000024", "ARMUT", "7.25", "12", "0", "0", "B2"}, Satir(Stok(), 0))
    End Sub

    <Fact>
    Sub RepeatedAndBlankBarcodesAreListedAndTheOtherLinesLoad()
        Ortam.YeniKlasor()
        AyarDosyasi()
        giris_uzunluk_onemli = False
        ' The repeat is reported with its own line number, the blank barcode is reported as an
        ' empty record, the first "111" is kept and the other lines load.
        File.WriteAllLines("stok.txt", {"111;ELMA", "111;ARMUT", ";AYVA", "222;KIRAZ"})
        Assert.True(veri_al("stok.txt", New Label))
        Assert.Equal("2 . satırda hatalı kayıt var.( Buyuk olasılıkla tekrar eden barkod (111))" & vbCrLf &
                     "3 . satırda boş kayıt var." & vbCrLf, veriAlSonucBilgisi)
        Dim tablo As DataTable = Stok()
        Assert.Equal({"111", "222"}, tablo.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("barkod"))))
        Assert.Equal("ELMA", tablo.Rows(0)("kodu"))
    End Sub

    <Fact>
    Sub ExistingDatabaseIsRenewedOnYesAndAddedToOnNo()
        Ortam.YeniKlasor()
        AyarDosyasi()
        giris_uzunluk_onemli = False
        File.WriteAllLines("a.txt", {"111;ELMA"})
        File.WriteAllLines("b.txt", {"222;ARMUT"})
        ' The first load creates the database; the second finds it and asks whether to renew it.
        Assert.True(veri_al("a.txt", New Label))
        ' No keeps the existing rows and adds the new file's rows, giving two.
        Using kutular As New Kutular(DialogResult.No)
            Assert.True(veri_al("b.txt", New Label))
            Assert.Equal({"Sayim veritabani yenilensin mi?"}, kutular.Mesajlar)
        End Using
        Assert.Equal(2, Stok().Rows.Count)
        ' Yes starts the database afresh, so only the row from a.txt remains.
        Using kutular As New Kutular(DialogResult.Yes)
            Assert.True(veri_al("a.txt", New Label))
        End Using
        Assert.Equal({"111"}, Stok().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("barkod"))))
    End Sub

    <Fact>
    Sub CancelledOrMissingInputFileOrDatabaseFolderIsRefused()
        Ortam.YeniKlasor()
        ' Cancel in the file dialog, which still holds the file chosen before.
        File.WriteAllLines("stok.txt", {"8690000000017;ELMA"})
        Using f As New Form1, kutular As New Kutular(DialogResult.Cancel)
            f.Show()
            f.ofd.FileName = Path.GetFullPath("stok.txt")
            ' Cancel still ends in the not-found box, and no database file is made.
            f.Button2.PerformClick()
            Assert.Equal("Dosya bulunamadi", kutular.Mesajlar.Last())
        End Using
        Assert.False(File.Exists(veri_yolu))
        Using kutular As New Kutular()
            ' A missing input file is refused with its name in the message.
            Assert.False(veri_al("yok.txt", New Label))
            Assert.Equal("yok.txt dosyası bulunamadı...", kutular.Mesajlar.Last())
            ' With both the database folder and the input missing, the database creation error is
            ' the one reported.
            veri_yolu = "yok/stok.sdf"
            Assert.False(veri_al("yok.txt", New Label))
            Assert.StartsWith("Veri Tabanı yaratılamadı.", kutular.Mesajlar.Last())
        End Using
    End Sub

    ' The report dialog VerialSonuc, opened by "Oluştur" when a load left messages.
    <Fact>
    Sub OlusturShowsTheRepeatedBarcodeInTheReportDialog()
        Ortam.YeniKlasor()
        File.WriteAllLines("stok.txt", {"8690000000017;ELMA        ;12,50     ;3         ;;;A1",
                                        "8690000000017;ARMUT       ;7,25      ;1         ;;;B2"})
        Using f As New Form1, kutular As New Kutular()
            f.Show()
            f.ofd.FileName = Path.GetFullPath("stok.txt")
            f.Button2.PerformClick()
            ' Skip(1) passes over the first entry, the file dialog's title; the report dialog's
            ' text and the closing box follow.
            Assert.Equal({"2 . satırda hatalı kayıt var.( Buyuk olasılıkla tekrar eden barkod (8690000000017))" & vbCrLf, "Veriler Alındı"},
                         kutular.Mesajlar.Skip(1))
        End Using
        ' Only the first of the two lines with the same barcode is in stok.
        Assert.Equal(1, Stok().Rows.Count)
    End Sub
End Class
