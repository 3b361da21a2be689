' Data is loaded here in one of two ways, converted between file layouts, and copied out through a
' rapi object. One button loads either online or from a chosen file, depending on the shared flag
' x_onlineCalis. While it runs, the Uyari label is shown as a notice, and any text left in
' veriAlSonucBilgisi is shown in a dialog. Another button copies the files named by dosya_adi and
' veri_yolu, and logs each step in TextBox1. A third converts a semicolon-separated file into a
' fixed comma layout, and dosya_oku runs once when the form loads.
Imports System.IO
Public Class Form1

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If x_onlineCalis Then
            Try
                Dim durum As Boolean
                Uyari.Visible = True
                Uyari.BringToFront()
                ' DoEvents lets the notice label paint before the load blocks the UI thread.
                Application.DoEvents()
                durum = onlineVeriAl(Uyari)
                Uyari.Visible = False
                ' The detail dialog opens only when the load left non-empty result text, and it
                ' closes before the success or failure message appears.
                If veriAlSonucBilgisi <> "" Then
                    Dim dcs As New VerialSonuc
                    dcs.TextBox1.Text = veriAlSonucBilgisi
                    dcs.ShowDialog()
                End If

                If durum Then
                    MsgBox("Veriler Alındı")
                Else
                    MsgBox("Veriler Alınamadı")
                End If

            Catch ex As Exception
                ' Hides the notice so it doesn't stay on screen after an exception.
                Uyari.Visible = False
                MsgBox("Veriler Alınamadı" & vbCrLf & ex.Message)
            End Try
        Else
            ' Cancel keeps the file name chosen before, so only OK goes on to loading.
            If ofd.ShowDialog() = DialogResult.OK AndAlso File.Exists(ofd.FileName) Then
                Dim durum As Boolean
                Uyari.Visible = True
                Uyari.BringToFront()
                Application.DoEvents()
                durum = veri_al(ofd.FileName, Uyari)
                Uyari.Visible = False
                If veriAlSonucBilgisi <> "" Then
                    Dim dcs As New VerialSonuc
                    dcs.TextBox1.Text = veriAlSonucBilgisi
                    dcs.ShowDialog()
                End If
                If durum Then
                    MsgBox("Veriler Alındı")
                Else
                    MsgBox("Veriler Alınamadı")
                End If
            Else
                ' This message also appears when the dialog is cancelled, not only when the file
                ' is missing.
                MsgBox("Dosya bulunamadi")
            End If
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim oA As New sayim_ayar
        oA.ShowDialog()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        dosya_oku()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim terminal As New rapi
        ' The progress bar and notice label are handed over before any call, so the terminal
        ' object can use them during the copies.
        terminal.progressBar = ProgressBar1
        terminal.InfoLabel = Uyari
        TextBox1.Text = ""
        Dim secilenDurum As Boolean
        secilenDurum = terminal.PPCConnected
        ' The connection result is only logged; both copies are still attempted when it is false.
        TextBox1.Text += IIf(secilenDurum, "Bağlandı", "Bağlanamadı") + vbCrLf

        TextBox1.Text += dosya_adi & " dosyası kopyalanıyor" & vbCrLf
        If File.Exists(dosya_adi) Then
            ' The combo box items end in "\", so a typed folder must too, or the file name is
            ' joined without a separator. Substring(3) drops the drive, as for the .sdf below.
            secilenDurum = terminal.copyFileToPDA(dosya_adi, ComboBox1.Text & dosya_adi.Substring(3))
            TextBox1.Text += IIf(secilenDurum, dosya_adi & " kopyalandı", dosya_adi & " kopyalanamadı") + vbCrLf
        Else
            TextBox1.Text += dosya_adi & " dosyası bulunamadı" & vbCrLf
        End If

        TextBox1.Text += (veri_yolu & " dosyası kopyalanıyor" & vbCrLf)
        If File.Exists(veri_yolu) Then
            ' Dropping three characters removes a drive prefix, so "C:\data\x.sdf" is copied to
            ' "data\x.sdf".
            secilenDurum = terminal.copyFileToPDA(veri_yolu, veri_yolu.Substring(3))
            TextBox1.Text += (IIf(secilenDurum, veri_yolu & " kopyalandı", veri_yolu & " kopyalanamadı") + vbCrLf)
        Else
            TextBox1.Text += veri_yolu & " dosyası bulunamadı" & vbCrLf
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Declared outside the Try so Finally can close whichever stream was actually opened.
        Dim oku As StreamReader = Nothing
        Dim yaz As StreamWriter = Nothing
        Try
            If ofd.ShowDialog() = DialogResult.OK Then
                If sfd.ShowDialog() = DialogResult.OK Then
                    oku = New StreamReader(ofd.FileName)
                    yaz = New StreamWriter(sfd.FileName)
                    While Not oku.EndOfStream
                        Dim satir As String = oku.ReadLine
                        Dim wordarr() As String = satir.Split(";"c)
                        Dim okunanSatir As String = ""
                        ' Quantity is zero-padded to 14 digits, e.g. "37" becomes
                        ' "00000000000037". A line without ";" or with a non-numeric quantity
                        ' throws and ends the conversion in the Catch below, keeping the lines before.
                        wordarr(1) = Long.Parse(wordarr(1)).ToString("00000000000000")
                        wordarr(0) = strHazirla(wordarr(0), 20, 0)
                        ' Strings ignore format strings such as :20, so the field widths come only
                        ' from strHazirla and the zero padding above. The zero and blank fields
                        ' after them are fixed for every line.
                        okunanSatir = String.Format("{0:20},{1:14},00000000000000,000000000000000000,                    ,                    ,    ", wordarr(0), wordarr(1))
                        yaz.WriteLine(okunanSatir)
                    End While
                    ' Shown only after every input line is written; cancelling either dialog skips
                    ' the work and the message.
                    MessageBox.Show("İşlem Bitti")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("İşlem Sırasında bir hata ile karşılaşıldı." & vbLf & " Giriş dosya formatını kontrol ediniz... " & vbLf & " Alınan hata...:" & ex.Message)
        Finally
            If oku IsNot Nothing Then oku.Close()
            ' Closing the writer flushes buffered lines, so the lines written before an error stay
            ' in the output file.
            If yaz IsNot Nothing Then yaz.Close()
        End Try
    End Sub
End Class
