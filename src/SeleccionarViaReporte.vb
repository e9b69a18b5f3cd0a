''' <summary>
''' Lets the user choose between a form and a guestbook, applying the interface language from
''' version.ini and defaulting the combo box to the form option. Continue acts on the chosen text
''' and then closes the window; Cancel only closes it.
''' </summary>
Public Class SeleccionarViaReporte
    Dim Archivo_Ini As New leer_guardar_ini.ArchivosIni(My.Application.Info.DirectoryPath & "\version.ini")
    Private Sub SeleccionarViaReporte_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Text = "Formulario" ' Poner formulario por defecto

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

    Private Sub BotonContinuar_Click(sender As System.Object, e As System.EventArgs) Handles BotonContinuar.Click
        '' ¿Qué acción realizar?
        If ComboBox1.Text = "Formulario" Or ComboBox1.Text = "Formulari" Or ComboBox1.Text = "Formulário" Or ComboBox1.Text = "Form" Or ComboBox1.Text = "Forma" Or ComboBox1.Text = "Forme" Then ' Cualquier idioma
            Correo.Show() ' Formulario
        ElseIf ComboBox1.Text = "Libro de visitas" Or ComboBox1.Text = "Llibre de visites" Or ComboBox1.Text = "Livro de visitas" Or ComboBox1.Text = "Guestbook" Or ComboBox1.Text = "Gästebuch" Or ComboBox1.Text = "Libro degli ospiti" Or ComboBox1.Text = "Livre d'or" Then ' Cualquier idioma
            ' Process.Start given a web address opens it in the system's default browser.
            System.Diagnostics.Process.Start("http://libros.example/firmar.php?id=123456")
        End If

        Me.Close()
    End Sub

    Private Sub BotonCancelar_Click(sender As System.Object, e As System.EventArgs) Handles BotonCancelar.Click
        Me.Close()
    End Sub
End Class
