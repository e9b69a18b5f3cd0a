Imports leer_guardar_ini

Public Class Fotograma

    ''' <summary>
    ''' Same version.ini settings file as the download form. Here it is read only for the language
    ''' key when the form loads.
    ''' </summary>
    Dim Archivo_Ini As New ArchivosIni(My.Application.Info.DirectoryPath & "\version.ini")

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only digits and control characters such as Backspace reach the text box. Any other key
        ' press is marked handled and discarded, which keeps typed input numeric for the frame
        ' number.
        If Not ((Char.IsControl(e.KeyChar)) Or (Char.IsDigit(e.KeyChar))) Then
            e.Handled = True
        End If
    End Sub

    Private Sub BotonAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAceptar.Click
        If TextBox1.Text = "" Then
            ' The message language follows whichever language menu item is checked on Principal,
            ' not the ini value read at load. If no item is checked, no message appears and the
            ' form stays open.
            If Principal.EspañolToolStripMenuItem.Checked = True Then
                Dim Resultado As String
                Resultado = MsgBox("El campo no puede quedar vacío.", MsgBoxStyle.RetryCancel)
                ' Retry leaves the dialog open for another entry. Cancel falls through to close it
                ' without moving to any frame.
                If Resultado = MsgBoxResult.Retry Then Exit Sub
                Me.Close()
            ElseIf Principal.GalegoToolStripMenuItem.Checked = True Then
                Dim Resultado As String
                Resultado = MsgBox("O campo non pode quedar valeiro.", MsgBoxStyle.RetryCancel)
                If Resultado = MsgBoxResult.Retry Then Exit Sub
                Me.Close()
            ElseIf Principal.CatalàToolStripMenuItem.Checked = True Then
                Dim Resultado As String
                Resultado = MsgBox("El camp no pot quedar buit.", MsgBoxStyle.RetryCancel)
                If Resultado = MsgBoxResult.Retry Then Exit Sub
                Me.Close()
            ElseIf Principal.PortuguêsToolStripMenuItem.Checked = True Then
                Dim Resultado As String
                Resultado = MsgBox("O campo não pode ficar vazio.", MsgBoxStyle.RetryCancel)
                If Resultado = MsgBoxResult.Retry Then Exit Sub
                Me.Close()
            ElseIf Principal.EnglishToolStripMenuItem.Checked = True Then
                Dim Resultado As String
                Resultado = MsgBox("The field can not be empty.", MsgBoxStyle.RetryCancel)
                If Resultado = MsgBoxResult.Retry Then Exit Sub
                Me.Close()
            ElseIf Principal.DeutschToolStripMenuItem.Checked = True Then
                Dim Resultado As String
                Resultado = MsgBox("Das feld darf nicht leer sein.", MsgBoxStyle.RetryCancel)
                If Resultado = MsgBoxResult.Retry Then Exit Sub
                Me.Close()
            ElseIf Principal.ItalianoToolStripMenuItem.Checked = True Then
                Dim Resultado As String
                Resultado = MsgBox("Il campo non può essere vuoto.", MsgBoxStyle.RetryCancel)
                If Resultado = MsgBoxResult.Retry Then Exit Sub
                Me.Close()
            ElseIf Principal.FrançaisToolStripMenuItem.Checked = True Then
                Dim Resultado As String
                Resultado = MsgBox("Le champ ne peut pas être vide.", MsgBoxStyle.RetryCancel)
                If Resultado = MsgBoxResult.Retry Then Exit Sub
                Me.Close()
            End If
        Else
            ' The typed number is passed to the Flash control on Principal as the frame to jump
            ' to, and the dialog then closes.
            Principal.AxShockwaveFlash1.GotoFrame(TextBox1.Text)
            Me.Close()
        End If
    End Sub

    Private Sub Fotograma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'idioma carrega el idioma dels components del formulari
        Select Case Archivo_Ini.leer("CONFIG", "idioma", "")
            ' Any value other than these eight names, including the empty default when the key is
            ' missing, calls no language routine.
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
    End Sub
End Class
