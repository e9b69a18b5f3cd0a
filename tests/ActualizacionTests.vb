''' <summary>Jobs 9 to 11: the update check at start, the check now, and the self-update.</summary>
Public Class ActualizacionTests
    ''' <summary>
    ''' The offer box text; each test answers it from Respuestas, No to decline and Yes to download.
    ''' </summary>
    Private Const Oferta As String = "Existe una nueva versión. ¿Desea actualizar?"
    ''' <summary>
    ''' A version.ini that turns the check at start on; Abrir's default text writes
    ''' actualizaciones=no buscar instead.
    ''' </summary>
    Private Const ConInicio As String = "[CONFIG]" & vbCrLf & "actualizaciones=buscar" & vbCrLf & "idioma=Español"

    <Fact>
    Public Sub The_flag_is_saved_and_restored_and_the_check_at_start_offers_only_a_newer_version_or_shows_its_error()
        ' 1300 matches the version the program saves on closing, so it is not newer and the check
        ' at start must stay silent for three seconds.
        Publicar("1300")
        EnUi(Sub()
                 Dim principal = Abrir(ConInicio)
                 Assert.True(principal.BuscarActualizacionesAlInicioToolStripMenuItem.Checked)
                 ' Timer1 follows the saved flag: on here, and off once the flag is cleared and
                 ' the window reopened with the file kept.
                 Assert.True(principal.Timer1.Enabled)
                 Assert.False(Esperar(Function() Mensajes.Count > 0, 3))
                 Publicar("1400")
                 ' Reopening closes the old window and starts a new check against the 1400 now
                 ' published.
                 principal = Abrir(ConInicio)
                 Respuestas.Enqueue(MsgBoxResult.No)
                 Assert.True(Esperar(Function() Mensajes.Count > 0, 4))
                 Assert.Equal({Oferta}, Mensajes)
                 ' Unticking the item writes the flag to version.ini, so reopening with Nothing,
                 ' which keeps the file, has to come back unchecked.
                 principal.BuscarActualizacionesAlInicioToolStripMenuItem.PerformClick()
                 Assert.False(principal.BuscarActualizacionesAlInicioToolStripMenuItem.Checked)
                 principal = Abrir(Nothing)
                 Assert.False(principal.BuscarActualizacionesAlInicioToolStripMenuItem.Checked)
                 Assert.False(principal.Timer1.Enabled)
                 principal.BuscarActualizacionesAlInicioToolStripMenuItem.PerformClick()
                 ' A new ArchivosIni reads the file from disk, so this shows that the click saved
                 ' buscar and did more than tick the item.
                 Assert.Equal("buscar", New leer_guardar_ini.ArchivosIni(Path.Combine(Carpeta, "version.ini")).leer("CONFIG", "actualizaciones", ""))
                 ' With the published file removed, the check at start gets a 404; its error is
                 ' the second message, after the offer still left in Mensajes.
                 File.Delete(Path.Combine(Servido, "downloads.example", "swf-visualizer", "version.ini"))
                 Abrir(ConInicio)
                 Assert.True(Esperar(Function() Mensajes.Count > 1, 4))
                 Assert.Contains("404", Mensajes(1))
             End Sub)
    End Sub

    <Fact>
    Public Sub Checking_now_says_there_is_nothing_new_or_offers_the_update()
        EnUi(Sub()
                 Dim principal = Abrir()
                 Publicar("1300")
                 ' 1300 equals the program's version, so this first check reports nothing new.
                 principal.BuscarActualizacionesToolStripMenuItem.PerformClick()
                 Publicar("1400")
                 Respuestas.Enqueue(MsgBoxResult.No)
                 principal.BuscarActualizacionesToolStripMenuItem.PerformClick()
                 ' 1.10.0.0 is newer than 1.3.0.0, though its digits sort before them as text.
                 Publicar("11000")
                 Respuestas.Enqueue(MsgBoxResult.No)
                 principal.BuscarActualizacionesToolStripMenuItem.PerformClick()
                 Assert.Equal({"No hay nuevas actualizaciones.", Oferta, Oferta}, Mensajes)
                 ' After three checks no version_comprobar.ini remains in the program's folder.
                 Assert.False(File.Exists(Path.Combine(Carpeta, "version_comprobar.ini")))
             End Sub)
    End Sub

    <Fact>
    Public Sub Updating_replaces_the_program_keeps_the_old_one_and_restarts_it()
        Dim programa = Path.Combine(Carpeta, "SWF Visualizer.exe")
        ' The served update is the program's own executable, so the replaced program still runs
        ' and can restart.
        Servir("descargas.estudio-ejemplo.example/SWF Visualizer/SWF Visualizer.exe", File.ReadAllBytes(programa))
        Publicar("1400")
        ' Process ids present before the test, so that only processes started by the update are
        ' waited on and killed.
        Dim antes = Procesos()
        Try
            EnUi(Sub()
                     Dim principal = Abrir()
                     Respuestas.Enqueue(MsgBoxResult.Yes)
                     principal.BuscarActualizacionesToolStripMenuItem.PerformClick()
                     ' Yes downloads and replaces the program, then announces the restart, after
                     ' which the window is disposed.
                     Assert.Equal({Oferta, "Se ha actualizado correctamente. Ahora se reiniciará la aplicación."}, Mensajes)
                     Assert.True(Esperar(Function() principal.IsDisposed))
                 End Sub)
            ' After the swap no _new file is left and the program file is in place under its own
            ' name.
            Assert.False(File.Exists(Path.Combine(Carpeta, "SWF Visualizer_new.exe")))
            Assert.True(File.Exists(programa))
            ' The restarted program's start deletes the old one.
            Assert.True(Threading.SpinWait.SpinUntil(Function() Procesos().Except(antes).Any(), 20000))
            Assert.True(Threading.SpinWait.SpinUntil(Function() Not File.Exists(Path.Combine(Carpeta, "SWF Visualizer_old.exe")), 20000))
        Finally
            ' The Finally kills each process the update started, even when an assertion failed, so
            ' none outlives the test.
            For Each id In Procesos().Except(antes)
                Process.GetProcessById(id).Kill()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub A_failed_download_of_the_update_shows_its_error_and_keeps_the_program()
        Dim programa = Path.Combine(Carpeta, "SWF Visualizer.exe")
        Dim antes = File.ReadAllBytes(programa)
        ' Deleting the served executable makes the update download answer 404.
        File.Delete(Path.Combine(Servido, "descargas.estudio-ejemplo.example", "SWF Visualizer", "SWF Visualizer.exe"))
        Publicar("1400")
        EnUi(Sub()
                 Dim principal = Abrir()
                 Respuestas.Enqueue(MsgBoxResult.Yes)
                 principal.BuscarActualizacionesToolStripMenuItem.PerformClick()
                 Assert.Equal(2, Mensajes.Count)
                 Assert.Contains("404", Mensajes(1))
                 Assert.True(principal.Visible)
             End Sub)
        ' Equal bytes with the copy read beforehand show that the failed download left the program
        ' untouched.
        Assert.Equal(antes, File.ReadAllBytes(programa))
        Assert.False(File.Exists(Path.Combine(Carpeta, "SWF Visualizer_new.exe")))
    End Sub

    ''' <summary>The processes that run the program from its folder.</summary>
    Private Shared Function Procesos() As List(Of Integer)
        ' Keeps the /proc entries whose names are all digits, that is process ids, and of those
        ' the ones whose command line mentions the program's executable; this needs a Linux-style
        ' /proc.
        Return Directory.GetDirectories("/proc").Select(Function(d) Path.GetFileName(d)).Where(Function(n) n.All(AddressOf Char.IsDigit)) _
            .Where(Function(n)
                       Try
                           Return File.ReadAllText("/proc/" & n & "/cmdline").Contains("SWF Visualizer.exe")
                       Catch ex As IOException
                           Return False
                       End Try
                   End Function).Select(Function(n) CInt(n)).ToList()
    End Function
End Class
