Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>Job 1, the start, and job 2, the download of missing components.</summary>
Public Class InicioTests
    ''' <summary>
    ''' The four interop assemblies the startup check restores from the download server, under
    ''' Proyectos/SWF Visualizer, when they are missing.
    ''' </summary>
    Private Shared ReadOnly Dlls As String() = {"AxInterop.MSComctlLib.dll", "Interop.MSComctlLib.dll", "AxInterop.ShockwaveFlashObjects.dll", "Interop.ShockwaveFlashObjects.dll"}

    ''' <summary>Raises the application's Startup event, which runs the startup check, and gives its arguments.</summary>
    Private Shared Function Arrancar() As StartupEventArgs
        ' OnStartup is protected, so it is called through reflection on the real application
        ' object, and it runs the same Startup handling as a normal launch.
        Dim aplicacion As WindowsFormsApplicationBase = SWF_Visualizer.My.MyProject.Application
        ' The startup arguments start with an empty command line, and Cancel is read back from
        ' them after the call.
        Dim argumentos As New StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)(New String() {}))
        GetType(WindowsFormsApplicationBase).GetMethod("OnStartup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(aplicacion, {argumentos})
        Return argumentos
    End Function

    <Fact>
    Public Sub Start_applies_the_saved_settings_and_stores_the_version()
        EnUi(Sub()
                 ' With all four DLLs present, the start must not show the download form.
                 Arrancar()
                 Assert.False(Formularios.DescargarArchivos.Visible)
                 ' The saved ini holds an older version, 1000, and once the window has opened the
                 ' version key must read 1300.
                 Dim principal = Abrir("[CONFIG]" & vbCrLf & "version=1000" & vbCrLf & "ver=no escalar" & vbCrLf & "actualizaciones=no buscar" & vbCrLf & "idioma=English")
                 ' "no escalar" maps to ScaleMode 3, the same index that the scale test in
                 ' ReproduccionTests gives it.
                 Assert.Equal(3, principal.AxShockwaveFlash1.ScaleMode)
                 Assert.True(principal.NoEscalarToolStripMenuItem.Checked)
                 Assert.False(principal.MostrarTodoToolStripMenuItem.Checked)
                 Assert.False(principal.BuscarActualizacionesAlInicioToolStripMenuItem.Checked)
                 ' "no buscar" must leave Timer1 off and the update item unchecked.
                 Assert.False(principal.Timer1.Enabled)
                 Assert.True(principal.EnglishToolStripMenuItem.Checked)
                 Assert.Equal("Open", principal.AbrirToolStripMenuItem.Text)
                 Assert.Equal("1300", New leer_guardar_ini.ArchivosIni(Path.Combine(Carpeta, "version.ini")).leer("CONFIG", "version", ""))
             End Sub)
    End Sub

    <Fact>
    Public Sub Missing_components_are_downloaded_before_the_main_window()
        For Each dll In Dlls
            ' Each DLL is served with its current bytes, so a downloaded copy can be compared byte
            ' for byte.
            Servir(Path.Combine("downloads.example", "Proyectos", "SWF Visualizer", dll), File.ReadAllBytes(Path.Combine(Carpeta, dll)))
        Next
        ' The bytes are kept both for the comparison and for the restore in Finally.
        Dim guardadas = Dlls.ToDictionary(Function(d) d, Function(d) File.ReadAllBytes(Path.Combine(Carpeta, d)))
        ' Mono keeps a failed load of an assembly the main window's type needs, so the two that
        ' nothing loads are the ones taken away here.
        File.Delete(Path.Combine(Carpeta, Dlls(1)))
        File.Delete(Path.Combine(Carpeta, Dlls(3)))
        Try
            EnUi(Sub()
                     Arrancar()
                     For Each dll In Dlls
                         ' All four files must match the kept bytes, including the two that were
                         ' never deleted.
                         Assert.Equal(guardadas(dll), File.ReadAllBytes(Path.Combine(Carpeta, dll)))
                     Next
                     ' The main window must open only after the missing files are back.
                     Assert.True(Abrir().Visible)
                 End Sub)
        Finally
            ' The DLLs are rewritten even when an assertion fails, so later tests that open the
            ' main window still find them.
            For Each dll In Dlls
                File.WriteAllBytes(Path.Combine(Carpeta, dll), guardadas(dll))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub A_failed_download_shows_its_error_leaves_no_file_and_cancels_the_start()
        Dim ruta = Path.Combine(Carpeta, Dlls(1))
        Dim guardada = File.ReadAllBytes(ruta)
        ' Removing the served copy makes the download of Dlls(1) fail, and the error shown is
        ' expected to contain the HTTP status 404.
        File.Delete(Path.Combine(Servido, "downloads.example", "Proyectos", "SWF Visualizer", Dlls(1)))
        File.Delete(ruta)
        Try
            EnUi(Sub()
                     ' A Cancel of True stops the start before the main window opens.
                     Assert.True(Arrancar().Cancel)
                     Assert.Equal(1, Mensajes.Count)
                     Assert.Contains("404", Mensajes(0))
                     ' A failed download must not leave a partial file behind.
                     Assert.False(File.Exists(ruta))
                 End Sub)
        Finally
            File.WriteAllBytes(ruta, guardada)
        End Try
    End Sub
End Class
