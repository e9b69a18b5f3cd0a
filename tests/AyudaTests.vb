''' <summary>Jobs 14 to 18: the bug report, the news, About, Donate and closing.</summary>
Public Class AyudaTests
    <Fact>
    Public Sub A_report_by_form_that_cannot_be_sent_keeps_the_form_and_the_guestbook_opens_in_the_browser()
        EnUi(Sub()
                 Dim principal = Abrir()
                 principal.ReportarBugODarOpinionesToolStripMenuItem.PerformClick()
                 Dim via = Formularios.SeleccionarViaReporte
                 Assert.True(via.Visible)
                 ' Formulario is the preselected way, and continuing with it opens the mail form.
                 Assert.Equal("Formulario", via.ComboBox1.Text)
                 via.BotonContinuar.PerformClick()
                 Dim correo = Formularios.Correo
                 Assert.True(correo.Visible)
                 Assert.Equal("hotmail.com", correo.ComboBoxCorreo.Text)
                 correo.txtDe.Text = "usuario"
                 correo.txtPass.Text = "clave"
                 correo.txtAsunto.Text = "Fallo"
                 correo.txtMensaje.Text = "No abre el archivo."
                 ' Sending fails here, so the box lists what to check, and the form stays open
                 ' with the typed message kept.
                 correo.EnviarCorreo.PerformClick()
                 Assert.Equal({"No se pudo enviar el mensaje." & vbCrLf & vbCrLf & "Compruebe lo siguiente:" & vbCrLf & "- Estar conectado a internet." & vbCrLf &
                               "- Haber puesto un correo válido." & vbCrLf & "- Haber puesto bien la contraseña."}, Mensajes)
                 Assert.True(correo.Visible)
                 Assert.Equal("No abre el archivo.", correo.txtMensaje.Text)
                 ' Clearing the recipient fails with the very same box as before, not with a
                 ' separate message.
                 correo.txtPara.Text = ""
                 correo.EnviarCorreo.PerformClick()
                 Assert.Equal(2, Mensajes.Count)
                 Assert.Equal(Mensajes(0), Mensajes(1))
                 ' The browser script for this address must exist before the click, because the
                 ' address is run as a program found on PATH.
                 Navegable("http://libros.example/firmar.php?id=123456")
                 principal.ReportarBugODarOpinionesToolStripMenuItem.PerformClick()
                 Formularios.SeleccionarViaReporte.ComboBox1.Text = "Libro de visitas"
                 Formularios.SeleccionarViaReporte.BotonContinuar.PerformClick()
                 ' Abierta waits until the script has recorded the name it was run as and returns
                 ' it.
                 Assert.Equal("http://libros.example/firmar.php?id=123456", Abierta())
             End Sub)
    End Sub

    <Fact>
    Public Sub The_news_of_the_version_show_in_the_chosen_language()
        EnUi(Sub()
                 ' English is saved before the window opens, so the news window translates itself
                 ' when it loads.
                 Dim principal = Abrir("[CONFIG]" & vbCrLf & "actualizaciones=no buscar" & vbCrLf & "idioma=English")
                 principal.NovedadesDeLaVersiónToolStripMenuItem.PerformClick()
                 Dim novedades = Formularios.NovedadesVersion
                 Assert.True(novedades.Visible)
                 Assert.Equal("News of the version", novedades.Text)
                 Assert.Equal("Version 1.3.0.0", novedades.Label1.Text)
                 Assert.Equal("- Some bugs repaired", novedades.Label2.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' The link's page, http://www.estudio-ejemplo.example/, ends in a slash, so no stand-in can be
    ''' laid out under its name (see Navegable): only the texts are checked here.
    ''' </summary>
    <Fact>
    Public Sub About_shows_its_texts_in_the_chosen_language()
        EnUi(Sub()
                 Dim principal = Abrir()
                 principal.AcercaDeToolStripMenuItem.PerformClick()
                 Dim acerca = Formularios.AcercaDe
                 Assert.True(acerca.Visible)
                 Assert.Equal("Acerca de...", acerca.Text)
                 Assert.StartsWith("SWF Visualizer es un práctico programa", acerca.Label3.Text)
                 ' Changing the language in the main window retranslates the About window that is
                 ' already open.
                 principal.EnglishToolStripMenuItem.PerformClick()
                 Assert.Equal("About...", acerca.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Donate_opens_the_donation_page()
        EnUi(Sub()
                 ' The exact address names the browser script, so any change to its escaped item
                 ' name or button code breaks the match.
                 Const Donacion As String = "https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=DONATION_ACCOUNT_ID&lc=ES&item_name=SWF%20Visualizer&currency_code=EUR&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHosted"
                 Navegable(Donacion)
                 Abrir().DonarToolStripMenuItem.PerformClick()
                 Assert.Equal(Donacion, Abierta())
             End Sub)
    End Sub

    <Fact>
    Public Sub Closing_the_window_saves_the_version()
        EnUi(Sub()
                 Dim principal = Abrir()
                 Dim ini As New leer_guardar_ini.ArchivosIni(Path.Combine(Carpeta, "version.ini"))
                 ' An older version is written first, so a 1300 read afterwards can only come from
                 ' the save on closing.
                 ini.guardar("CONFIG", "version", "1000")
                 principal.CerrarToolStripMenuItem.PerformClick()
                 ' Closing disposes the window; Esperar pumps events until that has happened,
                 ' before the file is read.
                 Assert.True(Esperar(Function() principal.IsDisposed))
                 Assert.Equal("1300", ini.leer("CONFIG", "version", ""))
             End Sub)
    End Sub
End Class
