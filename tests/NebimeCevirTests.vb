Imports System.IO

' "Nebime Çevir", its file dialogs and message box answered by the test.
Public Class NebimeCevirTests
    ' The dialogs open on the names given here, as an earlier conversion leaves them.
    Private Shared Function Cevir(ByVal satirlar As String(), ParamArray cevaplar As DialogResult()) As List(Of String)
        ' Each call starts from a fresh folder, so nebim.txt exists afterwards only if this
        ' conversion wrote it.
        Ortam.YeniKlasor()
        File.WriteAllLines("sayim.txt", satirlar)
        Using f As New Form1, kutular As New Kutular(cevaplar)
            f.Show()
            ' The file names are set in advance, so an OK answer accepts them and nothing has to
            ' be typed into the dialogs.
            f.ofd.FileName = Path.GetFullPath("sayim.txt")
            f.sfd.FileName = Path.GetFullPath("nebim.txt")
            ' Button4 opens the open dialog, then the save dialog, then the closing box; any
            ' answers beyond those given are OK.
            f.Button4.PerformClick()
            Return kutular.Mesajlar
        End Using
    End Function

    <Fact>
    Sub BarcodeQuantityLinesBecomeFixedWidthLines()
        Assert.Equal("İşlem Bitti", Cevir({"8690000000017;37", "42;5"}).Last())
        ' Each output line is the barcode padded to 20 characters ("8690000000017" plus 7 spaces),
        ' the quantity zero-padded to 14 digits, then fixed zero or blank fields, all separated by
        ' commas.
        Assert.Equal({"8690000000017       ,00000000000037,00000000000000,000000000000000000,                    ,                    ,    ",
                      "42                  ,00000000000005,00000000000000,000000000000000000,                    ,                    ,    "},
                     File.ReadAllLines("nebim.txt"))
    End Sub

    <Fact>
    Sub LineWithoutSeparatorEndsInTheErrorMessageKeepingTheLinesBefore()
        ' The second line has no ";" so the conversion stops with the error box, while the first
        ' line already written stays in the file.
        Assert.StartsWith("İşlem Sırasında bir hata ile karşılaşıldı.", Cevir({"8690000000017;37", "8690000000024"}).Last())
        Assert.Equal({"8690000000017       ,00000000000037,00000000000000,000000000000000000,                    ,                    ,    "},
                     File.ReadAllLines("nebim.txt"))
    End Sub

    <Fact>
    Sub CancelledDialogConvertsNothing()
        ' The first call cancels the open dialog; the second accepts it and cancels only the save
        ' dialog.
        Cevir({"42;5"}, DialogResult.Cancel)
        Assert.False(File.Exists("nebim.txt"))
        Cevir({"42;5"}, DialogResult.OK, DialogResult.Cancel)
        Assert.False(File.Exists("nebim.txt"))
    End Sub
End Class
