' Stand-in for the download and update servers that the program names (downloads.example,
' descargas.estudio-ejemplo.example): a small HTTP server over a folder, on 127.0.0.1, that the
' program reaches as its proxy (http_proxy=http://127.0.0.1:PORT). The request line then carries
' the whole URL; http://HOST/PATH is answered with the file FOLDER/HOST/PATH, else 404.
' Use: Servidor.exe FOLDER PORT
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module Servidor
    Public Sub Main(ByVal args As String())
        Dim oyente As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        oyente.Start()
        Do
            Dim cliente As TcpClient = oyente.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() Atender(cliente, args(0)))
        Loop
    End Sub

    Private Sub Atender(ByVal cliente As TcpClient, ByVal carpeta As String)
        Using cliente
            Dim flujo As NetworkStream = cliente.GetStream()
            Dim lector As New StreamReader(flujo, Encoding.ASCII)
            Dim peticion As String = lector.ReadLine()
            Do While lector.ReadLine() <> ""
            Loop
            Dim url As New Uri(peticion.Split(" "c)(1))
            Dim ruta As String = Path.Combine(carpeta, url.Host, Uri.UnescapeDataString(url.AbsolutePath.TrimStart("/"c)))
            Dim cuerpo As Byte() = If(File.Exists(ruta), File.ReadAllBytes(ruta), New Byte() {})
            Dim estado As String = If(File.Exists(ruta), "200 OK", "404 Not Found")
            Dim cabecera As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & estado & vbCrLf & "Content-Length: " & cuerpo.Length &
                                                             vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            flujo.Write(cabecera, 0, cabecera.Length)
            flujo.Write(cuerpo, 0, cuerpo.Length)
        End Using
    End Sub
End Module
