''' <summary>
''' Translates this window on load: it reads idioma from the CONFIG section of version.ini in the
''' program's folder and calls the matching Idiomas routine.
''' </summary>
Public Class NovedadesVersion
    Dim Archivo_Ini As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath + "\version.ini") 'Abrir archivo Ini.

    Private Sub NovedadesVersion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A missing key gives the empty default, which matches no case, so the window's texts stay
        ' as they are.
        Select Case Archivo_Ini.leer("CONFIG", "idioma", "") 'Según el idioma guardado traducir.
            Case "Español"
                Idiomas.Español()
            Case "Galego"
                Idiomas.Galego()
            Case "Català"
                Idiomas.Català()
            Case "Português"
                Idiomas.Português()
            Case "English"
                Idiomas.English()
            Case "Deutsch"
                Idiomas.Deutsch()
            Case "Italiano"
                Idiomas.Italiano()
            Case "Français"
                Idiomas.Français()
        End Select
    End Sub
End Class
