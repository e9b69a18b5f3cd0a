<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AbrirUrl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AbrirUrl))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.BotonAbrir = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.BotonCancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(443, 20)
        Me.TextBox1.TabIndex = 1
        '
        'BotonAbrir
        '
        Me.BotonAbrir.Location = New System.Drawing.Point(299, 74)
        Me.BotonAbrir.Name = "BotonAbrir"
        Me.BotonAbrir.Size = New System.Drawing.Size(75, 23)
        Me.BotonAbrir.TabIndex = 2
        Me.BotonAbrir.Text = "Abrir"
        Me.BotonAbrir.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Url del archivo swf:"
        '
        'BotonCancelar
        '
        Me.BotonCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BotonCancelar.Location = New System.Drawing.Point(380, 74)
        Me.BotonCancelar.Name = "BotonCancelar"
        Me.BotonCancelar.Size = New System.Drawing.Size(75, 23)
        Me.BotonCancelar.TabIndex = 3
        Me.BotonCancelar.Text = "Cancelar"
        Me.BotonCancelar.UseVisualStyleBackColor = True
        '
        'AbrirUrl
        '
        Me.AcceptButton = Me.BotonAbrir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BotonCancelar
        Me.ClientSize = New System.Drawing.Size(467, 109)
        Me.Controls.Add(Me.BotonCancelar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BotonAbrir)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AbrirUrl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Abrir desde Url"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BotonAbrir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BotonCancelar As System.Windows.Forms.Button
End Class
