Imports System.IO
Imports System.Reflection

''' <summary>
''' What every test starts from: a new working folder (where the settings file c:\pssv461.dll
''' lands) and the module's settings at their defaults, as at a new start of the program.
''' </summary>
Friend Module Ortam
    Function YeniKlasor() As String
        Dim klasor As String = Path.Combine(Path.GetTempPath(), "txttosdf-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(klasor)
        Environment.CurrentDirectory = klasor
        GetType(sayim_modul).TypeInitializer.Invoke(Nothing, Nothing)
        Return klasor
    End Function
End Module

''' <summary>
''' Answers the modal boxes and dialogs that open while it lives, in order, with the given results
''' (OK once they run out), and keeps what each said: a message box's text, the report dialog's
''' TextBox1, or a dialog's title.
''' </summary>
Friend Class Kutular
    Implements IDisposable
    Private ReadOnly zamanlayici As New Timer With {.Interval = 50}
    Private ReadOnly cevaplar As Queue(Of DialogResult)
    Private ReadOnly goruldu As New HashSet(Of Form)
    Public ReadOnly Mesajlar As New List(Of String)

    Sub New(ParamArray cevaplar As DialogResult())
        Me.cevaplar = New Queue(Of DialogResult)(cevaplar)
        AddHandler zamanlayici.Tick, AddressOf Tik
        zamanlayici.Start()
    End Sub

    Private Sub Tik(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso goruldu.Add(f) Then
                Dim mesaj As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                If mesaj IsNot Nothing Then
                    Mesajlar.Add(CStr(mesaj.GetValue(f)))
                ElseIf TypeOf f Is VerialSonuc Then
                    Mesajlar.Add(DirectCast(f, VerialSonuc).TextBox1.Text)
                Else
                    Mesajlar.Add(f.Text)
                End If
                Dim cevap As DialogResult = If(cevaplar.Count > 0, cevaplar.Dequeue(), DialogResult.OK)
                ' A file dialog takes only its Open or Save button as OK.
                If cevap = DialogResult.OK AndAlso f.AcceptButton IsNot Nothing Then
                    f.AcceptButton.PerformClick()
                Else
                    f.DialogResult = cevap
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        zamanlayici.Dispose()
    End Sub
End Class
