' Stand-in for AxShockwaveFlashObjects.AxShockwaveFlash, the ActiveX wrapper of the Flash player,
' which cannot be had here. It draws nothing: setting Movie reads the SWF header and starts a clock,
' and FrameNum is the zero-based number of the frame playing at the header's rate, up to the last.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Compression
Imports System.Windows.Forms

Public Class AxShockwaveFlash
    Inherits Control
    Implements ISupportInitialize

    Private _movie As String
    Private _frameRate As Double
    Private ReadOnly _clock As New Diagnostics.Stopwatch()

    Public Property OcxState As AxHost.State
    Public ReadOnly Property TotalFrames As Integer

    Public Property Movie As String
        Get
            Return _movie
        End Get
        Set(ByVal value As String)
            Dim file As Byte() = IO.File.ReadAllBytes(value)
            Dim body As Stream = New MemoryStream(file, 8, file.Length - 8)
            If System.Text.Encoding.ASCII.GetString(file, 0, 3) = "CWS" Then
                body.Position = 2 ' zlib header; the rest is a deflate stream
                body = New DeflateStream(body, CompressionMode.Decompress)
            End If
            Dim header(31) As Byte
            Dim read As Integer = 0
            Do
                Dim n As Integer = body.Read(header, read, header.Length - read)
                If n = 0 Then Exit Do
                read += n
            Loop
            ' The frame-size RECT: 5 bits telling the field width, then four fields of that width.
            Dim rectBytes As Integer = (5 + 4 * (header(0) >> 3) + 7) \ 8
            _frameRate = header(rectBytes + 1) + header(rectBytes) / 256
            _TotalFrames = header(rectBytes + 2) Or (CInt(header(rectBytes + 3)) << 8)
            _movie = value
            _clock.Restart()
        End Set
    End Property

    Public ReadOnly Property FrameNum As Integer
        Get
            Return CInt(Math.Min(TotalFrames - 1, Math.Floor(_clock.Elapsed.TotalSeconds * _frameRate)))
        End Get
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
