''' <summary>Jobs 3 and 5 to 8: opening a local movie and moving through it.</summary>
Public Class ReproduccionTests
    ''' <summary>Opens a movie through the file dialog of the open button, or of Archivo > Abrir for a compressed one.</summary>
    Private Shared Function Cargar(ByVal principal As SWF_Visualizer.Principal, ByVal fotogramas As Integer, ByVal comprimido As Boolean) As String
        ' The file name carries the frame count, for example pelicula300.swf holds 300 frames.
        Dim ruta = ArchivoSwf("pelicula" & fotogramas & ".swf", fotogramas, comprimido)
        Elegir(ruta)
        ' Elegir is called before the click, because the click opens the dialog; a compressed
        ' movie goes through the menu and an uncompressed one through the button.
        If comprimido Then principal.AbrirToolStripMenuItem.PerformClick() Else principal.BotonAbrir.PerformClick()
        Return ruta
    End Function

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Opening_a_file_shows_its_name_path_and_real_frame_count(ByVal comprimido As Boolean)
        EnUi(Sub()
                 Dim principal = Abrir()
                 Dim ruta = Cargar(principal, 300, comprimido)
                 Assert.Equal(ruta, principal.AxShockwaveFlash1.Movie)
                 Assert.Equal("SWF Visualizer - pelicula300.swf", principal.Text)
                 Assert.Equal(ruta, principal.txtRuta.Text)
                 ' The counter is polled until it appears; only its prefix and the "/300" total
                 ' are fixed, because the current frame changes while the movie plays.
                 Assert.True(Esperar(Function() principal.txtFrames.Text.StartsWith("Fotogramas: ") AndAlso principal.txtFrames.Text.EndsWith("/300")))
                 Assert.Equal(300, principal.AxSlider1.Max)
                 ' A slider value above 0 shows that playback has started.
                 Assert.True(Esperar(Function() principal.AxSlider1.Value > 0))
             End Sub)
    End Sub

    <Fact>
    Public Sub Playback_buttons_and_menu_items_move_the_movie_and_stop_clears_it()
        EnUi(Sub()
                 Dim principal = Abrir()
                 Cargar(principal, 50, False)
                 Dim pelicula = principal.AxShockwaveFlash1
                 ' Pausing first keeps playback from moving the frame numbers checked below.
                 principal.BotonPausa.PerformClick()
                 principal.BotonFin.PerformClick()
                 ' Frames count from 0, so the last of 50 is 49, and Atrás then gives 48.
                 Assert.Equal(49, pelicula.CurrentFrame())
                 principal.AtrásToolStripMenuItem.PerformClick()
                 Assert.Equal(48, pelicula.CurrentFrame())
                 principal.BotonInicio.PerformClick()
                 Assert.Equal(0, pelicula.CurrentFrame())
                 principal.AdelanteToolStripMenuItem.PerformClick()
                 principal.BotonAdelante.PerformClick()
                 ' From frame 0, two steps forward, one from the menu and one from the button,
                 ' give frame 2.
                 Assert.Equal(2, pelicula.CurrentFrame())
                 principal.PlayToolStripMenuItem.PerformClick()
                 Assert.True(Esperar(Function() pelicula.CurrentFrame() > 4))
                 principal.PausaToolStripMenuItem.PerformClick()
                 Dim parado = pelicula.CurrentFrame()
                 ' Esperar with a condition that is never true serves as a half-second pause, and
                 ' the frame must not change during it.
                 Esperar(Function() False, 0.5)
                 Assert.Equal(parado, pelicula.CurrentFrame())
                 ' Both stop routes are tried, each on a freshly loaded movie.
                 For Each detener As Action In New Action() {AddressOf principal.DetenerToolStripMenuItem.PerformClick, AddressOf principal.BotonDetener.PerformClick}
                     Cargar(principal, 50, False)
                     Assert.True(Esperar(Function() principal.AxSlider1.Value > 0))
                     detener()
                     ' After stopping, Movie reads "1", the same value as with nothing loaded, and
                     ' the slider goes back to 0 with a maximum of 1.
                     Assert.Equal("1", pelicula.Movie)
                     Assert.Equal("SWF Visualizer", principal.Text)
                     Assert.Equal("", principal.txtRuta.Text)
                     Assert.Equal("", principal.txtFrames.Text)
                     Assert.Equal(0, principal.AxSlider1.Value)
                     Assert.Equal(1, principal.AxSlider1.Max)
                 Next
                 ' None of the steps above may have raised a message.
                 Assert.Empty(Mensajes)
             End Sub)
    End Sub
    <Fact>
    Public Sub With_no_file_loaded_each_control_shows_the_message_instead_of_moving()
        EnUi(Sub()
                 Dim principal = Abrir()
                 Dim controles As Control() = {principal.BotonInicio, principal.BotonAtras, principal.BotonPlay, principal.BotonPausa, principal.BotonAdelante, principal.BotonFin, principal.BotonIrAFrame}
                 For Each boton As Button In controles
                     boton.PerformClick()
                 Next
                 For Each elemento In {principal.InicioToolStripMenuItem, principal.AtrásToolStripMenuItem, principal.PlayToolStripMenuItem, principal.PausaToolStripMenuItem, principal.AdelanteToolStripMenuItem, principal.FinalToolStripMenuItem, principal.IrAlFotogramaToolStripMenuItem}
                     elemento.PerformClick()
                 Next
                 ' Seven buttons and seven menu items give 7 + 7 = 14 messages, one per control,
                 ' all with the same Spanish text.
                 Assert.Equal(14, Mensajes.Count)
                 Assert.All(Mensajes, Sub(m) Assert.Equal("No hay ningún archivo cargado." & vbCrLf & "Necesitas cargar uno antes de usar esta función.", m))
                 ' The movie is still unloaded and the Fotograma form never opened.
                 Assert.Equal("1", principal.AxShockwaveFlash1.Movie)
                 Assert.False(Formularios.Fotograma.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Go_to_frame_takes_digits_only_retries_an_empty_field_and_moves_the_movie()
        EnUi(Sub()
                 Dim principal = Abrir()
                 Cargar(principal, 50, False)
                 ' Pausing keeps playback from moving the movie away from the frame set later.
                 principal.BotonPausa.PerformClick()
                 principal.IrAlFotogramaToolStripMenuItem.PerformClick()
                 Dim fotograma = Formularios.Fotograma
                 Assert.True(fotograma.Visible)
                 ' The event arguments are kept so Handled can be read afterwards: a letter must
                 ' be marked handled, which rejects it, while a digit goes through.
                 Dim letra As New KeyPressEventArgs("a"c), cifra As New KeyPressEventArgs("7"c)
                 Disparar(fotograma.TextBox1, "OnKeyPress", letra)
                 Disparar(fotograma.TextBox1, "OnKeyPress", cifra)
                 Assert.True(letra.Handled)
                 Assert.False(cifra.Handled)
                 fotograma.TextBox1.Text = ""
                 ' The queued Retry answers the empty-field message, so the form must stay open
                 ' with exactly one message.
                 Respuestas.Enqueue(MsgBoxResult.Retry)
                 fotograma.BotonAceptar.PerformClick()
                 Assert.Equal({"El campo no puede quedar vacío."}, Mensajes)
                 Assert.True(fotograma.Visible)
                 ' Cancel as the answer closes the form instead.
                 Respuestas.Enqueue(MsgBoxResult.Cancel)
                 fotograma.BotonAceptar.PerformClick()
                 Assert.False(fotograma.Visible)
                 principal.BotonIrAFrame.PerformClick()
                 ' Formularios.Fotograma is read again after the reopen, so the new instance is
                 ' the one tested.
                 fotograma = Formularios.Fotograma
                 fotograma.TextBox1.Text = "20"
                 fotograma.BotonAceptar.PerformClick()
                 ' The movie must land exactly on the typed frame, 20.
                 Assert.Equal(20, principal.AxShockwaveFlash1.CurrentFrame())
                 Assert.False(fotograma.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Dragging_the_slider_moves_the_movie()
        EnUi(Sub()
                 Dim principal = Abrir()
                 Cargar(principal, 50, True)
                 principal.BotonPausa.PerformClick()
                 ' The maximum is known only once the compressed movie has been read, so the test
                 ' waits for 50 before moving the slider.
                 Assert.True(Esperar(Function() principal.AxSlider1.Max = 50))
                 principal.AxSlider1.Value = 30
                 ' Setting Value alone does not move the movie; raising OnScroll makes it jump to
                 ' 30.
                 Disparar(principal.AxSlider1, "OnScroll", EventArgs.Empty)
                 Assert.Equal(30, principal.AxShockwaveFlash1.CurrentFrame())
             End Sub)
    End Sub

    <Fact>
    Public Sub Scale_mode_checks_one_item_sets_the_player_and_is_restored_at_the_next_start()
        EnUi(Sub()
                 Dim principal = Abrir()
                 ' The array index equals the ScaleMode value, so elementos(2) is AjusteExacto and
                 ' mode 2, and guardados uses the same indexes.
                 Dim elementos = {principal.MostrarTodoToolStripMenuItem, principal.SinBordeToolStripMenuItem, principal.AjusteExactoToolStripMenuItem, principal.NoEscalarToolStripMenuItem}
                 Dim guardados = {"mostrar todo", "sin borde", "ajuste exacto", "no escalar"}
                 ' The order 1, 3, 0, 2 ends on mode 2, so "ajuste exacto" is the last saved
                 ' value, and the reopened window must bring it back instead of MostrarTodo.
                 For Each modo In {1, 3, 0, 2}
                     elementos(modo).PerformClick()
                     Assert.Equal(modo, principal.AxShockwaveFlash1.ScaleMode)
                     ' Each click must leave only the clicked item checked.
                     Assert.Equal({elementos(modo)}, elementos.Where(Function(e) e.Checked))
                     Assert.Equal(guardados(modo), New leer_guardar_ini.ArchivosIni(Path.Combine(Carpeta, "version.ini")).leer("CONFIG", "ver", ""))
                 Next
                 principal = Abrir(Nothing)
                 Assert.Equal(2, principal.AxShockwaveFlash1.ScaleMode)
                 Assert.True(principal.AjusteExactoToolStripMenuItem.Checked)
                 Assert.False(principal.MostrarTodoToolStripMenuItem.Checked)
             End Sub)
    End Sub
End Class
