Imports System.IO

Public Class Principal
    Dim directorio As String = My.Application.Info.DirectoryPath 'variable con el directorio del programa

    Dim version_aplicacion As String = _
        My.Application.Info.Version.Major & _
        My.Application.Info.Version.Minor & _
        My.Application.Info.Version.Build & _
        My.Application.Info.Version.Revision

    Dim Archivo_Ini As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath & "\version.ini")

    Private Sub Principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        File.Delete(directorio & "\SWF Visualizer_old.exe") 'eliminamos el ejecutable antiguo

        'buscamos el archivo "version.ini". Si no existe lo creamos y en el apartado "version" guardamos la versión del programa
        Dim archivo_version = CreateObject("Scripting.FileSystemObject")
        If archivo_version.FileExists(My.Application.Info.DirectoryPath & "\version.ini") Then
            Dim Archivo_Ini_creacion_version As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath & "\version.ini")
            Archivo_Ini_creacion_version.guardar("CONFIG", "version", version_aplicacion)
        Else
            Archivo_Ini.guardar("CONFIG", "version", version_aplicacion)
        End If

        'buscamos qué tamaño va a tener la vista de la animación. Esto lo sabremos pues en "version.ini" está guardado
        Dim mostrar As String = Archivo_Ini.leer("CONFIG", "ver", "")
        If mostrar = "mostrar todo" Then
            MostrarTodoToolStripMenuItem.Checked = True
            SinBordeToolStripMenuItem.Checked = False
            AjusteExactoToolStripMenuItem.Checked = False
            NoEscalarToolStripMenuItem.Checked = False
            AxShockwaveFlash1.ScaleMode = 0
        ElseIf mostrar = "sin borde" Then
            MostrarTodoToolStripMenuItem.Checked = False
            SinBordeToolStripMenuItem.Checked = True
            AjusteExactoToolStripMenuItem.Checked = False
            NoEscalarToolStripMenuItem.Checked = False
            AxShockwaveFlash1.ScaleMode = 1
        ElseIf mostrar = "ajuste exacto" Then
            MostrarTodoToolStripMenuItem.Checked = False
            SinBordeToolStripMenuItem.Checked = False
            AjusteExactoToolStripMenuItem.Checked = True
            NoEscalarToolStripMenuItem.Checked = False
            AxShockwaveFlash1.ScaleMode = 2
        ElseIf mostrar = "no escalar" Then
            MostrarTodoToolStripMenuItem.Checked = False
            SinBordeToolStripMenuItem.Checked = False
            AjusteExactoToolStripMenuItem.Checked = False
            NoEscalarToolStripMenuItem.Checked = True
            AxShockwaveFlash1.ScaleMode = 3
        End If

        'buscamos si hay que buscar actualizaciones al inicio. Esto lo sabremos pues en "version.ini" está guardado
        Dim buscar_actualizaciones As String = Archivo_Ini.leer("CONFIG", "actualizaciones", "")
        If buscar_actualizaciones = "buscar" Then
            BuscarActualizacionesAlInicioToolStripMenuItem.Checked = True
        ElseIf buscar_actualizaciones = "no buscar" Then
            BuscarActualizacionesAlInicioToolStripMenuItem.Checked = False
        End If
        If BuscarActualizacionesAlInicioToolStripMenuItem.Checked = True Then
            Timer1.Enabled = True
        End If

        'buscamos qué idioma elegimos. Esto lo sabemos pues en "version.ini" está guardado
        Dim idioma As String = Archivo_Ini.leer("CONFIG", "idioma", "")
        If idioma = "Español" Then
            Idiomas.Español()
        ElseIf idioma = "Galego" Then
            Idiomas.Galego()
        ElseIf idioma = "Català" Then
            Idiomas.Català()
        ElseIf idioma = "Português" Then
            Idiomas.Português()
        ElseIf idioma = "English" Then
            Idiomas.English()
        ElseIf idioma = "Deutsch" Then
            Idiomas.Deutsch()
        ElseIf idioma = "Italiano" Then
            Idiomas.Italiano()
        ElseIf idioma = "Français" Then
            Idiomas.Français()
        End If
    End Sub 'cargamos todas las opciones del programa
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False 'ponemos el timer para que sólo se ejecute una vez

        If My.Computer.Network.IsAvailable Then 'si está conectado a la red...

            'eliminamos el archivo versión ya que será sustituido por otro
            File.Delete(directorio & "\version_comprobar.ini")

            Try
                My.Computer.Network.DownloadFile("http://downloads.example/swf-visualizer/version.ini", directorio & "\version_comprobar.ini") 'se descarga el archivo de versión para comprobar si hay que actualizar
            Catch ex As System.Net.WebException 'si el servidor no responde avisamos del error
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try

            Dim version_aplicacion As String = Archivo_Ini.leer("CONFIG", "Version", Me.version_aplicacion) 'leemos la versión de la aplicación

            Dim leer_version As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath & "\version_comprobar.ini")
            Dim version_publicada_nueva As String = leer_version.leer("VERSION", "version", "") 'leemos la versión de la aplicación publicada en internet

            File.Delete(directorio & "\version_comprobar.ini") 'eliminamos el archivo versión ya que ya no lo necesitamos

            If Val(version_publicada_nueva) > Val(version_aplicacion) Then 'si la versión descargada es mayor que la que tenemos en el disco duro...
                If EspañolToolStripMenuItem.Checked Then 'si el idioma es español ponemos el español y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Existe una nueva versión. ¿Desea actualizar?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf GalegoToolStripMenuItem.Checked Then 'si el idioma es gallego ponemos el gallego y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Existe unha nova versión. ¿Desexa actualizar?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf CatalàToolStripMenuItem.Checked Then 'si el idioma es catalán ponemos el catalán y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Hi ha una nova versió. Voleu actualitzar?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf PortuguêsToolStripMenuItem.Checked Then 'si el idioma es portugués ponemos el portugués y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Existe uma nova versão. Deseja atualizar?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf EnglishToolStripMenuItem.Checked Then 'si el idioma es inglés ponemos el inglés y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("There is a new version. You want to upgrade?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf DeutschToolStripMenuItem.Checked Then 'si el idioma es alemán ponemos el alemán y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Es gibt eine neue version. Wünschen sie ein upgrade?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf ItalianoToolStripMenuItem.Checked Then 'si el idioma es italiano ponemos el italiano y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("C'è una nuova versione. Vuoi per l'aggiornamento?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf FrançaisToolStripMenuItem.Checked Then 'si el idioma es francés ponemos el francés y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Il ya une nouvelle version. Vous voulez mettre à niveau?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                End If
            ElseIf version_publicada_nueva = version_aplicacion Then 'si la versión descargada es igual que la que tenemos en el disco duro...
            End If
        Else 'si no está conectado a la red avisamos de que no se pudo buscar actualizaciones

            If EspañolToolStripMenuItem.Checked Then 'si el idioma es español avisamos en español
                MsgBox("La aplicación no logró conectarse a la red, por lo que no fue posible buscar nuevas actualizaciones." & vbCrLf & "Puedes desactivar las búsquedas automáticas en [Opciones].", MsgBoxStyle.Critical)
            ElseIf GalegoToolStripMenuItem.Checked Then 'si el idioma es gallego avisamos en gallego
                MsgBox("A aplicación non logrou conectarse á rede, polo que non foi posible buscar novas actualizacións." & vbCrLf & "Podes desactivar as procuras automáticas en [Opcións].", MsgBoxStyle.Critical)
            ElseIf CatalàToolStripMenuItem.Checked Then 'si el idioma es catalán avisamos en catalán
                MsgBox("L'aplicació no va aconseguir connectar-se a la xarxa, de manera que no va ser possible buscar actualitzacions." & vbCrLf & "Pots desactivar les cerques automàtiques en [Opcions].", MsgBoxStyle.Critical)
            ElseIf PortuguêsToolStripMenuItem.Checked Then 'si el idioma es portugués avisamos en portugués
                MsgBox("A aplicação não conseguiu conectar-se à rede, pelo que não foi possível procurar novas atualizações." & vbCrLf & "Podes desativar as buscas automáticas em [Opções].", MsgBoxStyle.Critical)
            ElseIf EnglishToolStripMenuItem.Checked Then 'si el idioma es inglés avisamos en inglés
                MsgBox("The application failed to connect to the network, so it was not possible to search new updates." & vbCrLf & "You can disable automatic searches in [Options].", MsgBoxStyle.Critical)
            ElseIf DeutschToolStripMenuItem.Checked Then 'si el idioma es alemán avisamos en alemán
                MsgBox("Die anwendung konnte nicht mit dem netzwerk verbinden, so war es nicht möglich, nach neuen updates suchen." & vbCrLf & "Sie können automatische suchen zu deaktivieren in [Options].", MsgBoxStyle.Critical)
            ElseIf ItalianoToolStripMenuItem.Checked Then 'si el idioma es italiano avisamos en italiano
                MsgBox("L'applicazione non è riuscito a connettersi alla rete, quindi non era possibile cercare nuovi aggiornamenti." & vbCrLf & "È possibile disattivare ricerche automatiche in [Opzioni].", MsgBoxStyle.Critical)
            ElseIf FrançaisToolStripMenuItem.Checked Then 'si el idioma es francés avisamos en francés
                MsgBox("L'application n'a pas à se connecter au réseau, de sorte qu'il n'était pas possible de rechercher des nouvelles mises à jour." & vbCrLf & "Vous pouvez désactiver les recherches automatiques dans [Options].", MsgBoxStyle.Critical)
            End If

        End If
    End Sub 'buscamos actualizaciones
    Private Sub Principal_cerrar(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Archivo_Ini.guardar("CONFIG", "version", version_aplicacion)
    End Sub 'guardamos la versión en disco

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        AxShockwaveFlash1.Movie = OpenFileDialog1.FileName 'cargamos el archivo
        Me.Text = "SWF Visualizer - " & OpenFileDialog1.FileName.Substring(InStrRev(OpenFileDialog1.FileName, Path.DirectorySeparatorChar)) 'cambiamos el título del proyecto
        txtRuta.Text = OpenFileDialog1.FileName 'en el quadro de texto correspondiente, introducimos la ruta leída
        Timer2.Enabled = True 'reproducimos el archivo
    End Sub 'cargamos el archivo en el programa
    Private Sub BotonAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAbrir.Click
        OpenFileDialog1.ShowDialog()
    End Sub 'cargamos el archivo en el programa
    Private Sub BotonUrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonUrl.Click
        AbrirUrl.Show()
    End Sub 'abrimos un archivo desde una Url
    Private Sub BotonDetener_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonDetener.Click
        Timer2.Enabled = False  'detenemos el timer
        AxShockwaveFlash1.Movie = 1 'quitamos el movie
        Me.Text = "SWF Visualizer"  'cambiamos el título del proyecto
        txtRuta.Text = "" 'quitamos la ruta
        txtFrames.Text = "" ' ponemos el quadro de número de frames a nada
        AxSlider1.Value = 0 'ponemos el slider a cero
        AxSlider1.Max = 1 'ponemos el slider a cero, que el máximo de 1, aunque en realidad es de 1 frame
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If EspañolToolStripMenuItem.Checked Then 'si el idioma está seleccionado como "Español", mostraremos el número de cada frame en este idioma
            txtFrames.Text = "Fotogramas: " & AxShockwaveFlash1.CurrentFrame() & "/" & AxShockwaveFlash1.TotalFrames
        ElseIf GalegoToolStripMenuItem.Checked Then 'si el idioma está seleccionado como "Galego", mostraremos el número de cada frame en este idioma
            txtFrames.Text = "Fotogramas: " & AxShockwaveFlash1.CurrentFrame() & "/" & AxShockwaveFlash1.TotalFrames
        ElseIf CatalàToolStripMenuItem.Checked Then 'si el idioma está seleccionado como "Catalá", mostraremos el número de cada frame en este idioma
            txtFrames.Text = "Fotogrames: " & AxShockwaveFlash1.CurrentFrame() & "/" & AxShockwaveFlash1.TotalFrames
        ElseIf PortuguêsToolStripMenuItem.Checked Then 'si el idioma está seleccionado como "Português", mostraremos el número de cada frame en este idioma
            txtFrames.Text = "Fotogramas: " & AxShockwaveFlash1.CurrentFrame() & "/" & AxShockwaveFlash1.TotalFrames
        ElseIf EnglishToolStripMenuItem.Checked Then 'si el idioma está seleccionado como "English", mostraremos el número de cada frame en este idioma
            txtFrames.Text = "Frames: " & AxShockwaveFlash1.CurrentFrame() & "/" & AxShockwaveFlash1.TotalFrames
        ElseIf DeutschToolStripMenuItem.Checked Then 'si el idioma está seleccionado como "Deutsch", mostraremos el número de cada frame en este idioma
            txtFrames.Text = "Bilds: " & AxShockwaveFlash1.CurrentFrame() & "/" & AxShockwaveFlash1.TotalFrames
        ElseIf ItalianoToolStripMenuItem.Checked Then 'si el idioma está seleccionado como "Italiano", mostraremos el número de cada frame en este idioma
            txtFrames.Text = "Telaios: " & AxShockwaveFlash1.CurrentFrame() & "/" & AxShockwaveFlash1.TotalFrames
        ElseIf FrançaisToolStripMenuItem.Checked Then 'si el idioma está seleccionado como "Français", mostraremos el número de cada frame en este idioma
            txtFrames.Text = "Cadres: " & AxShockwaveFlash1.CurrentFrame() & "/" & AxShockwaveFlash1.TotalFrames
        End If

        AxSlider1.Max = AxShockwaveFlash1.TotalFrames 'ajustamos el máximo del slider con los frames que tenga la animación
        AxSlider1.Value = AxShockwaveFlash1.CurrentFrame() 'ajustamos el valor actual del slider con el frame en el cual está la animación
    End Sub 'mostramos el frame actual y el número de frames del archivo

    Private Sub AxSlider1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxSlider1.Scroll
        AxShockwaveFlash1.GotoFrame(AxSlider1.Value) ' si movemos el slider, movemos el archivo
    End Sub 'movemos el archivo según el slider
    Private Sub BotonInicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonInicio.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.GotoFrame(0) 'nos llevamos al primer fotograma
        End If
    End Sub 'nos llevamos al primer fotograma
    Private Sub BotonAtras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAtras.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.GotoFrame(AxShockwaveFlash1.CurrentFrame - 1) 'nos llevamos al fotograma anterior
        End If
    End Sub 'nos llevamos al fotograma anterior
    Private Sub BotonPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonPlay.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.Play() 'reproducimos
        End If
    End Sub 'reproducimos
    Private Sub BotonPausa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonPausa.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.StopPlay() 'pausamos
        End If
    End Sub 'pausamos la animación
    Private Sub BotonAdelante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAdelante.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.GotoFrame(AxShockwaveFlash1.CurrentFrame + 1) 'nos llevamos al siguiente fotograma
        End If
    End Sub 'nos llevamos al siguiente fotograma
    Private Sub BotonFin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonFin.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.GotoFrame(AxShockwaveFlash1.TotalFrames - 1) 'nos llevamos al último fotograma
        End If
    End Sub 'nos llevamos al último fotograma
    Private Sub BotonIrAFrame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonIrAFrame.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            Fotograma.Show() 'abrimos una nueva ventana donde buscaremos a qué frame queremos ir
        End If
    End Sub 'abrimos una nueva ventana donde buscaremos a qué frame queremos ir

    Private Sub BotonAbrir_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAbrir.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Abrir archivo desde el PC"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Abrir arquivo dende o PC"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Obrir arxiu des del PC"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Abrir arquivo desde o PC"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Open file from the PC"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Öffnen Sie datei vom PC"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Aprire il file dal PC"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Ouvrez le fichier à partir du PC"
        End If
    End Sub
    Private Sub BotonAbrir_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAbrir.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonUrl_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonUrl.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Abrir archivo desde Url"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Abrir arquivo dende Url"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Obrir fitxer des Url"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Abrir arquivo desde Url"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Open file from Url"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Öffnen sie die datei von Url"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Apri file da Url"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Ouvrir le fichier de l'Url"
        End If
    End Sub
    Private Sub BotonUrl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonUrl.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonDetener_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonDetener.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Cerrar archivo"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Cerrar arquivo"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Tancar arxiu"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Fechar arquivo"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Close file"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Datei schließen"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "File chiudi"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Fermer le fichier"
        End If
    End Sub
    Private Sub BotonDetener_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonDetener.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonInicio_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonInicio.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir al primer fotograma"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir ao primeiro fotograma"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Anar al primer fotograma"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir ao primeiro fotograma"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Go to first frame"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Gehe zum ersten bild"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Vai al primo telaio"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Aller à la première cadre"
        End If
    End Sub
    Private Sub BotonInicio_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonInicio.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonAtras_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAtras.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir al fotograma anterior"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir ao fotograma anterior"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Anar al fotograma anterior"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir ao fotograma anterior"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Go to previous frame"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Gehe zum vorherigen bild"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Vai al telaio precedente"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Aller à cadre précédente"
        End If
    End Sub
    Private Sub BotonAtras_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAtras.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonPlay_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPlay.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Reproducir"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Reproducir"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Reproduir"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Reproduzir"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Play"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Reproduzieren"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Riprodurre"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Reproduire"
        End If
    End Sub
    Private Sub BotonPlay_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPlay.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonPausa_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPausa.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Pausa"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Pausa"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Pausa"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Pausa"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Pause"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Pause"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Pausa"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Pause"
        End If
    End Sub
    Private Sub BotonPausa_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPausa.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonAdelante_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAdelante.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir al siguiente fotograma"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir ao seguinte fotograma"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Anar al següent fotograma"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir ao seguinte fotograma"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Go to the next frame"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Gehen sie zum nächsten bild"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Vai al telaio successivo"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Aller à cadre suivante"
        End If
    End Sub
    Private Sub BotonAdelante_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAdelante.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonFin_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonFin.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir al último fotograma"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir ao último fotograma"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Anar a l'últim fotograma"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Ir ao último fotograma"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Go to the last frame"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Gehe zum letzten bild"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Vai all'ultimo telaio"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Aller à la dernière cadre"
        End If
    End Sub
    Private Sub BotonFin_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonFin.MouseLeave
        txtInfo.Text = ""
    End Sub
    Private Sub BotonIrAFrame_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonIrAFrame.MouseEnter
        If EspañolToolStripMenuItem.Checked Then
            txtInfo.Text = "Seleccionar fotograma a reproducir"
        ElseIf GalegoToolStripMenuItem.Checked Then
            txtInfo.Text = "Seleccionar fotograma a reproducir"
        ElseIf CatalàToolStripMenuItem.Checked Then
            txtInfo.Text = "Seleccionar fotograma a reproduir"
        ElseIf PortuguêsToolStripMenuItem.Checked Then
            txtInfo.Text = "Selecionar fotograma a reproduzir"
        ElseIf EnglishToolStripMenuItem.Checked Then
            txtInfo.Text = "Select frame to play"
        ElseIf DeutschToolStripMenuItem.Checked Then
            txtInfo.Text = "Wählen sie bild zu spielen"
        ElseIf ItalianoToolStripMenuItem.Checked Then
            txtInfo.Text = "Seleziona la telaio per riprodurre"
        ElseIf FrançaisToolStripMenuItem.Checked Then
            txtInfo.Text = "Sélectionnez cadre à reproduire"
        End If
    End Sub
    Private Sub BotonIrAFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonIrAFrame.MouseLeave
        txtInfo.Text = ""
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripMenuItem.Click
        OpenFileDialog1.ShowDialog()
    End Sub 'cargamos el archivo en el programa
    Private Sub AbrirDesdeUrlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirDesdeUrlToolStripMenuItem.Click
        AbrirUrl.Show()
    End Sub 'abrimos un archivo desde una Url
    Private Sub BuscarActualizacionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuscarActualizacionesToolStripMenuItem.Click
        If My.Computer.Network.IsAvailable Then 'si está conectado a la red...

            'eliminamos el archivo versión ya que será sustituido por otro
            File.Delete(directorio & "\version_comprobar.ini")

            Try
                My.Computer.Network.DownloadFile("http://downloads.example/swf-visualizer/version.ini", directorio & "\version_comprobar.ini") 'se descarga el archivo de versión para comprobar si hay que actualizar
            Catch ex As System.Net.WebException 'si el servidor no responde avisamos del error
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try

            Dim version_aplicacion As String = Archivo_Ini.leer("CONFIG", "Version", Me.version_aplicacion) 'leemos la versión de la aplicación

            Dim leer_version As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath & "\version_comprobar.ini")
            Dim version_publicada_nueva As String = leer_version.leer("VERSION", "version", "") 'leemos la versión de la aplicación publicada en internet

            File.Delete(directorio & "\version_comprobar.ini") 'eliminamos el archivo versión ya que ya no lo necesitamos

            If Val(version_publicada_nueva) > Val(version_aplicacion) Then 'si la versión descargada es mayor que la que tenemos en el disco duro...
                If EspañolToolStripMenuItem.Checked Then 'si el idioma es español ponemos el español y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Existe una nueva versión. ¿Desea actualizar?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf GalegoToolStripMenuItem.Checked Then 'si el idioma es gallego ponemos el gallego y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Existe unha nova versión. ¿Desexa actualizar?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf CatalàToolStripMenuItem.Checked Then 'si el idioma es catalán ponemos el catalán y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Hi ha una nova versió. Voleu actualitzar?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf PortuguêsToolStripMenuItem.Checked Then 'si el idioma es portugués ponemos el portugués y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Existe uma nova versão. Deseja atualizar?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf EnglishToolStripMenuItem.Checked Then 'si el idioma es inglés ponemos el inglés y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("There is a new version. You want to upgrade?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf DeutschToolStripMenuItem.Checked Then 'si el idioma es alemán ponemos el alemán y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Es gibt eine neue version. Wünschen sie ein upgrade?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf ItalianoToolStripMenuItem.Checked Then 'si el idioma es italiano ponemos el italiano y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("C'è una nuova versione. Vuoi per l'aggiornamento?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                ElseIf FrançaisToolStripMenuItem.Checked Then 'si el idioma es francés ponemos el francés y nos preguntará si queremos actualizar
                    Dim actualizarSi As String
                    actualizarSi = MsgBox("Il ya une nouvelle version. Vous voulez mettre à niveau?", MsgBoxStyle.YesNo)
                    If actualizarSi = vbYes Then
                        Actualizar.ShowDialog()
                    End If
                End If
            ElseIf version_publicada_nueva = version_aplicacion Then 'si la versión descargada es igual que la que tenemos en el disco duro...
                If EspañolToolStripMenuItem.Checked Then 'si el idioma es español ponemos el español y nos informará que no hay actualizaciones
                    MsgBox("No hay nuevas actualizaciones.", MsgBoxStyle.Information)
                ElseIf GalegoToolStripMenuItem.Checked Then 'si el idioma es gallego ponemos el gallego y nos informará que no hay actualizacións
                    MsgBox("Non hai novas actualizacións.", MsgBoxStyle.Information)
                ElseIf CatalàToolStripMenuItem.Checked Then 'si el idioma es catalán ponemos el catalán y nos informará que no hay noves actualitzacions
                    MsgBox("No hi ha noves actualitzacions.", MsgBoxStyle.Information)
                ElseIf PortuguêsToolStripMenuItem.Checked Then 'si el idioma es portugués ponemos el portugués y nos informará que no hay atualizações
                    MsgBox("Não há novas atualizações.", MsgBoxStyle.Information)
                ElseIf EnglishToolStripMenuItem.Checked Then 'si el idioma es inglés ponemos el inglés y nos informará que no hay updates
                    MsgBox("There isn't new updates.", MsgBoxStyle.Information)
                ElseIf DeutschToolStripMenuItem.Checked Then 'si el idioma es alemán ponemos el alemán y nos informará que no hay updates
                    MsgBox("Keine neuen updates.", MsgBoxStyle.Information)
                ElseIf ItalianoToolStripMenuItem.Checked Then 'si el idioma es italiano ponemos el italiano y nos informará que no hay aggiornamenti
                    MsgBox("Non ci sono nuovi aggiornamenti.", MsgBoxStyle.Information)
                ElseIf FrançaisToolStripMenuItem.Checked Then 'si el idioma es francés ponemos el francés y nos informará que no hay mises à jour
                    MsgBox("Pas de nouvelle mise à jour.", MsgBoxStyle.Information)
                End If
            End If
        Else 'si no está conectado a la red avisamos de que no se pudo conectar

            If EspañolToolStripMenuItem.Checked Then 'si el idioma es español avisamos en español
                MsgBox("La aplicación no logró conectarse a la red.", MsgBoxStyle.Critical)
            ElseIf GalegoToolStripMenuItem.Checked Then 'si el idioma es gallego avisamos en gallego
                MsgBox("A aplicación non logrou conectarse á rede.", MsgBoxStyle.Critical)
            ElseIf CatalàToolStripMenuItem.Checked Then 'si el idioma es catalán avisamos en catalán
                MsgBox("L'aplicació no va aconseguir connectar-se a la xarxa.", MsgBoxStyle.Critical)
            ElseIf PortuguêsToolStripMenuItem.Checked Then 'si el idioma es portugués avisamos en portugués
                MsgBox("A aplicação não conseguiu conectar-se à rede.", MsgBoxStyle.Critical)
            ElseIf EnglishToolStripMenuItem.Checked Then 'si el idioma es inglés avisamos en inglés
                MsgBox("The application failed to connect to the network.", MsgBoxStyle.Critical)
            ElseIf DeutschToolStripMenuItem.Checked Then 'si el idioma es alemán avisamos en alemán
                MsgBox("Die anwendung konnte nicht mit dem netzwerk verbinden.", MsgBoxStyle.Critical)
            ElseIf ItalianoToolStripMenuItem.Checked Then 'si el idioma es italiano avisamos en italiano
                MsgBox("L'applicazione non è riuscito a connettersi alla rete.", MsgBoxStyle.Critical)
            ElseIf FrançaisToolStripMenuItem.Checked Then 'si el idioma es francés avisamos en francés
                MsgBox("L'application n'a pas à se connecter au réseau.", MsgBoxStyle.Critical)
            End If

        End If
    End Sub 'buscamos actualizaciones
    Private Sub CerrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CerrarToolStripMenuItem.Click
        Me.Close()
    End Sub 'cerramos el programa
    Private Sub DetenerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetenerToolStripMenuItem.Click
        Timer2.Enabled = False  'detenemos el timer
        AxShockwaveFlash1.Movie = 1 'quitamos el movie
        Me.Text = "SWF Visualizer"  'cambiamos el título del proyecto
        txtRuta.Text = "" 'quitamos la ruta
        txtFrames.Text = "" ' ponemos el quadro de número de frames a nada
        AxSlider1.Value = 0 'ponemos el slider a cero
        AxSlider1.Max = 1 'ponemos el slider a cero, que el máximo de 1, aunque en realidad es de 1 frame
    End Sub 'detenemos la animación
    Private Sub InicioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InicioToolStripMenuItem.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.GotoFrame(0) 'nos llevamos al primer fotograma
        End If
    End Sub 'nos llevamos al primer fotograma
    Private Sub AtrásToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtrásToolStripMenuItem.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.GotoFrame(AxShockwaveFlash1.CurrentFrame - 1) 'nos llevamos al fotograma anterior
        End If
    End Sub 'nos llevamos al fotograma anterior
    Private Sub PlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayToolStripMenuItem.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.Play() 'reproducimos
        End If
    End Sub 'reproducimos
    Private Sub PausaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PausaToolStripMenuItem.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.StopPlay() 'pausamos
        End If
    End Sub 'pausamos la animación
    Private Sub AdelanteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdelanteToolStripMenuItem.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.GotoFrame(AxShockwaveFlash1.CurrentFrame + 1) 'nos llevamos al siguiente fotograma
        End If
    End Sub 'nos llevamos al siguiente fotograma
    Private Sub FinalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinalToolStripMenuItem.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            AxShockwaveFlash1.GotoFrame(AxShockwaveFlash1.TotalFrames - 1) 'nos llevamos al último fotograma
        End If
    End Sub 'nos llevamos al último fotograma
    Private Sub IrAlFotogramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IrAlFotogramaToolStripMenuItem.Click
        If AxShockwaveFlash1.Movie = "1" Then
            If EspañolToolStripMenuItem.Checked Then
                MsgBox("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf GalegoToolStripMenuItem.Checked Then
                MsgBox("Non hai ningún arquivo cargado." & vbCrLf & "Necesitas cargar un antes de usar esta función.", MsgBoxStyle.Exclamation)
            ElseIf CatalàToolStripMenuItem.Checked Then
                MsgBox("No hi ha cap arxiu carregat." & vbCrLf & "Necessites carregar un abans d'usar aquesta funció.", MsgBoxStyle.Exclamation)
            ElseIf PortuguêsToolStripMenuItem.Checked Then
                MsgBox("Não há nenhum arquivo carregado." & vbCrLf & "Precisas carregar um antes de usar esta função.", MsgBoxStyle.Exclamation)
            ElseIf EnglishToolStripMenuItem.Checked Then
                MsgBox("There is no file loaded." & vbCrLf & "You need to load one before using this function.", MsgBoxStyle.Exclamation)
            ElseIf DeutschToolStripMenuItem.Checked Then
                MsgBox("Es gibt keine datei geladen." & vbCrLf & "Sie müssen sich ein bevor sie diese funktion zu laden.", MsgBoxStyle.Exclamation)
            ElseIf ItalianoToolStripMenuItem.Checked Then
                MsgBox("Non vi è alcun file caricato." & vbCrLf & "È necessario caricare uno prima di usare questa funzione.", MsgBoxStyle.Exclamation)
            ElseIf FrançaisToolStripMenuItem.Checked Then
                MsgBox("Il n'ya pas de fichier chargé." & vbCrLf & "Vous devez charger un avant d'utiliser cette fonction.", MsgBoxStyle.Exclamation)
            End If
        Else
            Fotograma.Show() 'abrimos una nueva ventana donde buscaremos a qué frame queremos ir
        End If
    End Sub 'abrimos una nueva ventana donde buscaremos a qué frame queremos ir
    Private Sub DonarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonarToolStripMenuItem.Click
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=DONATION_ACCOUNT_ID&lc=ES&item_name=SWF%20Visualizer&currency_code=EUR&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHosted")
    End Sub 'accedemos al enlace de Paypal para donar por el programa
    Private Sub ReportarBugODarOpinionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportarBugODarOpinionesToolStripMenuItem.Click
        SeleccionarViaReporte.Show()
    End Sub 'abrimos el formulario para enviar reportes de error
    Private Sub NovedadesDeLaVersiónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovedadesDeLaVersiónToolStripMenuItem.Click
        NovedadesVersion.Show()
    End Sub 'abrimos el registro de cambios
    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        AcercaDe.Show()
    End Sub 'abrimos la ventana de información del programa

    Private Sub MostrarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostrarTodoToolStripMenuItem.Click
        MostrarTodoToolStripMenuItem.Checked = True
        SinBordeToolStripMenuItem.Checked = False
        AjusteExactoToolStripMenuItem.Checked = False
        NoEscalarToolStripMenuItem.Checked = False

        AxShockwaveFlash1.ScaleMode = 0
        Archivo_Ini.guardar("CONFIG", "ver", "mostrar todo")
    End Sub 'mostramos todo
    Private Sub SinBordeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinBordeToolStripMenuItem.Click
        MostrarTodoToolStripMenuItem.Checked = False
        SinBordeToolStripMenuItem.Checked = True
        AjusteExactoToolStripMenuItem.Checked = False
        NoEscalarToolStripMenuItem.Checked = False

        AxShockwaveFlash1.ScaleMode = 1
        Archivo_Ini.guardar("CONFIG", "ver", "sin borde")
    End Sub 'ocultamos el borde
    Private Sub AjusteExactoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjusteExactoToolStripMenuItem.Click
        MostrarTodoToolStripMenuItem.Checked = False
        SinBordeToolStripMenuItem.Checked = False
        AjusteExactoToolStripMenuItem.Checked = True
        NoEscalarToolStripMenuItem.Checked = False

        AxShockwaveFlash1.ScaleMode = 2
        Archivo_Ini.guardar("CONFIG", "ver", "ajuste exacto")
    End Sub 'hacemos que el tamaño se ajuste exactamente al tamaño marcado en el archivo
    Private Sub NoEscalarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoEscalarToolStripMenuItem.Click
        MostrarTodoToolStripMenuItem.Checked = False
        SinBordeToolStripMenuItem.Checked = False
        AjusteExactoToolStripMenuItem.Checked = False
        NoEscalarToolStripMenuItem.Checked = True

        AxShockwaveFlash1.ScaleMode = 3
        Archivo_Ini.guardar("CONFIG", "ver", "no escalar")
    End Sub 'evitamos que el archivo pueda tener diferentes escalas

    Private Sub BuscarActualizacionesAlInicioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuscarActualizacionesAlInicioToolStripMenuItem.Click
        If BuscarActualizacionesAlInicioToolStripMenuItem.Checked = True Then
            BuscarActualizacionesAlInicioToolStripMenuItem.Checked = False
            Archivo_Ini.guardar("CONFIG", "actualizaciones", "no buscar")
        ElseIf BuscarActualizacionesAlInicioToolStripMenuItem.Checked = False Then
            BuscarActualizacionesAlInicioToolStripMenuItem.Checked = True
            Archivo_Ini.guardar("CONFIG", "actualizaciones", "buscar")
        End If
    End Sub 'buscamos actualizaciones al inicio
    Private Sub EspañolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EspañolToolStripMenuItem.Click
        Idiomas.Español()
    End Sub 'ponemos el idioma español al programa
    Private Sub GalegoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GalegoToolStripMenuItem.Click
        Idiomas.Galego()
    End Sub 'ponemos el idioma gallego al programa
    Private Sub CatalàToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CatalàToolStripMenuItem.Click
        Idiomas.Català()
    End Sub 'ponemos el idioma catalán al programa
    Private Sub PortuguêsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortuguêsToolStripMenuItem.Click
        Idiomas.Português()
    End Sub 'ponemos el idioma portugués al programa
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        Idiomas.English()
    End Sub 'ponemos el idioma inglés al programa
    Private Sub DeutschToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeutschToolStripMenuItem.Click
        Idiomas.Deutsch()
    End Sub 'ponemos el idioma alemán al programa
    Private Sub ItalianoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianoToolStripMenuItem.Click
        Idiomas.Italiano()
    End Sub 'ponemos el idioma italiano al programa
    Private Sub FrançaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrançaisToolStripMenuItem.Click
        Idiomas.Français()
    End Sub 'ponemos el idioma francés al programa
End Class
