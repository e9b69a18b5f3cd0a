' Stand-in for the Flash player ActiveX control (AxShockwaveFlashObjects.AxShockwaveFlash). It
' draws nothing: it reads the movie's SWF header (signature, frame rate and frame count) from a
' file or a URL and keeps the current frame, which a timer advances at the movie's frame rate
' while it plays. Movie "1" means no movie loaded.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Compression
Imports System.Linq
Imports System.Net
Imports System.Windows.Forms

Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Private WithEvents Reloj As New Timer()
        Private pelicula As String = "1"
        Private fotograma As Integer

        Public Property OcxState As AxHost.State
        Public Property ScaleMode As Integer
        Public ReadOnly Property TotalFrames As Integer

        Public Property Movie As String
            Get
                Return pelicula
            End Get
            Set(ByVal value As String)
                StopPlay()
                pelicula = value
                _TotalFrames = 0
                fotograma = 0
                If value = "1" Then Return
                Try
                    If value.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse
                        value.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                        Using cliente As New WebClient()
                            LeerCabecera(cliente.DownloadData(value))
                        End Using
                    Else
                        LeerCabecera(File.ReadAllBytes(value))
                    End If
                Catch ex As Exception
                    _TotalFrames = 0
                End Try
                Play()
            End Set
        End Property

        ' After the 8-byte header (signature, version, length) come the stage rectangle, whose
        ' size in bits its first 5 bits give, the frame rate (8.8 fixed point) and the frame count.
        Private Sub LeerCabecera(ByVal datos As Byte())
            Dim firma As String = System.Text.Encoding.ASCII.GetString(datos, 0, 3)
            Dim cuerpo As Byte()
            If firma = "FWS" Then
                cuerpo = datos.Skip(8).ToArray()
            ElseIf firma = "CWS" Then
                ' A zlib stream: 2 bytes of header, then deflate.
                Using descomprimido As New MemoryStream(),
                    deflate As New DeflateStream(New MemoryStream(datos, 10, datos.Length - 10), CompressionMode.Decompress)
                    deflate.CopyTo(descomprimido)
                    cuerpo = descomprimido.ToArray()
                End Using
            Else
                Return
            End If
            Dim bits As Integer = cuerpo(0) >> 3
            Dim i As Integer = (5 + 4 * bits + 7) \ 8
            Reloj.Interval = CInt(1000 / Math.Max(1, cuerpo(i + 1) + cuerpo(i) / 256))
            _TotalFrames = cuerpo(i + 2) Or (CInt(cuerpo(i + 3)) << 8)
        End Sub

        Public Function CurrentFrame() As Integer
            Return fotograma
        End Function

        Public Sub Play()
            If TotalFrames > 0 Then Reloj.Start()
        End Sub

        Public Sub StopPlay()
            Reloj.Stop()
        End Sub

        Public Sub GotoFrame(ByVal frame As Integer)
            fotograma = Math.Max(0, Math.Min(frame, TotalFrames - 1))
        End Sub

        Private Sub Reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Reloj.Tick
            fotograma = (fotograma + 1) Mod TotalFrames
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
