' Lets the user pick an SWF path from a list and passes it to the main form's Flash control,
' setting that window's title and path box before this window closes. On load, it applies the
' interface language stored under CONFIG/idioma in version.ini beside the executable.
Imports System.Threading

Public Class SeleccionarSWF
    Private Async Sub BotonAbrir_Click(sender As System.Object, e As System.EventArgs) Handles BotonAbrir.Click
        If ListBox1.SelectedItem Is Nothing Then Exit Sub

        Principal.AxShockwaveFlash1.Movie = ListBox1.SelectedItem
        ' InStrRev is 1-based and Substring is 0-based, so this keeps the text after the last "/".
        ' For example, "a/b/c.swf" gives 4 and "c.swf"; with no "/" the result is 0 and the whole
        ' path stays.
        Principal.Text = "SWF Visualizer - " & (ListBox1.SelectedItem.Substring(InStrRev(ListBox1.SelectedItem, "/")))

        Principal.txtRuta.Text = ListBox1.SelectedItem

        ' Timer2 is enabled only after the pause, which leaves the windows free to answer meanwhile.
        Await Tasks.Task.Delay(5000) ' 5000 ms = 5 segundos

        Principal.Timer2.Enabled = True
        Me.Close()
    End Sub

    Dim Archivo_Ini As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath & "\version.ini")
    Private Sub SeleccionarSWF_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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
    End Sub
End Class
