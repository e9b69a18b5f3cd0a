Imports System.Net
Imports leer_guardar_ini

Public Class DescargarArchivos

    ''' <summary>
    ''' Settings file next to the executable. This form reads only the CONFIG/idioma key from it, to
    ''' choose the language routine in the Load handler.
    ''' </summary>
    Dim Archivo_Ini As New ArchivosIni(My.Application.Info.DirectoryPath & "\version.ini")
    Dim directorio As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Late-bound Scripting.FileSystemObject created through COM. Only its FileExists method is
    ''' used, to decide which of the four libraries is still missing.
    ''' </summary>
    Dim Arch = CreateObject("Scripting.FileSystemObject")

    ''' <summary>
    ''' Declared WithEvents so the progress and completion handlers follow whichever WebClient is
    ''' currently assigned. Each download assigns a new instance, and the Handles clauses attach to
    ''' that new one.
    ''' </summary>
    Public WithEvents downloader As WebClient

    Private Sub DescargarArchivos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hiding the control box removes the title-bar close button, so the form ends through the
        ' completion handler rather than by the user closing it.
        Me.ControlBox = False

        'idioma carrega el idioma dels components del formulari
        Select Case Archivo_Ini.leer("CONFIG", "idioma", "")
            ' A value that matches none of the eight cases, including the empty default when the
            ' key is absent, calls no language routine.
            Case "Español"
                Call Idiomas.Español()
            Case "Galego"
                Call Idiomas.Galego()
            Case "Català"
                Call Idiomas.Català()
            Case "Português"
                Call Idiomas.Português()
            Case "English"
                Call Idiomas.English()
            Case "Deutsch"
                Call Idiomas.Deutsch()
            Case "Italiano"
                Call Idiomas.Italiano()
            Case "Français"
                Call Idiomas.Français()
        End Select

        ' Only the first missing library, checked in this fixed order, is requested here. The rest
        ' are fetched one at a time from the completion handler. The third argument is the user
        ' state, set to the destination path so that a failed download can delete that exact file.
        If Arch.FileExists(directorio & "\AxInterop.MSComctlLib.dll") = False Then
            downloader = New WebClient
            downloader.DownloadFileAsync(New Uri("http://downloads.example/Proyectos/SWF%20Visualizer/AxInterop.MSComctlLib.dll"), directorio & "\AxInterop.MSComctlLib.dll", directorio & "\AxInterop.MSComctlLib.dll")
        ElseIf Arch.FileExists(directorio & "\Interop.MSComctlLib.dll") = False Then
            downloader = New WebClient
            downloader.DownloadFileAsync(New Uri("http://downloads.example/Proyectos/SWF%20Visualizer/Interop.MSComctlLib.dll"), directorio & "\Interop.MSComctlLib.dll", directorio & "\Interop.MSComctlLib.dll")
        ElseIf Arch.FileExists(directorio & "\AxInterop.ShockwaveFlashObjects.dll") = False Then
            downloader = New WebClient
            downloader.DownloadFileAsync(New Uri("http://downloads.example/Proyectos/SWF%20Visualizer/AxInterop.ShockwaveFlashObjects.dll"), directorio & "\AxInterop.ShockwaveFlashObjects.dll", directorio & "\AxInterop.ShockwaveFlashObjects.dll")
        ElseIf Arch.FileExists(directorio & "\Interop.ShockwaveFlashObjects.dll") = False Then
            downloader = New WebClient
            downloader.DownloadFileAsync(New Uri("http://downloads.example/Proyectos/SWF%20Visualizer/Interop.ShockwaveFlashObjects.dll"), directorio & "\Interop.ShockwaveFlashObjects.dll", directorio & "\Interop.ShockwaveFlashObjects.dll")
        End If
    End Sub

    Private Sub downloader_DownloadProgressChanged(ByVal sender As System.Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles downloader.DownloadProgressChanged
        ' The unit is chosen from the bytes received divided by 1024. For example, 5,242,880 bytes
        ' is 5120 KB, which is above 1024 and below 1048576, so the MB branch shows 5 MB over the
        ' total, rounded to two decimals.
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
            ' This branch is reached only when the kilobyte count is exactly 1024 or exactly
            ' 1048576, because neither of the strict comparisons above includes those values.
            ProgressBar1.Value = e.ProgressPercentage
            Label1.Text = e.ProgressPercentage & " %"
            Label2.Text = Math.Round(e.BytesReceived, 2).ToString & " Bytes / " & Math.Round(e.TotalBytesToReceive, 2).ToString & " Bytes"
        End If
    End Sub

    Private Sub downloader_DownloadFileCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles downloader.DownloadFileCompleted
        If e.Error IsNot Nothing Then 'si la descarga falló se borra el archivo a medias y no se inicia el programa
            MsgBox(e.Error.Message, MsgBoxStyle.Critical)
            ' UserState carries the destination path that was passed as the third
            ' DownloadFileAsync argument, so this deletes the file that was being written.
            IO.File.Delete(e.UserState)
            ' Abort becomes the form's result, which distinguishes this failure exit from the
            ' plain Close used when every library is present.
            Me.DialogResult = DialogResult.Abort
            Exit Sub
        End If
        ' Each successful completion re-checks all four files. The form closes only once every
        ' file exists. Otherwise the next missing file, in the same order as Load, is requested,
        ' so the chain advances by one file per completion.
        If Arch.FileExists(directorio & "\AxInterop.MSComctlLib.dll") And Arch.FileExists(directorio & "\Interop.MSComctlLib.dll") And Arch.FileExists(directorio & "\AxInterop.ShockwaveFlashObjects.dll") And Arch.FileExists(directorio & "\Interop.ShockwaveFlashObjects.dll") Then
            Me.Close()
        ElseIf Arch.FileExists(directorio & "\AxInterop.MSComctlLib.dll") = False Then
            downloader = New WebClient
            downloader.DownloadFileAsync(New Uri("http://downloads.example/Proyectos/SWF%20Visualizer/AxInterop.MSComctlLib.dll"), directorio & "\AxInterop.MSComctlLib.dll", directorio & "\AxInterop.MSComctlLib.dll")
        ElseIf Arch.FileExists(directorio & "\Interop.MSComctlLib.dll") = False Then
            downloader = New WebClient
            downloader.DownloadFileAsync(New Uri("http://downloads.example/Proyectos/SWF%20Visualizer/Interop.MSComctlLib.dll"), directorio & "\Interop.MSComctlLib.dll", directorio & "\Interop.MSComctlLib.dll")
        ElseIf Arch.FileExists(directorio & "\AxInterop.ShockwaveFlashObjects.dll") = False Then
            downloader = New WebClient
            downloader.DownloadFileAsync(New Uri("http://downloads.example/Proyectos/SWF%20Visualizer/AxInterop.ShockwaveFlashObjects.dll"), directorio & "\AxInterop.ShockwaveFlashObjects.dll", directorio & "\AxInterop.ShockwaveFlashObjects.dll")
        ElseIf Arch.FileExists(directorio & "\Interop.ShockwaveFlashObjects.dll") = False Then
            downloader = New WebClient
            downloader.DownloadFileAsync(New Uri("http://downloads.example/Proyectos/SWF%20Visualizer/Interop.ShockwaveFlashObjects.dll"), directorio & "\Interop.ShockwaveFlashObjects.dll", directorio & "\Interop.ShockwaveFlashObjects.dll")
        End If
    End Sub
End Class
