Imports System.IO

Public Class NebimeCevirTests
    <Fact>
    Sub BarcodeQuantityLinesBecomeFixedWidthLines()
        Ortam.YeniKlasor()
        File.WriteAllLines("sayim.txt", {"8690000000017;37", "42;5"})
        Using f As New Form1, kutular As New Kutular()
            f.Show()
            f.ofd.FileName = Path.GetFullPath("sayim.txt")
            f.sfd.FileName = Path.GetFullPath("nebim.txt")
            f.Button4.PerformClick()
            Assert.Equal({"8690000000017       ,00000000000037,00000000000000,000000000000000000,                    ,                    ,    ",
                          "42                  ,00000000000005,00000000000000,000000000000000000,                    ,                    ,    "},
                         File.ReadAllLines("nebim.txt"))
            Assert.Equal("İşlem Bitti", kutular.Mesajlar.Last())
        End Using
    End Sub

    <Fact>
    Sub LineWithoutSeparatorEndsInTheErrorMessage()
        Ortam.YeniKlasor()
        File.WriteAllLines("sayim.txt", {"8690000000017;37", "8690000000024"})
        Using f As New Form1, kutular As New Kutular()
            f.Show()
            f.ofd.FileName = Path.GetFullPath("sayim.txt")
            f.sfd.FileName = Path.GetFullPath("nebim.txt")
            f.Button4.PerformClick()
            Assert.StartsWith("İşlem Sırasında bir hata ile karşılaşıldı.", kutular.Mesajlar.Last())
        End Using
    End Sub
End Class
