Imports System.Collections.Concurrent
Imports System.IO.Compression
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' What the tests share: one UI thread on which every test body runs (the program's default form
''' instances belong to the thread that makes them), the program's folder with its version.ini,
''' the server stand-in reached as the proxy, a browser stand-in on PATH, and the answers to modal
''' boxes.
''' </summary>
Module Ayudante
    Public ReadOnly Carpeta As String = SWF_Visualizer.My.MyProject.Application.Info.DirectoryPath
    Public ReadOnly Servido As String = Path.Combine(Path.GetTempPath(), "swf-pruebas")
    ''' <summary>
    ''' The browser stand-in, a folder on PATH. Mono hands an address that a program opens to no
    ''' browser: it looks the address up on PATH as a program, so the stand-in is a script laid out
    ''' there under the address's name that records the name it is run by.
    ''' </summary>
    Private ReadOnly Navegador As String = Path.Combine(Servido, "navegador")
    Private ReadOnly Abiertas As String = Path.Combine(Servido, "abiertas.txt")
    ''' <summary>The texts of the message boxes shown, in order.</summary>
    Public ReadOnly Mensajes As New List(Of String)
    ''' <summary>The answers the next message boxes get; OK when empty.</summary>
    Public ReadOnly Respuestas As New Queue(Of MsgBoxResult)
    ''' <summary>The exceptions that the program's event handlers let out.</summary>
    Public ReadOnly Errores As New List(Of Exception)
    Private ReadOnly Trabajos As New BlockingCollection(Of Action)
    Private ArchivoElegido As String
    Private ReadOnly Hilo As Thread = Iniciar()

    Private Function Iniciar() As Thread
        If Directory.Exists(Servido) Then Directory.Delete(Servido, True)
        Directory.CreateDirectory(Navegador)
        Dim libre As New TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = CType(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
        Dim servidor As New Thread(Sub() Global.Servidor.Servidor.Main({Servido, puerto.ToString()})) With {.IsBackground = True}
        servidor.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", puerto)
        Environment.SetEnvironmentVariable("PATH", Navegador & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim h As New Thread(AddressOf Bucle) With {.IsBackground = True}
        h.SetApartmentState(ApartmentState.STA)
        h.Start()
        Return h
    End Function

    Private Sub Bucle()
        AddHandler Application.ThreadException, Sub(s, e) Errores.Add(e.Exception)
        Dim vigia As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler vigia.Tick, AddressOf Contestar
        vigia.Start()
        For Each trabajo As Action In Trabajos.GetConsumingEnumerable()
            trabajo()
        Next
    End Sub

    ''' <summary>Answers the open message box, and the program's file dialog when a file is chosen.</summary>
    Private Sub Contestar(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(Respuestas.Count > 0, CType(Respuestas.Dequeue(), DialogResult), DialogResult.OK)
            End If
        Next
        If ArchivoElegido Is Nothing Then Return
        Dim dialogo As OpenFileDialog = Formularios.Principal.OpenFileDialog1
        Dim ventana As Form = Campo(Of Form)(dialogo, "form")
        If ventana IsNot Nothing AndAlso ventana.Visible Then
            Campo(Of ComboBox)(dialogo, "fileNameComboBox").Text = ArchivoElegido
            ArchivoElegido = Nothing
            Campo(Of Button)(dialogo, "openSaveButton").PerformClick()
        End If
    End Sub

    Private Function Campo(Of T)(ByVal dialogo As FileDialog, ByVal nombre As String) As T
        Return CType(GetType(FileDialog).GetField(nombre, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogo), T)
    End Function

    ''' <summary>The UI thread's default form instances.</summary>
    Public ReadOnly Property Formularios As SWF_Visualizer.My.MyProject.MyForms
        Get
            Return SWF_Visualizer.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The file the next file dialog picks.</summary>
    Public Sub Elegir(ByVal ruta As String)
        ArchivoElegido = ruta
    End Sub

    ''' <summary>Runs a test's body on the UI thread and passes its failure on.</summary>
    Public Sub EnUi(ByVal cuerpo As Action)
        Dim fallo As Exception = Nothing
        Dim hecho As New ManualResetEventSlim()
        Trabajos.Add(Sub()
                         Mensajes.Clear()
                         Respuestas.Clear()
                         Errores.Clear()
                         Try
                             cuerpo()
                             Assert.Empty(Errores)
                         Catch ex As Exception
                             fallo = ex
                         Finally
                             hecho.Set()
                         End Try
                     End Sub)
        If Not hecho.Wait(TimeSpan.FromSeconds(90)) Then Throw New TimeoutException("The UI thread did not finish the test.")
        If fallo IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fallo).Throw()
    End Sub

    ''' <summary>Lets the UI thread's events run until condicion holds, for 20 s unless told.</summary>
    Public Function Esperar(ByVal condicion As Func(Of Boolean), Optional ByVal segundos As Double = 20) As Boolean
        Dim limite As Date = Date.Now.AddSeconds(segundos)
        Do Until condicion() OrElse Date.Now > limite
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return condicion()
    End Function

    ''' <summary>
    ''' Closes the open windows, writes version.ini (update check at start off unless the text says
    ''' otherwise; Nothing keeps the file) and opens a new main window, as the program's start does.
    ''' </summary>
    Public Function Abrir(Optional ByVal ini As String = "[CONFIG]" & vbCrLf & "actualizaciones=no buscar" & vbCrLf & "idioma=Español") As SWF_Visualizer.Principal
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        If ini IsNot Nothing Then File.WriteAllText(Path.Combine(Carpeta, "version.ini"), ini)
        Dim principal As SWF_Visualizer.Principal = Formularios.Principal
        principal.Show()
        Application.DoEvents()
        Return principal
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as the user's action does.</summary>
    Public Sub Disparar(ByVal control As Control, ByVal metodo As String, ByVal argumentos As EventArgs)
        control.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {argumentos})
    End Sub

    ''' <summary>Lets the browser stand-in open an address.</summary>
    Public Sub Navegable(ByVal direccion As String)
        Dim guion As String = Navegador & "/" & direccion
        Directory.CreateDirectory(Path.GetDirectoryName(guion))
        File.WriteAllText(guion, "#!/bin/sh" & vbLf & "echo ""${0#" & Navegador & "/}"" >> """ & Abiertas & """" & vbLf)
        Process.Start("chmod", "+x """ & guion & """").WaitForExit()
    End Sub

    ''' <summary>Waits for the browser stand-in to be asked for an address, and gives the last one.</summary>
    Public Function Abierta() As String
        Esperar(Function() File.Exists(Abiertas))
        Dim direccion As String = File.ReadAllLines(Abiertas).Last()
        File.Delete(Abiertas)
        Return direccion
    End Function

    ''' <summary>Puts a file on the server stand-in at http://HOST/PATH.</summary>
    Public Sub Servir(ByVal hostRuta As String, ByVal contenido As Byte())
        Dim ruta As String = Path.Combine(Servido, hostRuta)
        Directory.CreateDirectory(Path.GetDirectoryName(ruta))
        File.WriteAllBytes(ruta, contenido)
    End Sub

    ''' <summary>Publishes a version on the update server stand-in.</summary>
    Public Sub Publicar(ByVal version As String)
        Servir("downloads.example/swf-visualizer/version.ini", Text.Encoding.UTF8.GetBytes("[VERSION]" & vbCrLf & "version=" & version & vbCrLf))
    End Sub

    ''' <summary>A movie of the given frame count: FWS plain, or CWS with its body zlib-compressed.</summary>
    Public Function Swf(ByVal fotogramas As Integer, ByVal comprimido As Boolean) As Byte()
        ' An empty stage rectangle (no bits), 12 frames a second, the frame count, an End tag.
        Dim cuerpo As Byte() = {0, 0, 12, CByte(fotogramas And &HFF), CByte(fotogramas >> 8), 0, 0}
        Dim cabecera As New List(Of Byte)(Text.Encoding.ASCII.GetBytes(If(comprimido, "CWS", "FWS")))
        cabecera.Add(10)
        cabecera.AddRange(BitConverter.GetBytes(8 + cuerpo.Length))
        If Not comprimido Then Return cabecera.Concat(cuerpo).ToArray()
        Dim zlib As New MemoryStream()
        zlib.Write({&H78, &H9C}, 0, 2)
        Using deflate As New DeflateStream(zlib, CompressionMode.Compress, True)
            deflate.Write(cuerpo, 0, cuerpo.Length)
        End Using
        Dim a As Integer = 1, b As Integer = 0
        For Each octeto As Byte In cuerpo
            a = (a + octeto) Mod 65521
            b = (b + a) Mod 65521
        Next
        zlib.Write(BitConverter.GetBytes((b << 16) Or a).Reverse().ToArray(), 0, 4)
        Return cabecera.Concat(zlib.ToArray()).ToArray()
    End Function

    ''' <summary>Writes a movie to a file in a temporary folder and gives its path.</summary>
    Public Function ArchivoSwf(ByVal nombre As String, ByVal fotogramas As Integer, ByVal comprimido As Boolean) As String
        Dim ruta As String = Path.Combine(Servido, nombre)
        File.WriteAllBytes(ruta, Swf(fotogramas, comprimido))
        Return ruta
    End Function
End Module
