' Checks whether the database settings typed into the form can reach a table and read the chosen
' field columns. The handler first runs a query built from the table and field-name boxes; if that
' works, it reports success and jumps to the end. If it fails, the same connection object is
' retried in narrowing steps: server and login alone, then with the database, then a plain read of
' the table. The first step that fails names the likely wrong setting.
Imports System.Data.SqlClient

Partial Public Class sayim_ayar
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The barcode column is also used in the WHERE and ORDER BY clauses, so the query cannot
        ' be built without it.
        If txtvbarkod.Text = "" Then
            MsgBox("Barkod zorunlu alandır")
            Exit Sub
        End If

        Dim GuncelleAdap As SqlDataAdapter
        Dim GuncelleKomut As SqlCommand
        Dim GuncelleBaglanti As SqlConnection
        Dim baglanti As String
        ' This full connection string is kept in baglanti and restored at the later steps after
        ' the catalog-free test changes it.
        baglanti = (New SqlConnectionStringBuilder With {.DataSource = txtvSunucu.Text, .InitialCatalog = txtvtabani.Text, .UserID = txtvkadi.Text, .Password = txtvsifre.Text}).ConnectionString

        Dim yenisor As String

        ' Each field box holds a column name or expression placed directly into the SELECT list;
        ' an empty box becomes the literal '' so every alias still appears. For example, barcode
        ' "BRK" and table "STOK" give "... from STOK where BRK<>'' order by BRK".
        yenisor = "select top 1 " & IIf(txtvbarkod.Text = "", "''", txtvbarkod.Text) & " as barkod , " & _
                                    " " & IIf(txtvadet.Text = "", "''", txtvadet.Text) & " as adet , " & _
                                    " " & IIf(txtvadi.Text = "", "''", txtvadi.Text) & " as kodu , " & _
                                    " " & IIf(txtvarticle.Text = "", "''", txtvarticle.Text) & " as article , " & _
                                    " " & IIf(txtvfiyat.Text = "", "''", txtvfiyat.Text) & " as fiyati , " & _
                                    " " & IIf(txtvfiyat2.Text = "", "''", txtvfiyat2.Text) & " as fiyati2 , " & _
                                    " " & IIf(txtvfiyat3.Text = "", "''", txtvfiyat3.Text) & " as fiyati3 from " & txtvtablo.Text & " where " & txtvbarkod.Text & "<>'' order by " & txtvbarkod.Text


        GuncelleBaglanti = New SqlConnection(baglanti)
        GuncelleKomut = New SqlCommand(yenisor, GuncelleBaglanti)
        GuncelleAdap = New SqlDataAdapter(GuncelleKomut)
        Dim GuncelleDT As New DataTable()


        Try
            Cursor.Current = Cursors.WaitCursor
            GuncelleKomut.Connection = GuncelleBaglanti
            GuncelleBaglanti.Open()
            GuncelleKomut.ExecuteNonQuery()
            GuncelleAdap.Fill(GuncelleDT)
            GuncelleBaglanti.Close()
            Cursor.Current = Cursors.Default
            MsgBox("Bilgiler doğrulandı")
            ' Skips the diagnostic steps below once the mapped query has worked.
            GoTo skipper
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox("Bilgiler doğrulanmadı Sebebi araştırılacak" & vbCrLf & ex.Message)
        End Try

        If GuncelleBaglanti.State = ConnectionState.Open Then
            GuncelleBaglanti.Close()
        End If
        ' Leaving out InitialCatalog separates server, user and password errors from a wrong
        ' database name.
        GuncelleBaglanti.ConnectionString = (New SqlConnectionStringBuilder With {.DataSource = txtvSunucu.Text, .UserID = txtvkadi.Text, .Password = txtvsifre.Text}).ConnectionString
        Try
            GuncelleBaglanti.Open()
            GuncelleBaglanti.Close()
        Catch ex As Exception
            MsgBox("Sunucu  , kullanıcı adı , şifre yanlış yada erişilemiyor" & ex.Message)
            Exit Sub
        End Try

        If GuncelleBaglanti.State = ConnectionState.Open Then
            GuncelleBaglanti.Close()
        End If
        ' Uses the same server and login, now with the database, so a failure here points at the
        ' database name or its permissions.
        GuncelleBaglanti.ConnectionString = baglanti
        Try
            GuncelleBaglanti.Open()
            GuncelleBaglanti.Close()
        Catch ex As Exception
            MsgBox("Veri tabanı adı yanlış yada kullanıcı yetkisi yok" & ex.Message)
            Exit Sub
        End Try

        If GuncelleBaglanti.State = ConnectionState.Open Then
            GuncelleBaglanti.Close()
        End If
        GuncelleBaglanti.ConnectionString = baglanti
        Try
            ' Selecting all columns drops the field mapping, so reaching the final message means
            ' the table is readable and only the field names can be wrong.
            GuncelleKomut.CommandText = "select top 1 * from " & txtvtablo.Text
            GuncelleKomut.Connection = GuncelleBaglanti
            GuncelleBaglanti.Open()
            GuncelleKomut.ExecuteNonQuery()
            GuncelleAdap.Fill(GuncelleDT)
            GuncelleBaglanti.Close()
        Catch ex As Exception
            GuncelleBaglanti.Close()
            MsgBox("tablo adı yanlış yada kullanıcı yetkisi yok" & ex.Message)
            Exit Sub
        End Try

        If GuncelleBaglanti.State = ConnectionState.Open Then
            GuncelleBaglanti.Close()
        End If
        MsgBox("Bağlantı sağlandı . Alan isimlerini kontrol ediniz")
skipper:
    End Sub


    Private Sub txtvbaruz_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvbaruz.LostFocus

    End Sub


    Private Sub Label90_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label90.ParentChanged

    End Sub
End Class
