''' <summary>
''' Switches the user interface among eight languages by writing fixed caption strings straight into
''' the controls of the main window and its dialogs, then stores the choice in an ini file next to
''' the executable. Every public Sub runs the same sequence: main menu captions, dialog titles and
''' labels, a rebuild of the report-method combo box, the check mark on the language menu, and
''' finally the ini write. The Subs share only the Archivo_Ini field and the UI objects they write
''' into, so whichever Sub ran last decides what is shown and stored, and repeating a call
''' reproduces the same state.
''' </summary>
Module Idiomas

    ''' <summary>
    ''' Created once, when the module is first used, and shared by all eight Subs; it points at
    ''' version.ini inside the folder the program runs from. The path is joined with a literal
    ''' backslash, so it relies on DirectoryPath coming back without a trailing separator.
    ''' </summary>
    Dim Archivo_Ini As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath & "\version.ini")
    ''' <summary>
    ''' Puts the whole interface into Spanish. The Sub takes no parameters and returns nothing. Its
    ''' entire effect is the new captions, the rebuilt combo box, the single check mark and the
    ''' saved setting, so one call covers a complete switch, and calling it again changes nothing
    ''' further.
    ''' </summary>
    Public Sub Español()
        'MENU
        Principal.ArchivoToolStripMenuItem.Text = "Archivo"
        ' Only the Text of each item is replaced. Item names, ShortcutKeys and attached click
        ' handlers stay bound to the same items, so behaviour does not depend on the language
        ' shown.
        Principal.AbrirToolStripMenuItem.Text = "Abrir"
        Principal.AbrirDesdeUrlToolStripMenuItem.Text = "Abrir desde Url"
        Principal.BuscarActualizacionesToolStripMenuItem.Text = "Buscar actualizaciones"
        Principal.CerrarToolStripMenuItem.Text = "Cerrar"
        Principal.ReproducciónToolStripMenuItem.Text = "Reproducción"
        Principal.DetenerToolStripMenuItem.Text = "Detener"
        Principal.InicioToolStripMenuItem.Text = "Inicio"
        Principal.AtrásToolStripMenuItem.Text = "Atrás"
        Principal.PlayToolStripMenuItem.Text = "Reproducir"
        Principal.PausaToolStripMenuItem.Text = "Pausa"
        Principal.AdelanteToolStripMenuItem.Text = "Adelante"
        Principal.FinalToolStripMenuItem.Text = "Final"
        ' This menu caption and the Principal.BotonIrAFrame button a few lines down get the same
        ' text in every language. When one wording changes, change the other in each of the eight
        ' Subs so the two stay matched.
        Principal.IrAlFotogramaToolStripMenuItem.Text = "Ir a fotograma..."
        Principal.OpcionesToolStripMenuItem.Text = "Opciones"
        ' The four scaling options that follow get captions only. Their Checked state is never
        ' touched in this module, so a language switch keeps whichever scaling mode is currently
        ' marked.
        Principal.MostrarTodoToolStripMenuItem.Text = "Mostrar todo"
        Principal.SinBordeToolStripMenuItem.Text = "Sin fronteras"
        Principal.AjusteExactoToolStripMenuItem.Text = "Ajuste exacto"
        Principal.NoEscalarToolStripMenuItem.Text = "No escalar"
        ' Like the scaling items, only this option's caption changes. Its current on/off mark is
        ' left as it was, so switching language does not turn the start-up update check on or off.
        Principal.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Buscar actualizaciones al inicio"
        Principal.IdiomaToolStripMenuItem.Text = "Idioma"
        Principal.AyudaToolStripMenuItem.Text = "Ayuda"
        Principal.DonarToolStripMenuItem.Text = "Donar"
        ' The report menu item and the title of the Correo window get the same sentence in each
        ' language. A wording change here should be mirrored in the Correo.Text assignment further
        ' down.
        Principal.ReportarBugODarOpinionesToolStripMenuItem.Text = "Reportar error o dar opiniones"
        'NOVEDADES DE LA VERSIÓN
        Principal.NovedadesDeLaVersiónToolStripMenuItem.Text = "Novedades de la versión"
        'ACERCA DE...
        Principal.AcercaDeToolStripMenuItem.Text = "Acerca de..."
        'Otros objetos
        Principal.BotonIrAFrame.Text = "Ir a fotograma..."
        '----FORM DE ABRIR DESDE URL----
        AbrirUrl.Text = "Abrir desde Url"
        ' The dialogs are written through their type names, which in Visual Basic means their
        ' default instances. The captions land whether or not the dialog is open, and an open one
        ' changes at once. They last only as long as the instance that received them: once it is
        ' disposed, the next access builds a fresh instance that starts from the designer's text.
        AbrirUrl.Label1.Text = "Url del archivo swf:"
        AbrirUrl.BotonAbrir.Text = "Abrir"
        AbrirUrl.BotonCancelar.Text = "Cancelar"
        '----FORM DE IR A FOTOGRAMA----
        Fotograma.Text = "Selecciona un fotograma"
        ' Only the prompt and the button text change. The entry field of this dialog, and any
        ' number already typed into it, are not touched by this module.
        Fotograma.Label1.Text = "Inserta el número de fotograma que deseas reproducir:"
        Fotograma.BotonAceptar.Text = "Aceptar"
        '----FORM DE SELECCIONAR VIA DE REPORTE----
        SeleccionarViaReporte.Text = "Selecciona vía de envío"
        SeleccionarViaReporte.Label1.Text = "Indica mediante qué sistema deseas enviar tu reporte o sugerencia:"
        ' Clears the previous language's entries before the Spanish pair is added. The sixteen
        ' Remove calls list the two entries of each language in the same order as the Subs in this
        ' module. ObjectCollection.Remove compares whole values for equality and does nothing when
        ' the text is absent, so calls for languages that were never shown cost nothing. Spanish
        ' and Galician share the same pair, and English and German share their first entry, so
        ' those texts appear twice. The second call removes a second copy if one is present.
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Llibre de visites")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Guestbook")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro degli ospiti")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livre d'or")
        ' Appends the Spanish pair after whatever is left. Worked example, English to Spanish: the
        ' box holds Form and Guestbook. The first Form call and the Guestbook call empty it, the
        ' second Form call finds nothing, and these two Adds leave exactly Formulario, then Libro
        ' de visitas. Any item in the box that is not in the removal list would stay and end up
        ' ahead of the new pair.
        SeleccionarViaReporte.ComboBox1.Items.Add("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Add("Libro de visitas")
        ' Because this text equals an item just added, the combo box selects that item instead of
        ' only showing free text. The chosen text differs per language, so anything comparing it
        ' must accept every language's spelling. Alternatively, it can rely on the form entry
        ' always being added before the guestbook entry.
        SeleccionarViaReporte.ComboBox1.Text = "Formulario"
        SeleccionarViaReporte.BotonContinuar.Text = "Continuar"
        SeleccionarViaReporte.BotonCancelar.Text = "Cancelar"
        '----FORM DE CORREO----
        Correo.Text = "Reportar error o dar opiniones"
        Correo.lblDe.Text = "Correo:"
        ' Only the three labels and the send button change. Text already typed into the mail,
        ' password or subject fields is left exactly as it was.
        Correo.lblPass.Text = "Contraseña:"
        Correo.lblAsunto.Text = "Asunto:"
        Correo.EnviarCorreo.Text = "Enviar"
        '----FORM DE NOVEDADES DE LA VERSION----
        NovedadesVersion.Text = "Novedades de la versión"
        ' The release notes are literal strings in each Sub, spread over three fixed labels. A new
        ' version line or a new note has to be typed into all eight Subs, and a fourth note needs
        ' a new label as well.
        NovedadesVersion.Label1.Text = "Versión 1.3.0.0"
        NovedadesVersion.Label2.Text = "- Algunos bugs arreglados."
        NovedadesVersion.Label3.Text = "- Incluído un sistema multi-idioma."
        '----FORM DE ACERCA DE----
        AcercaDe.Text = "Acerca de..."
        AcercaDe.Label2.Text = "Creado por Brightfield Studio"
        ' Two vbCrLf in a row leave an empty line between the two paragraphs of the about text.
        ' The + operator joins them like & would, because every operand is a String. The company
        ' credit on the line above is a separate label.
        AcercaDe.Label3.Text = "SWF Visualizer es un práctico programa para visualizar archivos flash (swf) desde tu ordenador o a partir de una Url." + vbCrLf + vbCrLf + "Su uso es gratuito, pero con una donación voluntaria puedes ayudar al desarrollo del programa, a la vez que mostrar tu agradecimiento e interés por ayudarnos y motivarnos a seguir desarrollando programas de utilidad."
        '----FORM DE SELECCION DE SWF----
        SeleccionarSWF.Text = "Selecciona un archivo"
        ' Only the heading and the button change. This module never touches the list of files
        ' found at the address, so switching language leaves any entries already in it unchanged.
        SeleccionarSWF.Label1.Text = "Estos son los archivos que se encontraron en la Url indicada:"
        SeleccionarSWF.BotonAbrir.Text = "Abrir"
        '----FORM DE ACTUALIZAR Y DESCARGAR ARCHIVOS----
        Actualizar.Text = "Actualizando..."
        ' Only the window titles of the update and download windows change here. Any other text
        ' those windows show keeps whatever it had.
        DescargarArchivos.Text = "Descargando archivos necesarios..."
        '---CHECKBOX---
        Principal.EspañolToolStripMenuItem.Checked = True
        Principal.GalegoToolStripMenuItem.Checked = False
        Principal.CatalàToolStripMenuItem.Checked = False
        Principal.PortuguêsToolStripMenuItem.Checked = False
        Principal.EnglishToolStripMenuItem.Checked = False
        Principal.DeutschToolStripMenuItem.Checked = False
        Principal.ItalianoToolStripMenuItem.Checked = False
        ' After this last mark, the choice is written under section CONFIG, key idioma. That write
        ' comes after every caption, so if any assignment above throws, the Sub stops before it
        ' and the ini keeps the previous language. The stored word matches this Sub's name,
        ' accents included.
        Principal.FrançaisToolStripMenuItem.Checked = False
        '---IDIOMA GUARDADO EN INI---
        Archivo_Ini.guardar("CONFIG", "idioma", "Español")
    End Sub

    ''' <summary>
    ''' Puts the interface into Galician. Several captions are identical to the Spanish ones, such
    ''' as Abrir, Pausa and the go-to-frame dialog title. Every line is still assigned, because each
    ''' Sub must overwrite whatever the previous language left in every control it covers.
    ''' </summary>
    Public Sub Galego()
        'MENU
        Principal.ArchivoToolStripMenuItem.Text = "Arquivo"
        Principal.AbrirToolStripMenuItem.Text = "Abrir"
        Principal.AbrirDesdeUrlToolStripMenuItem.Text = "Abrir dende Url"
        Principal.BuscarActualizacionesToolStripMenuItem.Text = "Buscar actualizacións"
        Principal.CerrarToolStripMenuItem.Text = "Cerrar"
        Principal.ReproducciónToolStripMenuItem.Text = "Reprodución"
        Principal.DetenerToolStripMenuItem.Text = "Deter"
        Principal.InicioToolStripMenuItem.Text = "Inicio"
        Principal.AtrásToolStripMenuItem.Text = "Atrás"
        Principal.PlayToolStripMenuItem.Text = "Reproducir"
        Principal.PausaToolStripMenuItem.Text = "Pausa"
        Principal.AdelanteToolStripMenuItem.Text = "Adiante"
        Principal.FinalToolStripMenuItem.Text = "Final"
        Principal.IrAlFotogramaToolStripMenuItem.Text = "Ir a fotograma..."
        Principal.OpcionesToolStripMenuItem.Text = "Opcións"
        Principal.MostrarTodoToolStripMenuItem.Text = "Amosar todo"
        Principal.SinBordeToolStripMenuItem.Text = "Sen fronteiras"
        Principal.AjusteExactoToolStripMenuItem.Text = "Axuste exacto"
        Principal.NoEscalarToolStripMenuItem.Text = "Non escalar"
        Principal.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Buscar actualizacións ao inicio"
        Principal.IdiomaToolStripMenuItem.Text = "Idioma"
        Principal.AyudaToolStripMenuItem.Text = "Axuda"
        Principal.DonarToolStripMenuItem.Text = "Doar"
        Principal.ReportarBugODarOpinionesToolStripMenuItem.Text = "Reportar erro ou dar opinións"
        'NOVEDADES DE LA VERSIÓN
        Principal.NovedadesDeLaVersiónToolStripMenuItem.Text = "Novidades da versión"
        'ACERCA DE...
        Principal.AcercaDeToolStripMenuItem.Text = "Acerca de..."
        'Otros objetos
        Principal.BotonIrAFrame.Text = "Ir a fotograma..."
        '----FORM DE ABRIR DESDE URL----
        AbrirUrl.Text = "Abrir dende Url"
        AbrirUrl.Label1.Text = "Url do arquivo swf:"
        AbrirUrl.BotonAbrir.Text = "Abrir"
        AbrirUrl.BotonCancelar.Text = "Cancelar"
        '----FORM DE IR A FOTOGRAMA----
        Fotograma.Text = "Selecciona un fotograma"
        Fotograma.Label1.Text = "Insere o número de fotograma que desexas reproducir:"
        Fotograma.BotonAceptar.Text = "Aceptar"
        '----FORM DE SELECCIONAR VIA DE REPORTE----
        SeleccionarViaReporte.Text = "Selecciona vía de envío"
        SeleccionarViaReporte.Label1.Text = "Indica mediante qué sistema desexas enviar o teu reporte ou suxerencia:"
        ' Galician offers the same two report entries as Spanish, which is why those two texts are
        ' listed twice in this block. Worked example, Spanish to Galician: the box holds
        ' Formulario and Libro de visitas. The first two calls empty it, the repeated pair finds
        ' nothing, and the Adds below put the same pair back, so the box shows what it showed
        ' before.
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Llibre de visites")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Guestbook")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro degli ospiti")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livre d'or")
        SeleccionarViaReporte.ComboBox1.Items.Add("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Add("Libro de visitas")
        ' The previous selection is gone, because its item was removed. This assignment therefore
        ' resets the choice to the form entry after every switch, even if the user had picked the
        ' guestbook entry in the other language.
        SeleccionarViaReporte.ComboBox1.Text = "Formulario"
        SeleccionarViaReporte.BotonContinuar.Text = "Continuar"
        SeleccionarViaReporte.BotonCancelar.Text = "Cancelar"
        '----FORM DE CORREO----
        Correo.Text = "Reportar erro ou dar opinións"
        Correo.lblDe.Text = "Correo:"
        Correo.lblPass.Text = "Contrasinal:"
        Correo.lblAsunto.Text = "Asunto:"
        Correo.EnviarCorreo.Text = "Enviar"
        '----FORM DE NOVEDADES DE LA VERSION----
        NovedadesVersion.Text = "Novidades da versión"
        NovedadesVersion.Label1.Text = "Versión 1.3.0.0"
        NovedadesVersion.Label2.Text = "- Algúns erros reparados."
        NovedadesVersion.Label3.Text = "- Incluído un sistema multi-idioma."
        '----FORM DE ACERCA DE----
        AcercaDe.Text = "Acerca de..."
        AcercaDe.Label2.Text = "Creado por Brightfield Studio"
        AcercaDe.Label3.Text = "SWF Visualizer é un práctico programa para visualizar arquivos flash (swf) dende o teu ordenador ou a partir dunha Url." + vbCrLf + vbCrLf + "O seu uso é gratuito, pero cunha doazón voluntaria podes axudar ao desenvolvemento do programa, á vez que amosar o teu agradecemento e interés por axudarnos e motivarnos a seguir desenvolvendo programas de utilidade."
        '----FORM DE SELECCION DE SWF----
        SeleccionarSWF.Text = "Selecciona un arquivo"
        SeleccionarSWF.Label1.Text = "Estes son os arquivos que se encontraron na Url indicada:"
        SeleccionarSWF.BotonAbrir.Text = "Abrir"
        '----FORM DE ACTUALIZAR Y DESCARGAR ARCHIVOS----
        Actualizar.Text = "Actualizando..."
        DescargarArchivos.Text = "Descargando arquivos necesarios..."
        '---CHECKBOX---
        Principal.EspañolToolStripMenuItem.Checked = False
        Principal.GalegoToolStripMenuItem.Checked = True
        Principal.CatalàToolStripMenuItem.Checked = False
        Principal.PortuguêsToolStripMenuItem.Checked = False
        Principal.EnglishToolStripMenuItem.Checked = False
        Principal.DeutschToolStripMenuItem.Checked = False
        Principal.ItalianoToolStripMenuItem.Checked = False
        Principal.FrançaisToolStripMenuItem.Checked = False
        '---IDIOMA GUARDADO EN INI---
        Archivo_Ini.guardar("CONFIG", "idioma", "Galego")
    End Sub

    ''' <summary>
    ''' Puts the interface into Catalan. The Cancel·lar captions use the Catalan middle dot, an
    ''' ordinary Unicode character. The source file has to keep an encoding that preserves it, as it
    ''' must for the accented Sub and menu item names.
    ''' </summary>
    Public Sub Català()
        'MENU
        Principal.ArchivoToolStripMenuItem.Text = "Arxiu"
        Principal.AbrirToolStripMenuItem.Text = "Obrir"
        Principal.AbrirDesdeUrlToolStripMenuItem.Text = "Obrir des de Url"
        Principal.BuscarActualizacionesToolStripMenuItem.Text = "Buscar actualitzacions"
        Principal.CerrarToolStripMenuItem.Text = "Tancar"
        Principal.ReproducciónToolStripMenuItem.Text = "Reproducció"
        Principal.DetenerToolStripMenuItem.Text = "Detenir"
        Principal.InicioToolStripMenuItem.Text = "Inici"
        Principal.AtrásToolStripMenuItem.Text = "Enrere"
        Principal.PlayToolStripMenuItem.Text = "Reproduir"
        Principal.PausaToolStripMenuItem.Text = "Pausa"
        Principal.AdelanteToolStripMenuItem.Text = "Avanci"
        Principal.FinalToolStripMenuItem.Text = "Final"
        Principal.IrAlFotogramaToolStripMenuItem.Text = "Anar a fotograma..."
        Principal.OpcionesToolStripMenuItem.Text = "Opcions"
        Principal.MostrarTodoToolStripMenuItem.Text = "Mostrar tot"
        Principal.SinBordeToolStripMenuItem.Text = "Sense fronteres"
        Principal.AjusteExactoToolStripMenuItem.Text = "Ajust exacte"
        Principal.NoEscalarToolStripMenuItem.Text = "No escalar"
        Principal.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Buscar actualitzacions a l'inici"
        Principal.IdiomaToolStripMenuItem.Text = "Idioma"
        Principal.AyudaToolStripMenuItem.Text = "Ajuda"
        Principal.DonarToolStripMenuItem.Text = "Donació"
        Principal.ReportarBugODarOpinionesToolStripMenuItem.Text = "Reportar error o donar opinions"
        'NOVEDADES DE LA VERSIÓN
        Principal.NovedadesDeLaVersiónToolStripMenuItem.Text = "Novetats de la versió"
        'ACERCA DE...
        Principal.AcercaDeToolStripMenuItem.Text = "Sobre..."
        'Otros objetos
        Principal.BotonIrAFrame.Text = "Anar a fotograma..."
        '----FORM DE ABRIR DESDE URL----
        AbrirUrl.Text = "Obrir des de Url"
        AbrirUrl.Label1.Text = "Url de l'arxiu swf:"
        AbrirUrl.BotonAbrir.Text = "Obrir"
        AbrirUrl.BotonCancelar.Text = "Cancel·lar"
        '----FORM DE IR A FOTOGRAMA----
        Fotograma.Text = "Selecciona un fotograma"
        Fotograma.Label1.Text = "Insereix el nombre de fotograma que desitges reproduir:"
        Fotograma.BotonAceptar.Text = "Acceptar"
        '----FORM DE SELECCIONAR VIA DE REPORTE----
        SeleccionarViaReporte.Text = "Selecciona via d'enviament"
        SeleccionarViaReporte.Label1.Text = "Indica mitjançant quin sistema desitges enviar el teu reporti o suggeriment:"
        ' Worked example, English to Catalan: the box holds Form and Guestbook. The Form and
        ' Guestbook calls remove them, the second Form call finds nothing, and the Catalan calls
        ' find nothing because those entries were absent. The Adds then leave Formulari, then
        ' Llibre de visites.
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Llibre de visites")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Guestbook")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro degli ospiti")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livre d'or")
        SeleccionarViaReporte.ComboBox1.Items.Add("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Add("Llibre de visites")
        ' Formulari becomes the shown and selected entry. Because the whole string is compared, it
        ' is never confused with the Spanish Formulario, even though one is a prefix of the other.
        SeleccionarViaReporte.ComboBox1.Text = "Formulari"
        SeleccionarViaReporte.BotonContinuar.Text = "Continuar"
        SeleccionarViaReporte.BotonCancelar.Text = "Cancel·lar"
        '----FORM DE CORREO----
        Correo.Text = "Reportar error o donar opinions"
        Correo.lblDe.Text = "Correu:"
        Correo.lblPass.Text = "Contrasenya:"
        Correo.lblAsunto.Text = "Assumpte:"
        Correo.EnviarCorreo.Text = "Enviar"
        '----FORM DE NOVEDADES DE LA VERSION----
        NovedadesVersion.Text = "Novetats de la versió"
        NovedadesVersion.Label1.Text = "Versió 1.3.0.0"
        NovedadesVersion.Label2.Text = "- Alguns bugs arreglats."
        NovedadesVersion.Label3.Text = "- Inclòs un sistema multi-idioma."
        '----FORM DE ACERCA DE----
        AcercaDe.Text = "Sobre..."
        AcercaDe.Label2.Text = "Creat per Brightfield Studio"
        AcercaDe.Label3.Text = "SWF Visualizer és un pràctic programa per visualitzar arxius flaix (swf) des del teu ordinador o a partir d'una Url." + vbCrLf + vbCrLf + "El seu ús és gratuït, però amb una donació voluntària pots ajudar al desenvolupament del programa, alhora que mostrar el teu agraïment i interès per ajudar-nos i motivar-nos a seguir desenvolupant programes d'utilitat."
        '----FORM DE SELECCION DE SWF----
        SeleccionarSWF.Text = "Selecciona un arxiu"
        SeleccionarSWF.Label1.Text = "Aquests són els arxius que es van trobar en la Url indicada:"
        SeleccionarSWF.BotonAbrir.Text = "Obrir"
        '----FORM DE ACTUALIZAR Y DESCARGAR ARCHIVOS----
        Actualizar.Text = "Actualitzant..."
        DescargarArchivos.Text = "Descarregant arxius necessaris..."
        '---CHECKBOX---
        Principal.EspañolToolStripMenuItem.Checked = False
        Principal.GalegoToolStripMenuItem.Checked = False
        ' The word saved after these marks is Català with its accent. Whatever reads the idioma
        ' key must match that exact spelling, because the module stores no code or index in its
        ' place.
        Principal.CatalàToolStripMenuItem.Checked = True
        Principal.PortuguêsToolStripMenuItem.Checked = False
        Principal.EnglishToolStripMenuItem.Checked = False
        Principal.DeutschToolStripMenuItem.Checked = False
        Principal.ItalianoToolStripMenuItem.Checked = False
        Principal.FrançaisToolStripMenuItem.Checked = False
        '---IDIOMA GUARDADO EN INI---
        Archivo_Ini.guardar("CONFIG", "idioma", "Català")
    End Sub

    ''' <summary>
    ''' Puts the interface into Portuguese. The texts are set in the same order as in every other
    ''' Sub, which keeps the eight blocks lined up. A caption present in one Sub but not another is
    ''' then easy to spot by comparing them side by side.
    ''' </summary>
    Public Sub Português()
        'MENU
        Principal.ArchivoToolStripMenuItem.Text = "Arquivo"
        Principal.AbrirToolStripMenuItem.Text = "Abrir"
        Principal.AbrirDesdeUrlToolStripMenuItem.Text = "Abrir desde Url"
        Principal.BuscarActualizacionesToolStripMenuItem.Text = "Procurar atualizações"
        Principal.CerrarToolStripMenuItem.Text = "Fechar"
        Principal.ReproducciónToolStripMenuItem.Text = "Reprodução"
        Principal.DetenerToolStripMenuItem.Text = "Deter"
        Principal.InicioToolStripMenuItem.Text = "Início"
        Principal.AtrásToolStripMenuItem.Text = "Atrás"
        Principal.PlayToolStripMenuItem.Text = "Reproduzir"
        Principal.PausaToolStripMenuItem.Text = "Pausa"
        Principal.AdelanteToolStripMenuItem.Text = "Adiante"
        Principal.FinalToolStripMenuItem.Text = "Final"
        Principal.IrAlFotogramaToolStripMenuItem.Text = "Ir a fotograma..."
        Principal.OpcionesToolStripMenuItem.Text = "Opções"
        Principal.MostrarTodoToolStripMenuItem.Text = "Mostrar tudo"
        Principal.SinBordeToolStripMenuItem.Text = "Sem fronteiras"
        Principal.AjusteExactoToolStripMenuItem.Text = "Ajuste exato"
        Principal.NoEscalarToolStripMenuItem.Text = "Não escalar"
        Principal.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Procurar atualizações ao início"
        Principal.IdiomaToolStripMenuItem.Text = "Idioma"
        Principal.AyudaToolStripMenuItem.Text = "Ajuda"
        Principal.DonarToolStripMenuItem.Text = "Doar"
        Principal.ReportarBugODarOpinionesToolStripMenuItem.Text = "Reportar erro ou dar opiniões"
        'NOVEDADES DE LA VERSIÓN
        Principal.NovedadesDeLaVersiónToolStripMenuItem.Text = "Novidades da versão"
        'ACERCA DE...
        Principal.AcercaDeToolStripMenuItem.Text = "A respeito de..."
        'Otros objetos
        Principal.BotonIrAFrame.Text = "Ir a fotograma..."
        '----FORM DE ABRIR DESDE URL----
        AbrirUrl.Text = "Abrir desde Url"
        AbrirUrl.Label1.Text = "Url do arquivo swf:"
        AbrirUrl.BotonAbrir.Text = "Abrir"
        AbrirUrl.BotonCancelar.Text = "Cancelar"
        '----FORM DE IR A FOTOGRAMA----
        Fotograma.Text = "Seleciona um fotograma"
        Fotograma.Label1.Text = "Insere o número de fotograma que desejas reproduzir:"
        Fotograma.BotonAceptar.Text = "Aceitar"
        '----FORM DE SELECCIONAR VIA DE REPORTE----
        SeleccionarViaReporte.Text = "Seleciona via de envio"
        SeleccionarViaReporte.Label1.Text = "Indica mediante que sistema desejas enviar teu reporte ou sugestão:"
        ' Worked example, German to Portuguese: the box holds Form and Gästebuch. The first Form
        ' call removes Form, the Gästebuch call removes that, the second Form call finds nothing,
        ' and the Adds leave Formulário, then Livro de visitas. Formulário differs from the
        ' Spanish Formulario only by its accent, and Remove compares the exact string, so neither
        ' ever removes the other.
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Llibre de visites")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Guestbook")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro degli ospiti")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livre d'or")
        SeleccionarViaReporte.ComboBox1.Items.Add("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Add("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Text = "Formulário"
        SeleccionarViaReporte.BotonContinuar.Text = "Continuar"
        SeleccionarViaReporte.BotonCancelar.Text = "Cancelar"
        '----FORM DE CORREO----
        Correo.Text = "Reportar erro ou dar opiniões"
        Correo.lblDe.Text = "Correio:"
        Correo.lblPass.Text = "Contra-senha:"
        Correo.lblAsunto.Text = "Assunto:"
        Correo.EnviarCorreo.Text = "Enviar"
        '----FORM DE NOVEDADES DE LA VERSION----
        NovedadesVersion.Text = "Novidades da versão"
        NovedadesVersion.Label1.Text = "Versão 1.3.0.0"
        NovedadesVersion.Label2.Text = "- Alguns bugs arrumados."
        NovedadesVersion.Label3.Text = "- Incluído um sistema multi-idioma."
        '----FORM DE ACERCA DE----
        AcercaDe.Text = "A respeito de..."
        AcercaDe.Label2.Text = "Criado por Brightfield Studio"
        ' The about text is two string literals joined around two vbCrLf. The wording inside the
        ' quotes can be edited freely, as long as any double-quote character inside it is doubled,
        ' as Visual Basic string literals require.
        AcercaDe.Label3.Text = "SWF Visualizer é um prático programa para visualizar arquivos flash (swf) desde teu computador ou a partir de uma Url." + vbCrLf + vbCrLf + "Seu uso é gratuíto, mas com uma doação voluntária podes ajudar ao desenvolvimento do programa, ao mesmo tempo que mostrar teu agradecimento e interesse por ajudar-nos e motivar-nos a seguir desenvolvendo programas de utilidade."
        '----FORM DE SELECCION DE SWF----
        SeleccionarSWF.Text = "Seleciona um arquivo"
        SeleccionarSWF.Label1.Text = "Estes são os arquivos que se encontraram na Url indicada:"
        SeleccionarSWF.BotonAbrir.Text = "Abrir"
        '----FORM DE ACTUALIZAR Y DESCARGAR ARCHIVOS----
        Actualizar.Text = "Atualizando..."
        DescargarArchivos.Text = "Descarregando arquivos necessários..."
        '---CHECKBOX---
        Principal.EspañolToolStripMenuItem.Checked = False
        Principal.GalegoToolStripMenuItem.Checked = False
        Principal.CatalàToolStripMenuItem.Checked = False
        ' The Portuguese entry is the one set to True here. As in the other Subs, all eight marks
        ' are assigned whatever their state was, so no earlier mark survives.
        Principal.PortuguêsToolStripMenuItem.Checked = True
        Principal.EnglishToolStripMenuItem.Checked = False
        Principal.DeutschToolStripMenuItem.Checked = False
        Principal.ItalianoToolStripMenuItem.Checked = False
        Principal.FrançaisToolStripMenuItem.Checked = False
        '---IDIOMA GUARDADO EN INI---
        Archivo_Ini.guardar("CONFIG", "idioma", "Português")
    End Sub

    ''' <summary>
    ''' Puts the interface into English. These captions are the plainest key to what each
    ''' Spanish-named control shows: AtrásToolStripMenuItem gets Back, PlayToolStripMenuItem gets
    ''' Play, and BotonIrAFrame gets Go to frame.
    ''' </summary>
    Public Sub English()
        'MENU
        Principal.ArchivoToolStripMenuItem.Text = "File"
        Principal.AbrirToolStripMenuItem.Text = "Open"
        Principal.AbrirDesdeUrlToolStripMenuItem.Text = "Open from Url"
        Principal.BuscarActualizacionesToolStripMenuItem.Text = "Search updates"
        Principal.CerrarToolStripMenuItem.Text = "Close"
        Principal.ReproducciónToolStripMenuItem.Text = "Reproduction"
        Principal.DetenerToolStripMenuItem.Text = "Stop"
        Principal.InicioToolStripMenuItem.Text = "Beginning"
        Principal.AtrásToolStripMenuItem.Text = "Back"
        Principal.PlayToolStripMenuItem.Text = "Play"
        Principal.PausaToolStripMenuItem.Text = "Pause"
        Principal.AdelanteToolStripMenuItem.Text = "Forward"
        Principal.FinalToolStripMenuItem.Text = "End"
        Principal.IrAlFotogramaToolStripMenuItem.Text = "Go to frame..."
        Principal.OpcionesToolStripMenuItem.Text = "Options"
        Principal.MostrarTodoToolStripMenuItem.Text = "Show all"
        Principal.SinBordeToolStripMenuItem.Text = "No border"
        Principal.AjusteExactoToolStripMenuItem.Text = "Exact fit"
        Principal.NoEscalarToolStripMenuItem.Text = "No scale"
        Principal.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Search updates in start"
        Principal.IdiomaToolStripMenuItem.Text = "Language"
        Principal.AyudaToolStripMenuItem.Text = "Help"
        Principal.DonarToolStripMenuItem.Text = "Donate"
        Principal.ReportarBugODarOpinionesToolStripMenuItem.Text = "Report errors or give opinions"
        'NOVEDADES DE LA VERSIÓN
        Principal.NovedadesDeLaVersiónToolStripMenuItem.Text = "News of the version"
        'ACERCA DE...
        Principal.AcercaDeToolStripMenuItem.Text = "About..."
        'Otros objetos
        Principal.BotonIrAFrame.Text = "Go to frame..."
        '----FORM DE ABRIR DESDE URL----
        AbrirUrl.Text = "Open from Url"
        AbrirUrl.Label1.Text = "Url of the swf file:"
        AbrirUrl.BotonAbrir.Text = "Open"
        AbrirUrl.BotonCancelar.Text = "Cancel"
        '----FORM DE IR A FOTOGRAMA----
        Fotograma.Text = "Select a frame"
        Fotograma.Label1.Text = "Insert the number of frame you wish play:"
        Fotograma.BotonAceptar.Text = "Accept"
        '----FORM DE SELECCIONAR VIA DE REPORTE----
        SeleccionarViaReporte.Text = "Select way to send"
        SeleccionarViaReporte.Label1.Text = "Indicates by what system you want to send your reports or suggestions:"
        ' Worked example, Italian to English: the box holds Forma and Libro degli ospiti. Only the
        ' two calls for those texts find anything, every other call does nothing, and the Adds
        ' leave Form, then Guestbook. Form is a different string from Forma or Forme, so the
        ' whole-string comparison keeps those entries apart.
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Llibre de visites")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Guestbook")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro degli ospiti")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livre d'or")
        SeleccionarViaReporte.ComboBox1.Items.Add("Form")
        SeleccionarViaReporte.ComboBox1.Items.Add("Guestbook")
        ' Form is also the German default. After a switch between English and German, the shown
        ' text stays Form while the second entry changes between Guestbook and Gästebuch.
        SeleccionarViaReporte.ComboBox1.Text = "Form"
        SeleccionarViaReporte.BotonContinuar.Text = "Continue"
        SeleccionarViaReporte.BotonCancelar.Text = "Cancel"
        '----FORM DE CORREO----
        Correo.Text = "Report errors or give opinions"
        Correo.lblDe.Text = "Mail:"
        Correo.lblPass.Text = "Pass:"
        Correo.lblAsunto.Text = "Issue:"
        Correo.EnviarCorreo.Text = "Send"
        '----FORM DE NOVEDADES DE LA VERSION----
        NovedadesVersion.Text = "News of the version"
        NovedadesVersion.Label1.Text = "Version 1.3.0.0"
        NovedadesVersion.Label2.Text = "- Some bugs repaired"
        NovedadesVersion.Label3.Text = "- Included a multi-language system."
        '----FORM DE ACERCA DE----
        AcercaDe.Text = "About..."
        AcercaDe.Label2.Text = "Created by Brightfield Studio"
        AcercaDe.Label3.Text = "SWF Visualizer is a useful program for viewing flash files (swf) from your computer or from a URL." + vbCrLf + vbCrLf + "It use is free, but a voluntary donation can help the develop of the program, at a time to show your appreciation and interest in helping us and motivate us to continue developing utilities programs."
        '----FORM DE SELECCION DE SWF----
        SeleccionarSWF.Text = "Select a file"
        SeleccionarSWF.Label1.Text = "These are the files that were found in the indicated URL:"
        SeleccionarSWF.BotonAbrir.Text = "Open"
        '----FORM DE ACTUALIZAR Y DESCARGAR ARCHIVOS----
        Actualizar.Text = "Updating..."
        DescargarArchivos.Text = "Downloading necessary files..."
        '---CHECKBOX---
        Principal.EspañolToolStripMenuItem.Checked = False
        Principal.GalegoToolStripMenuItem.Checked = False
        Principal.CatalàToolStripMenuItem.Checked = False
        Principal.PortuguêsToolStripMenuItem.Checked = False
        ' The English entry is marked and the other seven cleared. The same eight assignments
        ' appear in every Sub, differing only in which one is True.
        Principal.EnglishToolStripMenuItem.Checked = True
        Principal.DeutschToolStripMenuItem.Checked = False
        Principal.ItalianoToolStripMenuItem.Checked = False
        Principal.FrançaisToolStripMenuItem.Checked = False
        '---IDIOMA GUARDADO EN INI---
        Archivo_Ini.guardar("CONFIG", "idioma", "English")
    End Sub

    ''' <summary>
    ''' Puts the interface into German. Several captions here are much longer than their Spanish
    ''' counterparts, for example the report menu item. Only Text is set, so the menus and dialogs
    ''' have to make room for the longer strings through their own layout.
    ''' </summary>
    Public Sub Deutsch()
        'MENU
        Principal.ArchivoToolStripMenuItem.Text = "Archivieren"
        Principal.AbrirToolStripMenuItem.Text = "Geöffnet"
        Principal.AbrirDesdeUrlToolStripMenuItem.Text = "Geöffnet von URL"
        Principal.BuscarActualizacionesToolStripMenuItem.Text = "Nach updates suchen"
        Principal.CerrarToolStripMenuItem.Text = "Schließen"
        Principal.ReproducciónToolStripMenuItem.Text = "Reproduktion"
        Principal.DetenerToolStripMenuItem.Text = "Stopp"
        Principal.InicioToolStripMenuItem.Text = "Einleitung"
        Principal.AtrásToolStripMenuItem.Text = "Zurück"
        Principal.PlayToolStripMenuItem.Text = "Reproduzieren"
        Principal.PausaToolStripMenuItem.Text = "Pause"
        Principal.AdelanteToolStripMenuItem.Text = "Nach vorn"
        Principal.FinalToolStripMenuItem.Text = "Ende"
        Principal.IrAlFotogramaToolStripMenuItem.Text = "Gehe zu bild..."
        Principal.OpcionesToolStripMenuItem.Text = "Optionen"
        Principal.MostrarTodoToolStripMenuItem.Text = "Alle anzeigen"
        Principal.SinBordeToolStripMenuItem.Text = "Ohne grenzen"
        Principal.AjusteExactoToolStripMenuItem.Text = "Genau passend"
        Principal.NoEscalarToolStripMenuItem.Text = "Nicht skaliert"
        Principal.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Check for updates zu beginn"
        Principal.IdiomaToolStripMenuItem.Text = "Sprache"
        Principal.AyudaToolStripMenuItem.Text = "Hilfe"
        Principal.DonarToolStripMenuItem.Text = "Spenden"
        Principal.ReportarBugODarOpinionesToolStripMenuItem.Text = "Fehler berichten oder feedback geben"
        'NOVEDADES DE LA VERSIÓN
        Principal.NovedadesDeLaVersiónToolStripMenuItem.Text = "Was gibt es neues"
        'ACERCA DE...
        Principal.AcercaDeToolStripMenuItem.Text = "Über..."
        'Otros objetos
        Principal.BotonIrAFrame.Text = "Gehe zu bild..."
        '----FORM DE ABRIR DESDE URL----
        AbrirUrl.Text = "Geöffnet von URL"
        AbrirUrl.Label1.Text = "Swf-datei URL:"
        AbrirUrl.BotonAbrir.Text = "Geöffnet"
        AbrirUrl.BotonCancelar.Text = "Stornieren"
        '----FORM DE IR A FOTOGRAMA----
        Fotograma.Text = "Wählen sie einen rahmen"
        Fotograma.Label1.Text = "Legen sie die frame-nummer die sie spielen möchten:"
        Fotograma.BotonAceptar.Text = "Akzeptieren"
        '----FORM DE SELECCIONAR VIA DE REPORTE----
        SeleccionarViaReporte.Text = "Wählt versand via"
        SeleccionarViaReporte.Label1.Text = "Zeigt an durch welches system sie wollen ihre berichte oder anregungen senden:"
        ' Worked example, French to German: the box holds Forme and Livre d'or. Only those two
        ' calls find anything, and the Adds leave Form, then Gästebuch. The apostrophe in Livre
        ' d'or is an ordinary character inside a double-quoted string and needs no escaping.
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Llibre de visites")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Guestbook")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro degli ospiti")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livre d'or")
        SeleccionarViaReporte.ComboBox1.Items.Add("Form")
        ' Gästebuch carries an umlaut, and the removal list spells it the same way. That exact
        ' match is what lets the next language switch take it out again; a different spelling in
        ' one place would leave a stale entry behind.
        SeleccionarViaReporte.ComboBox1.Items.Add("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Text = "Form"
        SeleccionarViaReporte.BotonContinuar.Text = "Fortsetzen"
        SeleccionarViaReporte.BotonCancelar.Text = "Stornieren"
        '----FORM DE CORREO----
        Correo.Text = "Fehler berichten oder feedback geben"
        Correo.lblDe.Text = "Post:"
        Correo.lblPass.Text = "Kennwort:"
        Correo.lblAsunto.Text = "Ausgabe:"
        Correo.EnviarCorreo.Text = "Senden"
        '----FORM DE NOVEDADES DE LA VERSION----
        NovedadesVersion.Text = "Was gibt es neues"
        NovedadesVersion.Label1.Text = "Version 1.3.0.0"
        NovedadesVersion.Label2.Text = "- Einige bugs behoben."
        NovedadesVersion.Label3.Text = "- Inbegriffen eine mehrsprachige."
        '----FORM DE ACERCA DE----
        AcercaDe.Text = "Über..."
        AcercaDe.Label2.Text = "Erstellt von Brightfield Studio"
        AcercaDe.Label3.Text = "SWF Visualizer ist ein nützliches programm zum betrachten von flash-dateien (SWF) von ihrem computer oder von einer URL." + vbCrLf + vbCrLf + "Die benutzung ist kostenlos, aber eine freiwillige spende kann helfen, das programm zu entwickeln, zu einer zeit, um ihre wertschätzung und interesse daran, uns zu zeigen und zu motivieren, uns weiter zu entwickeln utilities."
        '----FORM DE SELECCION DE SWF----
        SeleccionarSWF.Text = "Wählen sie datei"
        SeleccionarSWF.Label1.Text = "Dies sind die dateien die unter der URL angegeben wurden:"
        SeleccionarSWF.BotonAbrir.Text = "Geöffnet"
        '----FORM DE ACTUALIZAR Y DESCARGAR ARCHIVOS----
        Actualizar.Text = "Aktualisierung..."
        DescargarArchivos.Text = "Herunterladen von dateien benötigt..."
        '---CHECKBOX---
        Principal.EspañolToolStripMenuItem.Checked = False
        Principal.GalegoToolStripMenuItem.Checked = False
        Principal.CatalàToolStripMenuItem.Checked = False
        Principal.PortuguêsToolStripMenuItem.Checked = False
        Principal.EnglishToolStripMenuItem.Checked = False
        ' The German entry is the one set to True. The word Deutsch is saved afterwards, spelled
        ' exactly like this Sub's name.
        Principal.DeutschToolStripMenuItem.Checked = True
        Principal.ItalianoToolStripMenuItem.Checked = False
        Principal.FrançaisToolStripMenuItem.Checked = False
        '---IDIOMA GUARDADO EN INI---
        Archivo_Ini.guardar("CONFIG", "idioma", "Deutsch")
    End Sub

    ''' <summary>
    ''' Puts the interface into Italian. Like every Sub, it leaves untouched any control not listed
    ''' here. A new control placed on one of these forms keeps its designer text in every language
    ''' until a line for it is added to all eight Subs.
    ''' </summary>
    Public Sub Italiano()
        'MENU
        Principal.ArchivoToolStripMenuItem.Text = "Archivio"
        Principal.AbrirToolStripMenuItem.Text = "Aperto"
        Principal.AbrirDesdeUrlToolStripMenuItem.Text = "Aperto da URL"
        Principal.BuscarActualizacionesToolStripMenuItem.Text = "Controlla aggiornamenti"
        Principal.CerrarToolStripMenuItem.Text = "Chiudere"
        Principal.ReproducciónToolStripMenuItem.Text = "Riproduzione"
        Principal.DetenerToolStripMenuItem.Text = "Stop"
        Principal.InicioToolStripMenuItem.Text = "Iniziazione"
        Principal.AtrásToolStripMenuItem.Text = "Indietro"
        Principal.PlayToolStripMenuItem.Text = "Riprodurre"
        Principal.PausaToolStripMenuItem.Text = "Pausa"
        Principal.AdelanteToolStripMenuItem.Text = "In avanti"
        Principal.FinalToolStripMenuItem.Text = "Fine"
        Principal.IrAlFotogramaToolStripMenuItem.Text = "Vai a telaio..."
        Principal.OpcionesToolStripMenuItem.Text = "Opzioni"
        Principal.MostrarTodoToolStripMenuItem.Text = "Mostra tutto"
        Principal.SinBordeToolStripMenuItem.Text = "Senza confini"
        Principal.AjusteExactoToolStripMenuItem.Text = "Fit esatta"
        Principal.NoEscalarToolStripMenuItem.Text = "Non scalare"
        Principal.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Controlla aggiornamenti all'inizio"
        Principal.IdiomaToolStripMenuItem.Text = "Lingua"
        Principal.AyudaToolStripMenuItem.Text = "Aiuto"
        Principal.DonarToolStripMenuItem.Text = "Donare"
        Principal.ReportarBugODarOpinionesToolStripMenuItem.Text = "Segnalare errori o fornire un suggerimenti"
        'NOVEDADES DE LA VERSIÓN
        Principal.NovedadesDeLaVersiónToolStripMenuItem.Text = "Cosa c'è di nuovo"
        'ACERCA DE...
        Principal.AcercaDeToolStripMenuItem.Text = "Circa di..."
        'Otros objetos
        Principal.BotonIrAFrame.Text = "Vai a telaio..."
        '----FORM DE ABRIR DESDE URL----
        AbrirUrl.Text = "Aperto da URL"
        AbrirUrl.Label1.Text = "Url di archivio swf:"
        AbrirUrl.BotonAbrir.Text = "Aperto"
        AbrirUrl.BotonCancelar.Text = "Annullare"
        '----FORM DE IR A FOTOGRAMA----
        Fotograma.Text = "Selezionare una telaio"
        Fotograma.Label1.Text = "Inserire il numero di telaio che si desidera riprodurre:"
        Fotograma.BotonAceptar.Text = "Accettare"
        '----FORM DE SELECCIONAR VIA DE REPORTE----
        SeleccionarViaReporte.Text = "Seleziona la spedizione tramite"
        SeleccionarViaReporte.Label1.Text = "Indica da quale sistema si desidera inviare i rapporti o suggerimenti:"
        ' Worked example, Catalan to Italian: the box holds Formulari and Llibre de visites. Their
        ' two calls remove them, every other call does nothing, and the Adds leave Forma, then
        ' Libro degli ospiti.
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Llibre de visites")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Guestbook")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro degli ospiti")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livre d'or")
        SeleccionarViaReporte.ComboBox1.Items.Add("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Add("Libro degli ospiti")
        ' Forma is shown and selected as the default way to send. The selection is back on the
        ' form entry whatever was chosen under the previous language.
        SeleccionarViaReporte.ComboBox1.Text = "Forma"
        SeleccionarViaReporte.BotonContinuar.Text = "Continuare"
        SeleccionarViaReporte.BotonCancelar.Text = "Annullare"
        '----FORM DE CORREO----
        Correo.Text = "Segnalare errori o fornire un suggerimenti"
        Correo.lblDe.Text = "Posta:"
        Correo.lblPass.Text = "Password:"
        Correo.lblAsunto.Text = "Problema:"
        Correo.EnviarCorreo.Text = "Inviare"
        '----FORM DE NOVEDADES DE LA VERSION----
        NovedadesVersion.Text = "Cosa c'è di nuovo"
        NovedadesVersion.Label1.Text = "Versione 1.3.0.0"
        NovedadesVersion.Label2.Text = "- Corretti alcuni bug."
        NovedadesVersion.Label3.Text = "- Inclusa una sistema multi-lingua."
        '----FORM DE ACERCA DE----
        AcercaDe.Text = "Circa di..."
        AcercaDe.Label2.Text = "Creato da Brightfield Studio"
        AcercaDe.Label3.Text = "SWF Visualizer è un programma utile per la visualizzazione di archivio Flash (swf) dal computer o da un URL." + vbCrLf + vbCrLf + "Il suo utilizzo è gratuito, ma una donazione volontaria può aiutare a sviluppare il programma, in un momento per mostrare il vostro apprezzamento e interesse ad aiutare noi e ci spingono a continuare a sviluppare programmi di utilità."
        '----FORM DE SELECCION DE SWF----
        SeleccionarSWF.Text = "Selezionare archivio"
        SeleccionarSWF.Label1.Text = "Questi sono i archivio che sono stati trovati presso l'URL indicato:"
        SeleccionarSWF.BotonAbrir.Text = "Aperto"
        '----FORM DE ACTUALIZAR Y DESCARGAR ARCHIVOS----
        Actualizar.Text = "Aggiornamento..."
        DescargarArchivos.Text = "Scaricare archivio necessari..."
        '---CHECKBOX---
        Principal.EspañolToolStripMenuItem.Checked = False
        Principal.GalegoToolStripMenuItem.Checked = False
        Principal.CatalàToolStripMenuItem.Checked = False
        Principal.PortuguêsToolStripMenuItem.Checked = False
        Principal.EnglishToolStripMenuItem.Checked = False
        Principal.DeutschToolStripMenuItem.Checked = False
        ' The Italian entry is marked and the rest cleared. The Italiano word stored next is the
        ' one any later read of the idioma key will find.
        Principal.ItalianoToolStripMenuItem.Checked = True
        Principal.FrançaisToolStripMenuItem.Checked = False
        '---IDIOMA GUARDADO EN INI---
        Archivo_Ini.guardar("CONFIG", "idioma", "Italiano")
    End Sub

    ''' <summary>
    ''' Puts the interface into French. It is the last Sub, and its pair is the last one in the
    ''' removal list. Any added language needs its own pair appended to the removal block in this
    ''' Sub and in the seven before it, or switching away from it would leave its entries in the
    ''' box.
    ''' </summary>
    Public Sub Français()
        'MENU
        Principal.ArchivoToolStripMenuItem.Text = "Archives"
        Principal.AbrirToolStripMenuItem.Text = "Ouvert"
        Principal.AbrirDesdeUrlToolStripMenuItem.Text = "Ouvrez partir de l'URL"
        Principal.BuscarActualizacionesToolStripMenuItem.Text = "Vérifiez les mises à jour"
        Principal.CerrarToolStripMenuItem.Text = "Fermer"
        Principal.ReproducciónToolStripMenuItem.Text = "Reproduction"
        Principal.DetenerToolStripMenuItem.Text = "Stop"
        Principal.InicioToolStripMenuItem.Text = "Initiation"
        Principal.AtrásToolStripMenuItem.Text = "Dos"
        Principal.PlayToolStripMenuItem.Text = "Reproduire"
        Principal.PausaToolStripMenuItem.Text = "Pause"
        Principal.AdelanteToolStripMenuItem.Text = "Avant"
        Principal.FinalToolStripMenuItem.Text = "Fin"
        Principal.IrAlFotogramaToolStripMenuItem.Text = "Allez à cadre..."
        Principal.OpcionesToolStripMenuItem.Text = "Options"
        Principal.MostrarTodoToolStripMenuItem.Text = "Voir tous les"
        Principal.SinBordeToolStripMenuItem.Text = "Sans frontières"
        Principal.AjusteExactoToolStripMenuItem.Text = "Exact fit"
        Principal.NoEscalarToolStripMenuItem.Text = "Ne pas l'échelle"
        Principal.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Vérifiez les mises à jour au début"
        Principal.IdiomaToolStripMenuItem.Text = "Langue"
        Principal.AyudaToolStripMenuItem.Text = "Aider"
        Principal.DonarToolStripMenuItem.Text = "Donner"
        Principal.ReportarBugODarOpinionesToolStripMenuItem.Text = "Signaler une erreur ou fournir de la rétroaction"
        'NOVEDADES DE LA VERSIÓN
        Principal.NovedadesDeLaVersiónToolStripMenuItem.Text = "Quoi de neuf"
        'ACERCA DE...
        Principal.AcercaDeToolStripMenuItem.Text = "Sur..."
        'Otros objetos
        Principal.BotonIrAFrame.Text = "Allez à cadre..."
        '----FORM DE ABRIR DESDE URL----
        AbrirUrl.Text = "Ouvrez partir de l'URL"
        AbrirUrl.Label1.Text = "Url du fichier swf:"
        AbrirUrl.BotonAbrir.Text = "Ouvert"
        AbrirUrl.BotonCancelar.Text = "Annuler"
        '----FORM DE IR A FOTOGRAMA----
        Fotograma.Text = "Sélectionnez une cadre"
        Fotograma.Label1.Text = "Insérez le numéro de cadre que vous voulez jouer:"
        Fotograma.BotonAceptar.Text = "Accepter"
        '----FORM DE SELECCIONAR VIA DE REPORTE----
        SeleccionarViaReporte.Text = "Sélectionne expédition par l'intermédiaire"
        SeleccionarViaReporte.Label1.Text = "Indique par quel système vous voulez envoyer vos rapports ou des suggestions:"
        ' Worked example, Portuguese to French: the box holds Formulário and Livro de visitas.
        ' Their calls remove them, the rest find nothing, and the Adds leave Forme, then Livre
        ' d'or. Calling Français twice in a row gives the same two entries, because its own pair
        ' is removed before being added back.
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulario")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulari")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Llibre de visites")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Formulário")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livro de visitas")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Guestbook")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Form")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Gästebuch")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forma")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Libro degli ospiti")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Remove("Livre d'or")
        SeleccionarViaReporte.ComboBox1.Items.Add("Forme")
        SeleccionarViaReporte.ComboBox1.Items.Add("Livre d'or")
        ' Forme is set as the shown entry and selected, because it matches the item just added.
        SeleccionarViaReporte.ComboBox1.Text = "Forme"
        SeleccionarViaReporte.BotonContinuar.Text = "Continuer"
        SeleccionarViaReporte.BotonCancelar.Text = "Annuler"
        '----FORM DE CORREO----
        Correo.Text = "Signaler une erreur ou fournir de la rétroaction"
        Correo.lblDe.Text = "Courrier:"
        Correo.lblPass.Text = "Mot de passe:"
        Correo.lblAsunto.Text = "Question:"
        Correo.EnviarCorreo.Text = "Envoyer"
        '----FORM DE NOVEDADES DE LA VERSION----
        NovedadesVersion.Text = "Quoi de neuf"
        NovedadesVersion.Label1.Text = "Version 1.3.0.0"
        NovedadesVersion.Label2.Text = "- Quelques bugs fixés."
        NovedadesVersion.Label3.Text = "- Inclus un système multi-langage."
        '----FORM DE ACERCA DE----
        AcercaDe.Text = "Sur..."
        AcercaDe.Label2.Text = "Créé par Brightfield Studio"
        ' The French about text follows the same layout as the other languages: two paragraphs
        ' split by a blank line made from two vbCrLf.
        AcercaDe.Label3.Text = "SWF Visualizer est un programme utile pour visualiser des fichiers flash (swf) à partir de votre ordinateur ou à partir d'une URL." + vbCrLf + vbCrLf + "Son utilisation est gratuite mais un don volontaire peut aider à développer le programme, à un moment de montrer votre appréciation et de l'intérêt pour nous aider et nous motiver à continuer à développer les services publics."
        '----FORM DE SELECCION DE SWF----
        SeleccionarSWF.Text = "Sélectionnez fichier"
        SeleccionarSWF.Label1.Text = "Ce sont les fichiers qui ont été trouvés à l'adresse indiquée:"
        SeleccionarSWF.BotonAbrir.Text = "Ouvert"
        '----FORM DE ACTUALIZAR Y DESCARGAR ARCHIVOS----
        Actualizar.Text = "Mise à jour..."
        DescargarArchivos.Text = "Téléchargement de fichiers nécessaires..."
        '---CHECKBOX---
        Principal.EspañolToolStripMenuItem.Checked = False
        Principal.GalegoToolStripMenuItem.Checked = False
        Principal.CatalàToolStripMenuItem.Checked = False
        Principal.PortuguêsToolStripMenuItem.Checked = False
        Principal.EnglishToolStripMenuItem.Checked = False
        Principal.DeutschToolStripMenuItem.Checked = False
        Principal.ItalianoToolStripMenuItem.Checked = False
        ' The French entry is set True after the other seven are cleared. Each Sub assigns all
        ' eight explicitly, so the order of these eight lines does not matter. The ini write that
        ' follows still comes last, so a failing caption line above leaves the stored language
        ' unchanged.
        Principal.FrançaisToolStripMenuItem.Checked = True
        '---IDIOMA GUARDADO EN INI---
        Archivo_Ini.guardar("CONFIG", "idioma", "Français")
    End Sub

End Module
