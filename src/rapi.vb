Imports System.IO
Imports System.Threading

''' <summary>
''' Talks to the handheld terminal through the Windows RAPI library (rapi.dll).
''' </summary>
Public Class rapi
    Public progressBar As ProgressBar
    Public InfoLabel As Label

    Private Const GENERIC_WRITE As Integer = &H40000000
    Private Const CREATE_ALWAYS As Integer = 2
    Private Const FILE_ATTRIBUTE_NORMAL As Integer = &H80
    Private Shared ReadOnly INVALID_HANDLE_VALUE As New IntPtr(-1)
    Private Const blokBoyu As Integer = 4096
    ' CeRapiInit waits until a terminal answers; it is given this many milliseconds.
    Private Const baglanmaSuresi As Integer = 3000

    Private Declare Function CeRapiInit Lib "rapi.dll" () As Integer
    Private Declare Function CeRapiUninit Lib "rapi.dll" () As Integer
    Private Declare Unicode Function CeCreateFile Lib "rapi.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As IntPtr, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As IntPtr) As IntPtr
    Private Declare Function CeWriteFile Lib "rapi.dll" (ByVal hFile As IntPtr, ByVal lpBuffer() As Byte, ByVal nNumberOfBytesToWrite As Integer, ByRef lpNumberOfBytesWritten As Integer, ByVal lpOverlapped As IntPtr) As Boolean
    Private Declare Function CeCloseHandle Lib "rapi.dll" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>
    ''' Runs CeRapiInit on a worker thread; when no terminal answers in time it is cancelled with
    ''' CeRapiUninit, so the window does not hang.
    ''' </summary>
    Private Function baglan() As Boolean
        Dim sonuc As Integer = -1
        Dim baslat As New Thread(Sub() sonuc = CeRapiInit())
        baslat.IsBackground = True
        baslat.Start()
        If baslat.Join(baglanmaSuresi) AndAlso sonuc = 0 Then Return True
        CeRapiUninit()
        Return False
    End Function

    Public ReadOnly Property PPCConnected() As Boolean
        Get
            PPCConnected = baglan()
            If PPCConnected Then CeRapiUninit()
        End Get
    End Property

    ''' <summary>
    ''' Copies the desktop file to the terminal path in blocks, moving progressBar and InfoLabel.
    ''' False when no terminal answers or the terminal refuses the file.
    ''' </summary>
    Public Function copyFileToPDA(ByVal desktopPath As String, ByVal terminalPath As String) As Boolean
        If Not baglan() Then Return False
        Try
            Dim hedef As IntPtr = CeCreateFile(terminalPath, GENERIC_WRITE, 0, IntPtr.Zero, CREATE_ALWAYS, FILE_ATTRIBUTE_NORMAL, IntPtr.Zero)
            If hedef = INVALID_HANDLE_VALUE Then Return False
            Try
                Using kaynak As FileStream = File.OpenRead(desktopPath)
                    progressBar.Minimum = 0
                    progressBar.Maximum = kaynak.Length
                    progressBar.Value = 0
                    Dim blok(blokBoyu - 1) As Byte
                    Dim okunan As Integer = kaynak.Read(blok, 0, blokBoyu)
                    While okunan > 0
                        Dim yazilan As Integer
                        If Not CeWriteFile(hedef, blok, okunan, yazilan, IntPtr.Zero) OrElse yazilan <> okunan Then Return False
                        progressBar.Value += yazilan
                        InfoLabel.Text = terminalPath & " " & progressBar.Value & " / " & kaynak.Length
                        Application.DoEvents()
                        okunan = kaynak.Read(blok, 0, blokBoyu)
                    End While
                End Using
            Finally
                CeCloseHandle(hedef)
            End Try
            Return True
        Finally
            CeRapiUninit()
        End Try
    End Function
End Class
