''' <summary>Job 12, the language, and job 13, the hover help, with the rules they rest on.</summary>
Public Class IdiomaTests
    Private Shared Function Idioma() As String
        Return New leer_guardar_ini.ArchivosIni(Path.Combine(Carpeta, "version.ini")).leer("CONFIG", "idioma", "")
    End Function

    <Fact>
    Public Sub A_language_switches_every_form_is_saved_restored_and_followed_by_messages()
        ' Switching to English must retitle the main window and the Correo, NovedadesVersion and
        ' AcercaDe forms, save "English" to version.ini, and put the no-file message into English.
        EnUi(Sub()
                 Dim principal = Abrir()
                 principal.EnglishToolStripMenuItem.PerformClick()
                 Assert.Equal("Open", principal.AbrirToolStripMenuItem.Text)
                 Assert.Equal("Send", Formularios.Correo.EnviarCorreo.Text)
                 Assert.Equal("News of the version", Formularios.NovedadesVersion.Text)
                 Assert.Equal("About...", Formularios.AcercaDe.Text)
                 Assert.Equal("English", Idioma())
                 principal.BotonPlay.PerformClick()
                 ' Comparing with a one-element array checks that Play with nothing loaded raised
                 ' exactly one message, and that no other message was raised before it.
                 Assert.Equal({"There is no file loaded." & vbCrLf & "You need to load one before using this function."}, Mensajes)
                 ' The second main window is opened with Nothing, and the checks below expect it
                 ' to take English from version.ini rather than start in Spanish.
                 principal = Abrir(Nothing)
                 Assert.True(principal.EnglishToolStripMenuItem.Checked)
                 Assert.False(principal.EspañolToolStripMenuItem.Checked)
                 Assert.Equal("Open", principal.AbrirToolStripMenuItem.Text)
                 ' Each form's load applies the saved language.
                 Call New leer_guardar_ini.ArchivosIni(Path.Combine(Carpeta, "version.ini")).guardar("CONFIG", "idioma", "Deutsch")
                 ' Opening AcercaDe runs another form load, so "Deutsch", written straight into
                 ' the file with no menu click, must end up checked on the main window while
                 ' English is cleared.
                 principal.AcercaDeToolStripMenuItem.PerformClick()
                 Assert.True(principal.DeutschToolStripMenuItem.Checked)
                 Assert.False(principal.EnglishToolStripMenuItem.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub After_any_switch_one_language_is_checked_and_the_report_list_holds_two_entries_that_work()
        EnUi(Sub()
                 Dim principal = Abrir()
                 ' All eight language items; the loop expects each item's Text to be exactly the
                 ' value stored under idioma.
                 Dim idiomas = {principal.EspañolToolStripMenuItem, principal.GalegoToolStripMenuItem, principal.CatalàToolStripMenuItem, principal.PortuguêsToolStripMenuItem,
                                principal.EnglishToolStripMenuItem, principal.DeutschToolStripMenuItem, principal.ItalianoToolStripMenuItem, principal.FrançaisToolStripMenuItem}
                 ' Going forwards and then backwards gives 16 clicks and crosses each neighbouring
                 ' pair in both directions, so a switch must not depend on which language was
                 ' active before it.
                 For Each elegido In idiomas.Concat(idiomas.Reverse())
                     elegido.PerformClick()
                     Assert.Equal({elegido}, idiomas.Where(Function(i) i.Checked))
                     Assert.Equal(elegido.Text, Idioma())
                     ' The report chooser is refilled on every switch, and after all 16 clicks it
                     ' must still hold exactly two entries with no leftovers.
                     Assert.Equal(2, Formularios.SeleccionarViaReporte.ComboBox1.Items.Count)
                 Next
                 ' The address given to Navegable is the one the second report option is expected
                 ' to open, as checked further down.
                 Navegable("http://libros.example/firmar.php?id=123456")
                 For Each elegido In idiomas
                     elegido.PerformClick()
                     principal.ReportarBugODarOpinionesToolStripMenuItem.PerformClick()
                     ' Entry 0 must lead to the Correo form and entry 1 to opening the address, in
                     ' every language.
                     Formularios.SeleccionarViaReporte.ComboBox1.SelectedIndex = 0
                     Formularios.SeleccionarViaReporte.BotonContinuar.PerformClick()
                     ' elegido.Text is the failure message, so a failure names the language where
                     ' it happened.
                     Assert.True(Formularios.Correo.Visible, elegido.Text)
                     Formularios.Correo.Close()
                     principal.ReportarBugODarOpinionesToolStripMenuItem.PerformClick()
                     Formularios.SeleccionarViaReporte.ComboBox1.SelectedIndex = 1
                     Formularios.SeleccionarViaReporte.BotonContinuar.PerformClick()
                     Assert.Equal("http://libros.example/firmar.php?id=123456", Abierta())
                     ' Choosing the second entry must also close the chooser.
                     Assert.False(Formularios.SeleccionarViaReporte.Visible)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Hovering_a_toolbar_button_explains_it_in_the_language_and_leaving_clears_it()
        EnUi(Sub()
                 Dim principal = Abrir()
                 Dim botones As Button() = {principal.BotonAbrir, principal.BotonUrl, principal.BotonDetener, principal.BotonInicio, principal.BotonAtras,
                                            principal.BotonPlay, principal.BotonPausa, principal.BotonAdelante, principal.BotonFin, principal.BotonIrAFrame}
                 Dim textos As New HashSet(Of String)
                 For Each boton In botones
                     ' The hover is simulated through the button's OnMouseEnter and OnMouseLeave
                     ' methods, with no real mouse movement.
                     Disparar(boton, "OnMouseEnter", EventArgs.Empty)
                     textos.Add(principal.txtInfo.Text)
                     Disparar(boton, "OnMouseLeave", EventArgs.Empty)
                     ' Leaving a button must empty txtInfo before the next button is tried.
                     Assert.Equal("", principal.txtInfo.Text)
                 Next
                 ' The set holds ten distinct texts only if no two of the ten buttons share a help
                 ' line.
                 Assert.Equal(10, textos.Count)
                 ' The default language is Spanish, so the open button's help starts in Spanish.
                 Assert.Contains("Abrir archivo desde el PC", textos)
                 ' After the switch, the same hover must give the English help line.
                 principal.EnglishToolStripMenuItem.PerformClick()
                 Disparar(principal.BotonAbrir, "OnMouseEnter", EventArgs.Empty)
                 Assert.Equal("Open file from the PC", principal.txtInfo.Text)
             End Sub)
    End Sub
End Class
