' Lets the user open an SWF movie from a URL typed into TextBox1, with messages in one of eight
' languages picked by whichever of Principal's language menu items is checked. When the text ends
' in swf, it goes straight to Principal's Flash control. Otherwise, if the user agrees,
' Get_request downloads the page as text and Obtener_Links pulls quoted .swf links out of it into
' SeleccionarSWF's list, which is then shown. Get_request reports its own failures and returns
' String.Empty, and the click handler takes that as the signal to stop and keep the dialog open.
' Each path that loads a movie, shows the link list or is declined by the user closes this form.
Imports System.Net, _
        System.Text.RegularExpressions

Public Class AbrirUrl

    ''' <summary>
    ''' Picks one of three branches from the text: empty, ending in something other than swf, or
    ''' ending in swf. The language branches repeat the same logic with translated messages, and the
    ''' first checked item in the order Español, Galego, Català, Português, English, Deutsch,
    ''' Italiano, Français wins. If none is checked, the empty and search branches show nothing and
    ''' leave the form open.
    ''' </summary>
    Private Async Sub BotonAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAbrir.Click
        Dim Archivo As String = TextBox1.Text
        Dim Extension As String = Mid(Archivo, InStrRev(Archivo, ".") + 1)
        Dim ExtensionValida As String = "swf"
        Dim resultado_es, resultado_gl, resultado_ca, resultado_pr, resultado_en, resultado_de, resultado_it, resultado_fr, _
        respuesta_es, respuesta_gl, respuesta_ca, respuesta_pr, respuesta_en, respuesta_de, respuesta_it, respuesta_fr As String
        ' Retry only leaves the handler so the user can type again, while Cancel closes the
        ' dialog.
        If (TextBox1.Text = "") Then
            If Principal.EspañolToolStripMenuItem.Checked = True Then
                resultado_es = MsgBox("El campo no puede quedar vacío.", MsgBoxStyle.RetryCancel)
                If (resultado_es = vbRetry) Then
                    Exit Sub
                Else
                    Me.Close()
                End If
            ElseIf Principal.GalegoToolStripMenuItem.Checked = True Then
                resultado_gl = MsgBox("O campo non pode quedar valeiro.", MsgBoxStyle.RetryCancel)
                If (resultado_gl = vbRetry) Then
                    Exit Sub
                Else
                    Me.Close()
                End If
            ElseIf Principal.CatalàToolStripMenuItem.Checked = True Then
                resultado_ca = MsgBox("El camp no pot quedar buit.", MsgBoxStyle.RetryCancel)
                If (resultado_ca = vbRetry) Then
                    Exit Sub
                Else
                    Me.Close()
                End If
            ElseIf Principal.PortuguêsToolStripMenuItem.Checked = True Then
                resultado_pr = MsgBox("O campo não pode ficar vazio.", MsgBoxStyle.RetryCancel)
                If (resultado_pr = vbRetry) Then
                    Exit Sub
                Else
                    Me.Close()
                End If
            ElseIf Principal.EnglishToolStripMenuItem.Checked = True Then
                resultado_en = MsgBox("The field can not be empty.", MsgBoxStyle.RetryCancel)
                If (resultado_en = vbRetry) Then
                    Exit Sub
                Else
                    Me.Close()
                End If
            ElseIf Principal.DeutschToolStripMenuItem.Checked = True Then
                resultado_de = MsgBox("Das feld darf nicht leer sein.", MsgBoxStyle.RetryCancel)
                If (resultado_de = vbRetry) Then
                    Exit Sub
                Else
                    Me.Close()
                End If
            ElseIf Principal.ItalianoToolStripMenuItem.Checked = True Then
                resultado_it = MsgBox("Il campo non può essere vuoto.", MsgBoxStyle.RetryCancel)
                If (resultado_it = vbRetry) Then
                    Exit Sub
                Else
                    Me.Close()
                End If
            ElseIf Principal.FrançaisToolStripMenuItem.Checked = True Then
                resultado_fr = MsgBox("Le champ ne peut pas être vide.", MsgBoxStyle.RetryCancel)
                If (resultado_fr = vbRetry) Then
                    Exit Sub
                Else
                    Me.Close()
                End If
            End If
        ElseIf Extension <> ExtensionValida Then
            If Principal.EspañolToolStripMenuItem.Checked = True Then
                respuesta_es = MsgBox("La Url insertada no contiene un archivo SWF válido." & vbCrLf & "Ejemplo de una Url válida:" & vbCrLf & _
                                         "www.ejemplo.com/archivo.swf" & vbCrLf & vbCrLf & "¿Desea que SWF Visualizer inicie una búsqueda en la Url que usted indicó en busca de un archivo SWF?", _
                                         MsgBoxStyle.YesNo)
                If (respuesta_es = vbYes) Then
                    ' The wait cursor is reset only by Get_request's error path, or by the success
                    ' path below before the list form opens.
                    Me.Cursor = Cursors.WaitCursor
                    ' Get_request shows a failed download and returns String.Empty for it, so
                    ' only a page is searched for links.
                    Dim response As String = Get_request(TextBox1.Text)
                    If response <> String.Empty Then
                        With SeleccionarSWF.ListBox1
                            ' Unbinding first drops the list left from an earlier search before
                            ' the new ArrayList is bound.
                            .DataSource = Nothing
                            ' If Obtener_Links hits an exception, it shows it and returns Nothing,
                            ' which leaves the list empty, so the not-found message follows.
                            .DataSource = Obtener_Links(response)
                            ' Zero matches close this dialog without opening SeleccionarSWF.
                            If .Items.Count = 0 Then
                                MsgBox("No se encontraron archivos SWF.", MsgBoxStyle.Exclamation)
                                Me.Close()
                            Else
                                MsgBox("Cantidad de links: " & .Items.Count.ToString, MsgBoxStyle.Information)
                                Me.Cursor = Cursors.Default
                                ' SeleccionarSWF is shown before this form closes, so the user
                                ' carries on from the list of found links.
                                SeleccionarSWF.Show()
                                Me.Close()
                            End If
                        End With
                    End If
                Else
                    ' Answering No closes the dialog without any download.
                    Me.Close()
                End If
            ElseIf Principal.GalegoToolStripMenuItem.Checked = True Then
                respuesta_gl = MsgBox("A Url inserida non contén un arquivo SWF válido." & vbCrLf & "Exemplo dunha Url válida:" & vbCrLf & _
                                             "www.exemplo.com/arquivo.swf" & vbCrLf & vbCrLf & "¿Desexa que SWF Visualizer inicie una procura na Url que vostede indicou na procura dun arquivo SWF?", _
                                            MsgBoxStyle.YesNo)
                If (respuesta_gl = vbYes) Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim response As String = Get_request(TextBox1.Text)
                    If response <> String.Empty Then
                        With SeleccionarSWF.ListBox1
                            .DataSource = Nothing
                            .DataSource = Obtener_Links(response)
                            If .Items.Count = 0 Then
                                MsgBox("Non se atoparon arquivos SWF.", MsgBoxStyle.Exclamation)
                                Me.Close()
                            Else
                                MsgBox("Cantidade de links: " & .Items.Count.ToString, MsgBoxStyle.Information)
                                Me.Cursor = Cursors.Default
                                SeleccionarSWF.Show()
                                Me.Close()
                            End If
                        End With
                    End If
                Else
                    Me.Close()
                End If
            ElseIf Principal.CatalàToolStripMenuItem.Checked = True Then
                respuesta_ca = MsgBox("La Url inserida no conté un fitxer SWF vàlid." & vbCrLf & "Exemple d'una Url vàlida:" & vbCrLf & _
                                             "www.exemple.com/arxiu.swf" & vbCrLf & vbCrLf & "Voleu que SWF Visualizer iniciï una recerca a la Url que vostè ha indicat a la recerca d'un arxiu SWF?", _
                                             MsgBoxStyle.YesNo)
                If (respuesta_ca = vbYes) Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim response As String = Get_request(TextBox1.Text)
                    If response <> String.Empty Then
                        With SeleccionarSWF.ListBox1
                            .DataSource = Nothing
                            .DataSource = Obtener_Links(response)
                            If .Items.Count = 0 Then
                                MsgBox("No es van trobar arxius SWF.", MsgBoxStyle.Exclamation)
                                Me.Close()
                            Else
                                MsgBox("Quantitat de links: " & .Items.Count.ToString, MsgBoxStyle.Information)
                                Me.Cursor = Cursors.Default
                                SeleccionarSWF.Show()
                                Me.Close()
                            End If
                        End With
                    End If
                Else
                    Me.Close()
                End If
            ElseIf Principal.PortuguêsToolStripMenuItem.Checked = True Then
                respuesta_pr = MsgBox("A Url inserida não contém um arquivo SWF válido." & vbCrLf & "Exemplo de uma Url válida:" & vbCrLf & _
                                            "www.exemplo.com/arquivo.swf" & vbCrLf & vbCrLf & "Deseja que SWF Visualizer inicie uma busca na Url que você indicou em procura de um arquivo SWF?", _
                                            MsgBoxStyle.YesNo)
                If (respuesta_pr = vbYes) Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim response As String = Get_request(TextBox1.Text)
                    If response <> String.Empty Then
                        With SeleccionarSWF.ListBox1
                            .DataSource = Nothing
                            .DataSource = Obtener_Links(response)
                            If .Items.Count = 0 Then
                                MsgBox("Não se encontraram arquivos SWF.", MsgBoxStyle.Exclamation)
                                Me.Close()
                            Else
                                MsgBox("Quantidade de links: " & .Items.Count.ToString, MsgBoxStyle.Information)
                                Me.Cursor = Cursors.Default
                                SeleccionarSWF.Show()
                                Me.Close()
                            End If
                        End With
                    End If
                Else
                    Me.Close()
                End If
            ElseIf Principal.EnglishToolStripMenuItem.Checked = True Then
                respuesta_en = MsgBox("The Url inserted does not contain a valid SWF file." & vbCrLf & "Example of a valid Url:" & vbCrLf & _
                                            "www.example.com/file.swf" & vbCrLf & vbCrLf & "Would you like SWF Visualizer start a search in the Url you listed in search of a SWF file?", _
                                            MsgBoxStyle.YesNo)
                If (respuesta_en = vbYes) Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim response As String = Get_request(TextBox1.Text)
                    If response <> String.Empty Then
                        With SeleccionarSWF.ListBox1
                            .DataSource = Nothing
                            .DataSource = Obtener_Links(response)
                            If .Items.Count = 0 Then
                                MsgBox("SWF files not found.", MsgBoxStyle.Exclamation)
                                Me.Close()
                            Else
                                MsgBox("Number of links: " & .Items.Count.ToString, MsgBoxStyle.Information)
                                Me.Cursor = Cursors.Default
                                SeleccionarSWF.Show()
                                Me.Close()
                            End If
                        End With
                    End If
                Else
                    Me.Close()
                End If
            ElseIf Principal.DeutschToolStripMenuItem.Checked = True Then
                respuesta_de = MsgBox("Die Url eingefügt SWF-datei enthält keine gültigkeit.." & vbCrLf & "Beispiel für eine gültige Url:" & vbCrLf & _
                                            "www.beispiel.com/archivieren.swf" & vbCrLf & vbCrLf & "Möchten sie SWF-Visualizer starten sie eine suche in der Url, die sie auf der suche nach einer SWF-datei enthalten sind?", _
                                            MsgBoxStyle.YesNo)
                If (respuesta_de = vbYes) Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim response As String = Get_request(TextBox1.Text)
                    If response <> String.Empty Then
                        With SeleccionarSWF.ListBox1
                            .DataSource = Nothing
                            .DataSource = Obtener_Links(response)
                            If .Items.Count = 0 Then
                                MsgBox("SWF-dateien nicht gefunden.", MsgBoxStyle.Exclamation)
                                Me.Close()
                            Else
                                MsgBox("Anzahl der links: " & .Items.Count.ToString, MsgBoxStyle.Information)
                                Me.Cursor = Cursors.Default
                                SeleccionarSWF.Show()
                                Me.Close()
                            End If
                        End With
                    End If
                Else
                    Me.Close()
                End If
            ElseIf Principal.ItalianoToolStripMenuItem.Checked = True Then
                respuesta_it = MsgBox("La Url inserito non contiene un archivio SWF valido." & vbCrLf & "Esempio di un Url valido:" & vbCrLf & _
                                            "www.esempio.com/archivio.swf" & vbCrLf & vbCrLf & "Vuoi SWF Visualizer iniziare una ricerca nella Url che avete elencato in cerca di un archivio SWF?", _
                                            MsgBoxStyle.YesNo)
                If (respuesta_it = vbYes) Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim response As String = Get_request(TextBox1.Text)
                    If response <> String.Empty Then
                        With SeleccionarSWF.ListBox1
                            .DataSource = Nothing
                            .DataSource = Obtener_Links(response)
                            If .Items.Count = 0 Then
                                MsgBox("I archivio SWF non trovato.", MsgBoxStyle.Exclamation)
                                Me.Close()
                            Else
                                MsgBox("Numero di links: " & .Items.Count.ToString, MsgBoxStyle.Information)
                                Me.Cursor = Cursors.Default
                                SeleccionarSWF.Show()
                                Me.Close()
                            End If
                        End With
                    End If
                Else
                    Me.Close()
                End If
            ElseIf Principal.FrançaisToolStripMenuItem.Checked = True Then
                respuesta_fr = MsgBox("L'Url inséré ne contient pas valide fichier SWF." & vbCrLf & "Exemple d'une Url valide:" & vbCrLf & _
                                            "www.exemple.com/fichier.swf" & vbCrLf & vbCrLf & "Aimeriez-vous SWF Visualizer lancer une recherche dans l'Url que vous avez énumérés à la recherche d'un fichier SWF?", _
                                            MsgBoxStyle.YesNo)
                If (respuesta_fr = vbYes) Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim response As String = Get_request(TextBox1.Text)
                    If response <> String.Empty Then
                        With SeleccionarSWF.ListBox1
                            .DataSource = Nothing
                            .DataSource = Obtener_Links(response)
                            If .Items.Count = 0 Then
                                MsgBox("Les fichiers SWF ne trouve pas.", MsgBoxStyle.Exclamation)
                                Me.Close()
                            Else
                                MsgBox("Nombre de liens: " & .Items.Count.ToString, MsgBoxStyle.Information)
                                Me.Cursor = Cursors.Default
                                SeleccionarSWF.Show()
                                Me.Close()
                            End If
                        End With
                    End If
                Else
                    Me.Close()
                End If
            End If
        Else
            ' Setting Movie makes Principal's Flash control load the URL exactly as typed, and the
            ' same text is copied to txtRuta.
            Principal.AxShockwaveFlash1.Movie = TextBox1.Text
            Principal.Text = "SWF Visualizer - " & TextBox1.Text.Substring(InStrRev(TextBox1.Text, "/"))
            Principal.txtRuta.Text = TextBox1.Text
            ' Timer2 starts only after a pause of 5 seconds, which leaves the windows free to answer.
            Await Threading.Tasks.Task.Delay(5000)
            ' Timer2 is enabled only after the movie, title and path are already set.
            Principal.Timer2.Enabled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes the dialog without touching Principal.
    ''' </summary>
    Private Sub BotonCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns each regex match in the page text, with its closing quote removed, in document order
    ''' and with duplicates kept. On an exception it shows the exception text and returns Nothing
    ''' instead of a list.
    ''' </summary>
    Private Function Obtener_Links(ByVal fuente As String) As ArrayList
        Dim Resultados As New ArrayList, _
        Expresion As String
        Expresion = "(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?.swf" & Chr(34)
        Try
            Dim Coleccion As MatchCollection = Regex.Matches(fuente, Expresion)
            For Each busqueda As System.Text.RegularExpressions.Match In Coleccion
                Resultados.Add(Replace(busqueda.Value, Chr(34), String.Empty))
            Next
            Return Resultados
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Downloads the URL and returns the body as text. The optional proxy, credentials and cookies
    ''' are applied only when given. Any failure, including a timeout or a non-success status that
    ''' GetResponse throws as a WebException, is shown to the user and turned into String.Empty.
    ''' </summary>
    Private Function Get_request(ByVal url As String, _
    Optional ByVal cookies As String = "", Optional ByVal proxy As String = Nothing, Optional ByVal proxyport As Integer = 0, _
    Optional ByVal timeout As Integer = 30000, Optional ByVal login As String = "", Optional ByVal pass As String = "") As String
        If Not url.ToLower.StartsWith("http://") AndAlso Not url.ToLower.StartsWith("https://") Then url = "http://" & url
        Try
            ' Create throws for text that is not a valid URI, and the Catch handles that like any
            ' other failure.
            Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(url)
            ' Timeout is in milliseconds, so the default 30000 waits 30 seconds for a response.
            request.Timeout = timeout
            If proxy <> "" Then
                Dim p As New System.Net.WebProxy(proxy, proxyport)
                ' This replaces the process-wide default proxy, not just this request's own Proxy
                ' property.
                System.Net.WebRequest.DefaultWebProxy = p
            End If
            If login <> "" Then
                Dim acreditacion As New System.Net.NetworkCredential(login, pass)
                request.Credentials = acreditacion
            End If
            If cookies <> "" Then
                request.CookieContainer = New System.Net.CookieContainer
                request.CookieContainer.SetCookies(New Uri(url.Substring(0, url.IndexOf("/", 8))), cookies)
            End If
            ' The Using blocks dispose the reader and the response when Return leaves them, or
            ' when ReadToEnd throws.
            Using response As System.Net.HttpWebResponse = request.GetResponse
                Using istream As IO.StreamReader = New IO.StreamReader(response.GetResponseStream)
                    Dim resp As String = istream.ReadToEnd
                    istream.Close()
                    response.Close()
                    Return resp
                End Using
            End Using
        Catch ex As Exception
            ' The error is shown, and callers get String.Empty, as for an empty page, so the
            ' dialog stays open for another URL.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' Restores the cursor that the click handler set before starting the download.
            Me.Cursor = Cursors.Default
            Return String.Empty
        End Try
    End Function

End Class
