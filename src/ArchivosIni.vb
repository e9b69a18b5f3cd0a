Imports System.IO
Imports System.Text

Namespace Global.leer_guardar_ini
    ''' <summary>
    ''' Reads and saves the keys of an INI file such as version.ini. Every call reads or rewrites the
    ''' file on disk, so several instances over one file see each other's changes. Section and key
    ''' names match whatever their case; a missing file, section or key gives the default.
    ''' </summary>
    Public Class ArchivosIni
        Private ReadOnly ruta As String

        Public Sub New(ByVal ruta As String)
            Me.ruta = ruta
        End Sub

        Public Function leer(ByVal seccion As String, ByVal clave As String, ByVal predeterminado As String) As String
            Dim lineas As List(Of String) = Lineas_archivo()
            Dim i As Integer = Buscar(lineas, seccion, clave)
            If i < 0 Then Return predeterminado
            Return lineas(i).Substring(lineas(i).IndexOf("="c) + 1).Trim()
        End Function

        ''' <summary>
        ''' Replaces the key in place, or adds it at the end of its section; the file and the section
        ''' are created when absent.
        ''' </summary>
        Public Sub guardar(ByVal seccion As String, ByVal clave As String, ByVal valor As String)
            Dim lineas As List(Of String) = Lineas_archivo()
            Dim i As Integer = Buscar(lineas, seccion, clave)
            If i >= 0 Then
                lineas(i) = clave & "=" & valor
            Else
                i = Buscar(lineas, seccion, Nothing)
                If i < 0 Then
                    lineas.Add("[" & seccion & "]")
                    i = lineas.Count - 1
                End If
                Do
                    i += 1
                Loop While i < lineas.Count AndAlso Not lineas(i).Trim().StartsWith("[")
                lineas.Insert(i, clave & "=" & valor)
            End If
            File.WriteAllLines(ruta, lineas, New UTF8Encoding(False))
        End Sub

        Private Function Lineas_archivo() As List(Of String)
            If Not File.Exists(ruta) Then Return New List(Of String)
            Return File.ReadAllLines(ruta, Encoding.UTF8).ToList()
        End Function

        ''' <summary>
        ''' The index of the key's line in the section, or of the section's header when clave is
        ''' Nothing; -1 when absent.
        ''' </summary>
        Private Function Buscar(ByVal lineas As List(Of String), ByVal seccion As String, ByVal clave As String) As Integer
            Dim actual As String = Nothing
            For i As Integer = 0 To lineas.Count - 1
                Dim linea As String = lineas(i).Trim()
                If linea.StartsWith("[") AndAlso linea.EndsWith("]") Then
                    actual = linea.Substring(1, linea.Length - 2).Trim()
                    If clave Is Nothing AndAlso String.Equals(actual, seccion, StringComparison.OrdinalIgnoreCase) Then Return i
                ElseIf clave IsNot Nothing AndAlso linea.Contains("=") AndAlso
                    String.Equals(actual, seccion, StringComparison.OrdinalIgnoreCase) AndAlso
                    String.Equals(linea.Substring(0, linea.IndexOf("="c)).Trim(), clave, StringComparison.OrdinalIgnoreCase) Then
                    Return i
                End If
            Next
            Return -1
        End Function
    End Class
End Namespace
