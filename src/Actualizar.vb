Imports System.Net
Imports System.IO
''' <summary>
''' Update window: on load it starts an asynchronous download of the new executable and shows
''' progress as bytes arrive; when the download completes, it swaps the file in for the current one,
''' launches it and closes the main window.
''' </summary>
Public Class Actualizar

    Dim Archivo_Ini As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath + "\version.ini") 'Abrir archivo Ini.
    ''' <summary>
    ''' Folder holding the current executable, the downloaded _new copy and the _old backup that
    ''' File.Replace leaves.
    ''' </summary>
    Dim directorio As String = My.Application.Info.DirectoryPath 'Obtener directorio del ejecutable.


    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below attach to the WebClient that the Load
    ''' handler assigns here.
    ''' </summary>
    Public WithEvents downloader As WebClient

    Private Sub Actualizar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' Hiding the control box removes the title-bar close button, so the window cannot be
        ' closed that way while the download runs.
        ControlBox = False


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
        downloader = New WebClient
        ' The download goes to a separate _new file, so the current executable is untouched unless
        ' the download succeeds.
        downloader.DownloadFileAsync(New Uri("http://descargas.estudio-ejemplo.example/SWF%20Visualizer/SWF%20Visualizer.exe"), directorio & "\SWF Visualizer_new.exe")

    End Sub

    Private Sub downloader_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles downloader.DownloadProgressChanged

        ' The unit is chosen from the kilobytes received: above 1048576 KB it shows GB, between
        ' 1024 and 1048576 KB it shows MB, and below 1024 KB it shows KB. The total uses the same
        ' unit, so 512000 bytes of a 3145728-byte file shows "500 KB / 3072 KB".
        If e.BytesReceived / 1024 > 1048576 Then

            ProgressBar1.Value = e.ProgressPercentage
            Label1.Text = e.ProgressPercentage & " %"
            Label2.Text = Math.Round(e.BytesReceived / 1024 / 1024 / 1024, 2).ToString & " GB / " & Math.Round(e.TotalBytesToReceive / 1024 / 1024 / 1024, 2).ToString & " GB"

        ElseIf e.BytesReceived / 1024 > 1024 And e.BytesReceived / 1024 < 1048576 Then

            ProgressBar1.Value = e.ProgressPercentage
            Label1.Text = e.ProgressPercentage & " %"
            Label2.Text = Math.Round(e.BytesReceived / 1024 / 1024, 2).ToString & " MB / " & Math.Round(e.TotalBytesToReceive / 1024 / 1024, 2).ToString & " MB"

        ElseIf e.BytesReceived / 1024 < 1024 Then

            ProgressBar1.Value = e.ProgressPercentage
            Label1.Text = e.ProgressPercentage & " %"
            Label2.Text = Math.Round(e.BytesReceived / 1024, 2).ToString & " KB / " & Math.Round(e.TotalBytesToReceive / 1024, 2).ToString & " KB"

        Else

            ProgressBar1.Value = e.ProgressPercentage
            Label1.Text = e.ProgressPercentage & " %"
            Label2.Text = Math.Round(e.BytesReceived, 2).ToString & " Bytes / " & Math.Round(e.TotalBytesToReceive, 2).ToString & " Bytes"
        End If
    End Sub

    Private Sub downloader_DownloadFileCompleted(ByVal sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles downloader.DownloadFileCompleted
        If e.Error IsNot Nothing Then 'si la descarga falló no se sustituye el programa
            MsgBox(e.Error.Message, MsgBoxStyle.Critical)
            ' Removes the partial download, so no incomplete copy is left beside the executable.
            File.Delete(directorio & "\SWF Visualizer_new.exe")
            Close()
            Exit Sub
        End If
        ' The window is hidden first, so only the message box is on screen while the swap happens.
        Visible = False
        ' The message language follows whichever language item is checked on Principal's menu, not
        ' the ini value; if none is checked, no message is shown and the update still proceeds.
        If Principal.EspañolToolStripMenuItem.Checked = True Then

            MsgBox("Se ha actualizado correctamente. Ahora se reiniciará la aplicación.", MsgBoxStyle.Information)

        ElseIf Principal.GalegoToolStripMenuItem.Checked = True Then

            MsgBox("Actualizouse correctamente. Ahora reiniciarase a aplicación.", MsgBoxStyle.Information)

        ElseIf Principal.CatalàToolStripMenuItem.Checked = True Then

            MsgBox("S'ha actualitzat correctament. Ara es reiniciarà l'aplicació.", MsgBoxStyle.Information)

        ElseIf Principal.PortuguêsToolStripMenuItem.Checked = True Then

            MsgBox("Se atualizou corretamente. Agora se reiniciará a aplicação.", MsgBoxStyle.Information)

        ElseIf Principal.EnglishToolStripMenuItem.Checked = True Then

            MsgBox("It has been updated successfully. Now the application will be restarted.", MsgBoxStyle.Information)

        ElseIf Principal.DeutschToolStripMenuItem.Checked = True Then

            MsgBox("Es wurde erfolgreich aktualisiert. Nun starten sie die anwendung.", MsgBoxStyle.Information)

        ElseIf Principal.ItalianoToolStripMenuItem.Checked = True Then

            MsgBox("È stato aggiornato con successo. Ora riavviare l'applicazione.", MsgBoxStyle.Information)

        ElseIf Principal.FrançaisToolStripMenuItem.Checked = True Then

            MsgBox("Il a été mis à jour avec succès. Maintenant, redémarrez l'application.", MsgBoxStyle.Information)

        End If

        ' Moves the _new file over the current executable and keeps the previous one as _old;
        ' after this, the _new file no longer exists under that name.
        File.Replace(directorio & "\SWF Visualizer_new.exe", directorio & "\SWF Visualizer.exe", directorio & "\SWF Visualizer_old.exe")


        System.Threading.Thread.Sleep(3000)
        ' Starts the replaced executable as a separate process before this instance shuts down.
        Shell(directorio & Path.DirectorySeparatorChar & "SWF Visualizer.exe", AppWinStyle.NormalFocus) 'Ejecutar el nuevo programa.
        ' A window that a modal dialog disables ignores Close, so this dialog closes first, and the
        ' main window once the dialog's modal loop has ended and enabled it again.
        Close()
        ' The timer ticks every 100 ms until both conditions hold, then disposes itself so that
        ' Principal.Close runs only once.
        Dim cerrar As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler cerrar.Tick, Sub() If Not Modal AndAlso Principal.Enabled Then cerrar.Dispose() : Principal.Close()

    End Sub
End Class
