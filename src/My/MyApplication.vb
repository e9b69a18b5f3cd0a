Imports Microsoft.VisualBasic.ApplicationServices

Namespace My
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Runs before the main form is created. If any one of the four libraries is missing, the
        ''' download dialog opens.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, _
                                          ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) _
            Handles Me.Startup
            Dim Ruta As String = My.Application.Info.DirectoryPath
            Dim FSO
            FSO = CreateObject("Scripting.FileSystemObject")
            'SWF Visualizer
            If FSO.FileExists(Ruta & "\AxInterop.MSComctlLib.dll") And _
                FSO.FileExists(Ruta & "\Interop.MSComctlLib.dll") And _
                FSO.FileExists(Ruta & "\AxInterop.ShockwaveFlashObjects.dll") And _
                FSO.FileExists(Ruta & "\Interop.ShockwaveFlashObjects.dll") Then
            Else
                ' ShowDialog blocks, so the main window appears only after this dialog closes, and
                ' not at all when a download failed.
                e.Cancel = DescargarArchivos.ShowDialog() = DialogResult.Abort
            End If
        End Sub

    End Class
End Namespace
