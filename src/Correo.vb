''' <summary>
''' Lets the user send an email from their own mail account through SMTP. On load it reads the
''' language setting from version.ini next to the executable and applies the matching translation
''' through Idiomas. On the send click it builds the sender address from the user-name box plus the
''' domain chosen in the combo box, and picks the SMTP host from that domain. It then authenticates
''' with the typed password over port 587 with SSL and sends the message. The success or failure
''' message box uses whichever language item is checked on Principal's menu, and the form closes
''' only after a successful send.
''' </summary>
Public Class Correo
    ''' <summary>
    ''' The ini path is built once, when the form is constructed, from the application's install
    ''' directory.
    ''' </summary>
    Dim Archivo_Ini As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath & "\version.ini")

    Private Sub Correo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default domain matches one of the host mappings in the send handler, so the combo
        ' box never starts empty.
        ComboBoxCorreo.Text = "hotmail.com"
        ' The empty default means a missing key or section matches none of the branches below, and
        ' the form keeps its designer texts.
        Dim idioma As String = Archivo_Ini.leer("CONFIG", "idioma", "")
        ' The comparisons are exact and case-sensitive, so any value other than these eight names
        ' leaves the texts untranslated.
        If idioma = "Español" Then                                  '// Si está configurado en español.
            Call Idiomas.Español()
        ElseIf idioma = "Galego" Then                                  '// Si está configurado en idioma galego.
            Call Idiomas.Galego()
        ElseIf idioma = "Català" Then                                  '// Si está configurado en idioma catalán.
            Call Idiomas.Català()
        ElseIf idioma = "Português" Then
            Call Idiomas.Português()
        ElseIf idioma = "English" Then
            Call Idiomas.English()
        ElseIf idioma = "Deutsch" Then
            Call Idiomas.Deutsch()
        ElseIf idioma = "Italiano" Then
            Call Idiomas.Italiano()
        ElseIf idioma = "Français" Then
            Call Idiomas.Français()
        End If
    End Sub

    Private Sub EnviarCorreo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnviarCorreo.Click
        ' Voy a crear un correo con las caracteristicas:
        ' Desde: mi email
        ' Para: recipient
        Try
            Dim Correo As New System.Net.Mail.MailMessage(New System.Net.Mail.MailAddress(txtDe.Text & "@" & ComboBoxCorreo.Text), New System.Net.Mail.MailAddress(txtPara.Text))

            With Correo
                .Subject = "SWF Visualizer: " & txtAsunto.Text           ' Añadimos texto en el asunto.
                ' The body is sent as HTML, so plain line breaks typed in txtMensaje collapse when
                ' the mail client renders it.
                .IsBodyHtml = True
                .Body = txtMensaje.Text
                .From = New System.Net.Mail.MailAddress(txtDe.Text & "@" & ComboBoxCorreo.Text)
                ' Replies go back to the same address the message was sent from.
                .ReplyToList.Add(New System.Net.Mail.MailAddress(txtDe.Text & "@" & ComboBoxCorreo.Text))
            End With
            '  La linea .IsBodyHtml =False marca el email como en formato texto.
            ' Si la pones a True, sera HTML, de esta forma puedes resaltar palabras, usar colores, etc.
            '  Servidor smtp segun el dominio elegido:
            Dim server As System.Net.Mail.SmtpClient
            ' Host keeps whatever the parameterless constructor set unless one of the domain
            ' checks below overrides it.
            server = New System.Net.Mail.SmtpClient
            ' Four domains share the same host, and the checks are independent Ifs on the exact
            ' combo text. A domain typed by hand that matches none of them leaves Host unchanged,
            ' and if that is empty, Send throws into the Catch.
            If ComboBoxCorreo.Text = "hotmail.com" Then
                server.Host = "smtp.live.com"
            End If
            If ComboBoxCorreo.Text = "hotmail.es" Then
                server.Host = "smtp.live.com"
            End If
            If ComboBoxCorreo.Text = "live.com" Then
                server.Host = "smtp.live.com"
            End If
            If ComboBoxCorreo.Text = "msn.com" Then
                server.Host = "smtp.live.com"
            End If
            If ComboBoxCorreo.Text = "gmail.com" Then
                server.Host = "smtp.gmail.com"
            End If


            ' On port 587 with EnableSsl, SmtpClient upgrades the plain connection with STARTTLS
            ' before authenticating.
            server.Port = 587                                           '  puerto pop3 = 995 puerto smtp = 587
            server.EnableSsl = True                                     ' Activamos la seguridad, para que se pueda usar Gmail.
            ' The account and password typed in the form are the credentials sent, not the logon
            ' credentials (which Mono does not support at all).
            server.UseDefaultCredentials = False

            ' The login name is the full address, built the same way as the sender, so the account
            ' and the From address always agree.
            server.Credentials = New System.Net.NetworkCredential(txtDe.Text & "@" & ComboBoxCorreo.Text, txtPass.Text)


            '   Aqui enviamos el email 
            ' Send blocks the UI thread until the server answers or the default 100-second timeout
            ' expires.
            server.Send(Correo)
            ' The language comes from Principal's checked menu item, not from the ini value read
            ' at load. If no item is checked, no confirmation appears, but the form still closes.
            If Principal.EspañolToolStripMenuItem.Checked = True Then
                MsgBox("Mensaje enviado correctamente.", MsgBoxStyle.Information)
            ElseIf Principal.GalegoToolStripMenuItem.Checked = True Then
                MsgBox("Mensaxe enviada correctamente.", MsgBoxStyle.Information)
            ElseIf Principal.CatalàToolStripMenuItem.Checked = True Then
                MsgBox("Missatge enviat correctament.", MsgBoxStyle.Information)
            ElseIf Principal.PortuguêsToolStripMenuItem.Checked = True Then
                MsgBox("Mensagem enviada corretamente.", MsgBoxStyle.Information)
            ElseIf Principal.EnglishToolStripMenuItem.Checked = True Then
                MsgBox("Message correctly sent.", MsgBoxStyle.Information)
            ElseIf Principal.DeutschToolStripMenuItem.Checked = True Then
                MsgBox("Nachricht wurde gesendet.", MsgBoxStyle.Information)
            ElseIf Principal.ItalianoToolStripMenuItem.Checked = True Then
                MsgBox("Messaggio inviato correttamente.", MsgBoxStyle.Information)
            ElseIf Principal.FrançaisToolStripMenuItem.Checked = True Then
                MsgBox("Message envoyé correctement.", MsgBoxStyle.Information)
            End If
            ' This is reached only after Send returns without an exception, so on failure the form
            ' stays open for the user to correct the fields.
            Me.Close()
        Catch erro As Exception
            ' Every exception lands here, whether from building addresses, connecting or
            ' authenticating. The exception's own message is never shown, only a fixed checklist
            ' in the checked language.
            If Principal.EspañolToolStripMenuItem.Checked = True Then
                MsgBox("No se pudo enviar el mensaje." & vbCrLf & vbCrLf & "Compruebe lo siguiente:" & vbCrLf & "- Estar conectado a internet." & vbCrLf & "- Haber puesto un correo válido." & vbCrLf & "- Haber puesto bien la contraseña.", MsgBoxStyle.Critical, Nothing)
            ElseIf Principal.GalegoToolStripMenuItem.Checked = True Then
                MsgBox("Non se puido enviar a mensaxe." & vbCrLf & vbCrLf & "Comprobe o seguinte:" & vbCrLf & "- Estar conectado a internet." & vbCrLf & "- Ter post un correo válido." & vbCrLf & "- Ter ben posto o contrasinal.", MsgBoxStyle.Critical, Nothing)
            ElseIf Principal.CatalàToolStripMenuItem.Checked = True Then
                MsgBox("No s'ha pogut enviar el missatge." & vbCrLf & vbCrLf & "Vos que:" & vbCrLf & "- Estar connectat a internet." & vbCrLf & "- Haver posat un correu vàlid." & vbCrLf & "- Haver posat bé la contrasenya.", MsgBoxStyle.Critical, Nothing)
            ElseIf Principal.PortuguêsToolStripMenuItem.Checked = True Then
                MsgBox("Não se pôde enviar a mensagem." & vbCrLf & vbCrLf & "Comprove o seguinte:" & vbCrLf & "- Estar conectado a internet." & vbCrLf & "- Ter posto um correio válido." & vbCrLf & "- Ter posto bem a contra-senha.", MsgBoxStyle.Critical, Nothing)
            ElseIf Principal.EnglishToolStripMenuItem.Checked = True Then
                MsgBox("Could not send the message." & vbCrLf & vbCrLf & "Check the following:" & vbCrLf & "- Be connected to the Internet." & vbCrLf & "- Have put a valid mail." & vbCrLf & "- Have put the correct password.", MsgBoxStyle.Critical, Nothing)
            ElseIf Principal.DeutschToolStripMenuItem.Checked = True Then
                MsgBox("Konnte die nachricht nicht senden." & vbCrLf & vbCrLf & "Überprüfen sie folgendes:" & vbCrLf & "- Mit dem Internet verbunden werden." & vbCrLf & "- Haben sie setzen eine gültige mail." & vbCrLf & "- Nun haben sie das passwort setzen.", MsgBoxStyle.Critical, Nothing)
            ElseIf Principal.ItalianoToolStripMenuItem.Checked = True Then
                MsgBox("Impossibile inviare il messaggio." & vbCrLf & vbCrLf & "Controllare quanto segue:" & vbCrLf & "- Essere connesso a Internet." & vbCrLf & "- Hanno messo un indirizzo mail valido." & vbCrLf & "- Bene hanno messo la password.", MsgBoxStyle.Critical, Nothing)
            ElseIf Principal.FrançaisToolStripMenuItem.Checked = True Then
                MsgBox("Impossible d'envoyer le message." & vbCrLf & vbCrLf & "Vérifiez les points suivants:" & vbCrLf & "- Être connecté à Internet." & vbCrLf & "- Ont mis une adresse mail valide." & vbCrLf & "- Eh bien avoir mis le mot de passe.", MsgBoxStyle.Critical, Nothing)
            End If
        End Try
    End Sub
End Class
