Imports leer_guardar_ini

''' <summary>The rules of version.ini that every form's settings rest on.</summary>
Public Class ArchivosIniTests
    ''' <summary>
    ''' Each test gets a new class instance and so a new temporary path, which means each one starts
    ''' with no file.
    ''' </summary>
    Private ReadOnly Ruta As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".ini")

    <Fact>
    Public Sub Names_match_whatever_their_case_and_rewriting_a_key_keeps_the_rest()
        Dim ini As New ArchivosIni(Ruta)
        ini.guardar("CONFIG", "version", "1300")
        ini.guardar("CONFIG", "ver", "sin borde")
        ' Different case on both names finds the existing key, so it is rewritten in place and the
        ' file keeps three lines: one header and two keys.
        ini.guardar("config", "VERSION", "1400")
        Assert.Equal("1400", ini.leer("Config", "Version", ""))
        Assert.Equal("sin borde", ini.leer("CONFIG", "ver", ""))
        Assert.Equal(3, File.ReadAllLines(Ruta).Length)
    End Sub

    <Fact>
    Public Sub A_missing_file_or_key_gives_the_default_and_sections_stay_apart()
        Dim ini As New ArchivosIni(Ruta)
        Assert.Equal("nada", ini.leer("CONFIG", "idioma", "nada"))
        ini.guardar("VERSION", "version", "1300")
        ini.guardar("CONFIG", "idioma", "English")
        ini.guardar("VERSION", "fecha", "hoy")
        Assert.Equal("nada", ini.leer("CONFIG", "version", "nada"))
        Assert.Equal("nada", ini.leer("VERSION", "idioma", "nada"))
        ' A new key goes at the end of its own section, so fecha lands before [CONFIG] although it
        ' was saved last.
        Assert.Equal({"[VERSION]", "version=1300", "fecha=hoy", "[CONFIG]", "idioma=English"}, File.ReadAllLines(Ruta))
    End Sub

    <Fact>
    Public Sub Accented_values_come_back_as_saved_by_another_instance()
        ' Separate instances share only the file, which is written as UTF-8 without a BOM and read
        ' back as UTF-8, so the accented values survive.
        Call New ArchivosIni(Ruta).guardar("CONFIG", "idioma", "Français")
        Assert.Equal("Français", New ArchivosIni(Ruta).leer("CONFIG", "idioma", ""))
        Call New ArchivosIni(Ruta).guardar("CONFIG", "idioma", "Español")
        Assert.Equal("Español", New ArchivosIni(Ruta).leer("CONFIG", "idioma", ""))
    End Sub
End Class
