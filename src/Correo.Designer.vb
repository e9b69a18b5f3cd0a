<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Correo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Correo))
        Me.lblDe = New System.Windows.Forms.Label()
        Me.lblPass = New System.Windows.Forms.Label()
        Me.lblAsunto = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblArroba = New System.Windows.Forms.Label()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.txtDe = New System.Windows.Forms.TextBox()
        Me.txtAsunto = New System.Windows.Forms.TextBox()
        Me.ComboBoxCorreo = New System.Windows.Forms.ComboBox()
        Me.txtMensaje = New System.Windows.Forms.RichTextBox()
        Me.txtPara = New System.Windows.Forms.TextBox()
        Me.EnviarCorreo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblDe
        '
        Me.lblDe.AutoSize = True
        Me.lblDe.Location = New System.Drawing.Point(12, 19)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Size = New System.Drawing.Size(41, 13)
        Me.lblDe.TabIndex = 0
        Me.lblDe.Text = "Correo:"
        '
        'lblPass
        '
        Me.lblPass.AutoSize = True
        Me.lblPass.Location = New System.Drawing.Point(12, 50)
        Me.lblPass.Name = "lblPass"
        Me.lblPass.Size = New System.Drawing.Size(64, 13)
        Me.lblPass.TabIndex = 4
        Me.lblPass.Text = "Contraseña:"
        '
        'lblAsunto
        '
        Me.lblAsunto.AutoSize = True
        Me.lblAsunto.Location = New System.Drawing.Point(12, 79)
        Me.lblAsunto.Name = "lblAsunto"
        Me.lblAsunto.Size = New System.Drawing.Size(43, 13)
        Me.lblAsunto.TabIndex = 6
        Me.lblAsunto.Text = "Asunto:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 364)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Para:"
        Me.Label4.Visible = False
        '
        'lblArroba
        '
        Me.lblArroba.AutoSize = True
        Me.lblArroba.Location = New System.Drawing.Point(285, 19)
        Me.lblArroba.Name = "lblArroba"
        Me.lblArroba.Size = New System.Drawing.Size(18, 13)
        Me.lblArroba.TabIndex = 2
        Me.lblArroba.Text = "@"
        '
        'txtPass
        '
        Me.txtPass.Location = New System.Drawing.Point(82, 47)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.Size = New System.Drawing.Size(354, 20)
        Me.txtPass.TabIndex = 5
        Me.txtPass.UseSystemPasswordChar = True
        '
        'txtDe
        '
        Me.txtDe.Location = New System.Drawing.Point(82, 16)
        Me.txtDe.Name = "txtDe"
        Me.txtDe.Size = New System.Drawing.Size(197, 20)
        Me.txtDe.TabIndex = 1
        '
        'txtAsunto
        '
        Me.txtAsunto.Location = New System.Drawing.Point(82, 76)
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Size = New System.Drawing.Size(354, 20)
        Me.txtAsunto.TabIndex = 7
        '
        'ComboBoxCorreo
        '
        Me.ComboBoxCorreo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCorreo.FormattingEnabled = True
        Me.ComboBoxCorreo.Items.AddRange(New Object() {"hotmail.com", "hotmail.es", "live.com", "msn.com", "gmail.com"})
        Me.ComboBoxCorreo.Location = New System.Drawing.Point(309, 15)
        Me.ComboBoxCorreo.Name = "ComboBoxCorreo"
        Me.ComboBoxCorreo.Size = New System.Drawing.Size(127, 21)
        Me.ComboBoxCorreo.TabIndex = 3
        '
        'txtMensaje
        '
        Me.txtMensaje.Location = New System.Drawing.Point(15, 102)
        Me.txtMensaje.Name = "txtMensaje"
        Me.txtMensaje.Size = New System.Drawing.Size(421, 244)
        Me.txtMensaje.TabIndex = 8
        Me.txtMensaje.Text = ""
        '
        'txtPara
        '
        Me.txtPara.Location = New System.Drawing.Point(50, 361)
        Me.txtPara.Name = "txtPara"
        Me.txtPara.Size = New System.Drawing.Size(111, 20)
        Me.txtPara.TabIndex = 10
        Me.txtPara.Text = "soporte@correo.example"
        Me.txtPara.Visible = False
        '
        'EnviarCorreo
        '
        Me.EnviarCorreo.Location = New System.Drawing.Point(187, 354)
        Me.EnviarCorreo.Name = "EnviarCorreo"
        Me.EnviarCorreo.Size = New System.Drawing.Size(75, 23)
        Me.EnviarCorreo.TabIndex = 11
        Me.EnviarCorreo.Text = "Enviar"
        Me.EnviarCorreo.UseVisualStyleBackColor = True
        '
        'Correo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 386)
        Me.Controls.Add(Me.EnviarCorreo)
        Me.Controls.Add(Me.txtPara)
        Me.Controls.Add(Me.txtMensaje)
        Me.Controls.Add(Me.ComboBoxCorreo)
        Me.Controls.Add(Me.txtAsunto)
        Me.Controls.Add(Me.txtDe)
        Me.Controls.Add(Me.txtPass)
        Me.Controls.Add(Me.lblArroba)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblAsunto)
        Me.Controls.Add(Me.lblPass)
        Me.Controls.Add(Me.lblDe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Correo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reportar error o dar opiniones"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDe As System.Windows.Forms.Label
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents lblAsunto As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblArroba As System.Windows.Forms.Label
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
    Friend WithEvents txtDe As System.Windows.Forms.TextBox
    Friend WithEvents txtAsunto As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxCorreo As System.Windows.Forms.ComboBox
    Friend WithEvents txtMensaje As System.Windows.Forms.RichTextBox
    Friend WithEvents txtPara As System.Windows.Forms.TextBox
    Friend WithEvents EnviarCorreo As System.Windows.Forms.Button

End Class
