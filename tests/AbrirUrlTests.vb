''' <summary>Job 4, opening from a URL, and the rules of AbrirUrl it rests on.</summary>
Public Class AbrirUrlTests
    ''' <summary>
    ''' The first box shown when a typed URL does not end in .swf; each test expects it before any
    ''' search message, and answering Yes or No to it decides whether the page is searched.
    ''' </summary>
    Private Const Buscar As String = "La Url insertada no contiene un archivo SWF válido." & vbCrLf & "Ejemplo de una Url válida:" & vbCrLf &
        "www.ejemplo.com/archivo.swf" & vbCrLf & vbCrLf & "¿Desea que SWF Visualizer inicie una búsqueda en la Url que usted indicó en busca de un archivo SWF?"

    ''' <summary>Types a URL in the dialog that the URL button opens and presses Abrir.</summary>
    Private Shared Function Pedir(ByVal principal As SWF_Visualizer.Principal, ByVal url As String) As SWF_Visualizer.AbrirUrl
        ' Pedir reads the default AbrirUrl instance after the click, so callers get the window the
        ' URL button showed and can check its Visible flag.
        principal.BotonUrl.PerformClick()
        Dim dialogo = Formularios.AbrirUrl
        dialogo.TextBox1.Text = url
        dialogo.BotonAbrir.PerformClick()
        Return dialogo
    End Function

    <Fact>
    Public Sub An_empty_field_offers_retry_or_cancel()
        EnUi(Sub()
                 Dim principal = Abrir()
                 ' Answers are queued before the click because the box is modal: the UI thread's
                 ' timer answers it from the queue while PerformClick is still waiting.
                 Respuestas.Enqueue(MsgBoxResult.Retry)
                 principal.AbrirDesdeUrlToolStripMenuItem.PerformClick()
                 Dim dialogo = Formularios.AbrirUrl
                 dialogo.BotonAbrir.PerformClick()
                 Assert.Equal({"El campo no puede quedar vacío."}, Mensajes)
                 ' Retry keeps the dialog open for another try; the Cancel answered next hides it.
                 Assert.True(dialogo.Visible)
                 Respuestas.Enqueue(MsgBoxResult.Cancel)
                 dialogo.BotonAbrir.PerformClick()
                 Assert.False(dialogo.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub A_url_ending_in_swf_is_loaded_by_the_player()
        Servir("juegos.example/flash/nave.swf", Swf(120, True))
        EnUi(Sub()
                 Dim principal = Abrir()
                 Dim reloj = Stopwatch.StartNew()
                 Dim dialogo = Pedir(principal, "http://juegos.example/flash/nave.swf")
                 ' The pause before the counter starts leaves the windows answering.
                 Assert.True(reloj.Elapsed.TotalSeconds < 2)
                 ' Timer2 is still off right after the click and turns on once the dialog has
                 ' gone, so loading completes after PerformClick returns.
                 Assert.False(principal.Timer2.Enabled)
                 Assert.True(Esperar(Function() Not dialogo.Visible))
                 Assert.True(principal.Timer2.Enabled)
                 Assert.Equal("SWF Visualizer - nave.swf", principal.Text)
                 Assert.Equal("http://juegos.example/flash/nave.swf", principal.txtRuta.Text)
                 ' The 120 is read from a header that Swf wrote in compressed CWS form, so this
                 ' goes through the zlib branch of LeerCabecera.
                 Assert.Equal(120, principal.AxShockwaveFlash1.TotalFrames)
                 ' Esperar keeps pumping events because the counter text is only filled in after
                 ' the click has returned.
                 Assert.True(Esperar(Function() principal.txtFrames.Text.EndsWith("/120")))
             End Sub)
    End Sub

    <Fact>
    Public Sub A_page_is_searched_for_links_and_the_chosen_one_is_loaded()
        ' The page holds five references to four names: a.swf twice in embeds, b.swf in a
        ' double-quoted href, c.swf in a single-quoted href and d.swf as bare text.
        Servir("juegos.example/portada.html", Text.Encoding.UTF8.GetBytes(
               "<embed src=""http://juegos.example/a.swf""><a href=""http://juegos.example/b.swf"">b</a>" &
               "<a href='http://juegos.example/c.swf'>c</a> http://juegos.example/d.swf <embed src=""http://juegos.example/a.swf"">"))
        Servir("juegos.example/b.swf", Swf(33, False))
        EnUi(Sub()
                 Dim principal = Abrir()
                 Respuestas.Enqueue(MsgBoxResult.Yes)
                 Pedir(principal, "juegos.example/portada.html")
                 ' Three links are reported, the two embed sources and the double-quoted href; the
                 ' single-quoted c.swf and the bare d.swf are not counted, and the repeated a.swf
                 ' is listed twice.
                 Assert.Equal({Buscar, "Cantidad de links: 3"}, Mensajes)
                 Dim seleccion = Formularios.SeleccionarSWF
                 Assert.True(seleccion.Visible)
                 Assert.Equal({"http://juegos.example/a.swf", "http://juegos.example/b.swf", "http://juegos.example/a.swf"}, seleccion.ListBox1.Items.Cast(Of String))
                 ' Index 1 picks b.swf, the one movie served here, uncompressed with 33 frames.
                 seleccion.ListBox1.SelectedIndex = 1
                 Dim reloj = Stopwatch.StartNew()
                 seleccion.BotonAbrir.PerformClick()
                 ' As with a direct link, the click must return within two seconds and the
                 ' selection window closes afterwards.
                 Assert.True(reloj.Elapsed.TotalSeconds < 2)
                 Assert.True(Esperar(Function() Not seleccion.Visible))
                 Assert.True(principal.Timer2.Enabled)
                 Assert.Equal("http://juegos.example/b.swf", principal.AxShockwaveFlash1.Movie)
                 Assert.Equal("SWF Visualizer - b.swf", principal.Text)
                 Assert.Equal(33, principal.AxShockwaveFlash1.TotalFrames)
             End Sub)
    End Sub

    <Fact>
    Public Sub A_page_without_links_says_none_was_found_and_a_failed_request_shows_its_error()
        Servir("juegos.example/sin-enlaces.html", Text.Encoding.UTF8.GetBytes("<p>Nada</p>"))
        EnUi(Sub()
                 Dim principal = Abrir()
                 Respuestas.Enqueue(MsgBoxResult.Yes)
                 Dim dialogo = Pedir(principal, "http://juegos.example/sin-enlaces.html")
                 ' A page with no .swf link ends with a notice, and neither the URL dialog nor the
                 ' selection window stays open.
                 Assert.Equal({Buscar, "No se encontraron archivos SWF."}, Mensajes)
                 Assert.False(dialogo.Visible)
                 Assert.False(Formularios.SeleccionarSWF.Visible)
                 ' Clearing the messages makes the second request's error the second entry, right
                 ' after the search offer.
                 Mensajes.Clear()
                 Respuestas.Enqueue(MsgBoxResult.Yes)
                 dialogo = Pedir(principal, "http://juegos.example/no-existe.html")
                 Assert.Equal(2, Mensajes.Count)
                 ' The local server answers a missing file with 404 and the error box carries that
                 ' status; the URL dialog stays open so the address can be corrected.
                 Assert.Contains("404", Mensajes(1))
                 Assert.True(dialogo.Visible)
                 Assert.False(Formularios.SeleccionarSWF.Visible)
             End Sub)
    End Sub

    ''' <summary>
    ''' Neither an upper-case extension nor a query string counts as a .swf ending, so both URLs get
    ''' the search offer, and answering No loads nothing.
    ''' </summary>
    <Theory>
    <InlineData("http://juegos.example/FILE.SWF")>
    <InlineData("http://juegos.example/a.swf?x=1")>
    Public Sub Only_an_exact_swf_extension_counts_as_a_direct_link(ByVal url As String)
        EnUi(Sub()
                 Dim principal = Abrir()
                 Respuestas.Enqueue(MsgBoxResult.No)
                 Dim dialogo = Pedir(principal, url)
                 Assert.Equal({Buscar}, Mensajes)
                 Assert.False(dialogo.Visible)
                 ' Movie keeps "1", the value the player takes as no movie loaded.
                 Assert.Equal("1", principal.AxShockwaveFlash1.Movie)
             End Sub)
    End Sub
End Class
