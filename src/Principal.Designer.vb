<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirDesdeUrlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BuscarActualizacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CerrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReproducciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetenerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.InicioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtrásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PausaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdelanteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.IrAlFotogramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MostrarTodoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SinBordeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjusteExactoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoEscalarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BuscarActualizacionesAlInicioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.IdiomaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspañolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GalegoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CatalàToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortuguêsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeutschToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrançaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DonarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportarBugODarOpinionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NovedadesDeLaVersiónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BotonInicio = New System.Windows.Forms.Button()
        Me.BotonAtras = New System.Windows.Forms.Button()
        Me.BotonPlay = New System.Windows.Forms.Button()
        Me.BotonPausa = New System.Windows.Forms.Button()
        Me.BotonAbrir = New System.Windows.Forms.Button()
        Me.BotonFin = New System.Windows.Forms.Button()
        Me.BotonAdelante = New System.Windows.Forms.Button()
        Me.txtRuta = New System.Windows.Forms.TextBox()
        Me.txtFrames = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BotonDetener = New System.Windows.Forms.Button()
        Me.BotonIrAFrame = New System.Windows.Forms.Button()
        Me.BotonUrl = New System.Windows.Forms.Button()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.AxSlider1 = New AxMSComctlLib.AxSlider()
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AxSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.ReproducciónToolStripMenuItem, Me.OpcionesToolStripMenuItem, Me.AyudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(548, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbrirToolStripMenuItem, Me.AbrirDesdeUrlToolStripMenuItem, Me.ToolStripSeparator1, Me.BuscarActualizacionesToolStripMenuItem, Me.CerrarToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Image = CType(resources.GetObject("AbrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AbrirToolStripMenuItem.Text = "Abrir"
        '
        'AbrirDesdeUrlToolStripMenuItem
        '
        Me.AbrirDesdeUrlToolStripMenuItem.Image = CType(resources.GetObject("AbrirDesdeUrlToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AbrirDesdeUrlToolStripMenuItem.Name = "AbrirDesdeUrlToolStripMenuItem"
        Me.AbrirDesdeUrlToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.AbrirDesdeUrlToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AbrirDesdeUrlToolStripMenuItem.Text = "Abrir desde Url"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(191, 6)
        '
        'BuscarActualizacionesToolStripMenuItem
        '
        Me.BuscarActualizacionesToolStripMenuItem.Image = CType(resources.GetObject("BuscarActualizacionesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BuscarActualizacionesToolStripMenuItem.Name = "BuscarActualizacionesToolStripMenuItem"
        Me.BuscarActualizacionesToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.BuscarActualizacionesToolStripMenuItem.Text = "Buscar actualizaciones"
        '
        'CerrarToolStripMenuItem
        '
        Me.CerrarToolStripMenuItem.Image = CType(resources.GetObject("CerrarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CerrarToolStripMenuItem.Name = "CerrarToolStripMenuItem"
        Me.CerrarToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.CerrarToolStripMenuItem.Text = "Cerrar"
        '
        'ReproducciónToolStripMenuItem
        '
        Me.ReproducciónToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetenerToolStripMenuItem, Me.ToolStripSeparator3, Me.InicioToolStripMenuItem, Me.AtrásToolStripMenuItem, Me.PlayToolStripMenuItem, Me.PausaToolStripMenuItem, Me.AdelanteToolStripMenuItem, Me.FinalToolStripMenuItem, Me.ToolStripSeparator4, Me.IrAlFotogramaToolStripMenuItem})
        Me.ReproducciónToolStripMenuItem.Name = "ReproducciónToolStripMenuItem"
        Me.ReproducciónToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.ReproducciónToolStripMenuItem.Text = "Reproducción"
        '
        'DetenerToolStripMenuItem
        '
        Me.DetenerToolStripMenuItem.Image = CType(resources.GetObject("DetenerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DetenerToolStripMenuItem.Name = "DetenerToolStripMenuItem"
        Me.DetenerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.DetenerToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.DetenerToolStripMenuItem.Text = "Detener"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(195, 6)
        '
        'InicioToolStripMenuItem
        '
        Me.InicioToolStripMenuItem.Image = CType(resources.GetObject("InicioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InicioToolStripMenuItem.Name = "InicioToolStripMenuItem"
        Me.InicioToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.InicioToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.InicioToolStripMenuItem.Text = "Inicio"
        '
        'AtrásToolStripMenuItem
        '
        Me.AtrásToolStripMenuItem.Image = CType(resources.GetObject("AtrásToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AtrásToolStripMenuItem.Name = "AtrásToolStripMenuItem"
        Me.AtrásToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.AtrásToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AtrásToolStripMenuItem.Text = "Atrás"
        '
        'PlayToolStripMenuItem
        '
        Me.PlayToolStripMenuItem.Image = CType(resources.GetObject("PlayToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PlayToolStripMenuItem.Name = "PlayToolStripMenuItem"
        Me.PlayToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
        Me.PlayToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PlayToolStripMenuItem.Text = "Reproducir"
        '
        'PausaToolStripMenuItem
        '
        Me.PausaToolStripMenuItem.Image = CType(resources.GetObject("PausaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PausaToolStripMenuItem.Name = "PausaToolStripMenuItem"
        Me.PausaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Down), System.Windows.Forms.Keys)
        Me.PausaToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PausaToolStripMenuItem.Text = "Pausa"
        '
        'AdelanteToolStripMenuItem
        '
        Me.AdelanteToolStripMenuItem.Image = CType(resources.GetObject("AdelanteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdelanteToolStripMenuItem.Name = "AdelanteToolStripMenuItem"
        Me.AdelanteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.AdelanteToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AdelanteToolStripMenuItem.Text = "Adelante"
        '
        'FinalToolStripMenuItem
        '
        Me.FinalToolStripMenuItem.Image = CType(resources.GetObject("FinalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FinalToolStripMenuItem.Name = "FinalToolStripMenuItem"
        Me.FinalToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.FinalToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.FinalToolStripMenuItem.Text = "Final"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(195, 6)
        '
        'IrAlFotogramaToolStripMenuItem
        '
        Me.IrAlFotogramaToolStripMenuItem.Image = CType(resources.GetObject("IrAlFotogramaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IrAlFotogramaToolStripMenuItem.Name = "IrAlFotogramaToolStripMenuItem"
        Me.IrAlFotogramaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.IrAlFotogramaToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.IrAlFotogramaToolStripMenuItem.Text = "Ir a fotograma..."
        '
        'OpcionesToolStripMenuItem
        '
        Me.OpcionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MostrarTodoToolStripMenuItem, Me.SinBordeToolStripMenuItem, Me.AjusteExactoToolStripMenuItem, Me.NoEscalarToolStripMenuItem, Me.ToolStripSeparator2, Me.BuscarActualizacionesAlInicioToolStripMenuItem, Me.ToolStripSeparator6, Me.IdiomaToolStripMenuItem})
        Me.OpcionesToolStripMenuItem.Name = "OpcionesToolStripMenuItem"
        Me.OpcionesToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.OpcionesToolStripMenuItem.Text = "Opciones"
        '
        'MostrarTodoToolStripMenuItem
        '
        Me.MostrarTodoToolStripMenuItem.Checked = True
        Me.MostrarTodoToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MostrarTodoToolStripMenuItem.Name = "MostrarTodoToolStripMenuItem"
        Me.MostrarTodoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.MostrarTodoToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MostrarTodoToolStripMenuItem.Text = "Mostrar todo"
        '
        'SinBordeToolStripMenuItem
        '
        Me.SinBordeToolStripMenuItem.Name = "SinBordeToolStripMenuItem"
        Me.SinBordeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.SinBordeToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SinBordeToolStripMenuItem.Text = "Sin fronteras"
        '
        'AjusteExactoToolStripMenuItem
        '
        Me.AjusteExactoToolStripMenuItem.Name = "AjusteExactoToolStripMenuItem"
        Me.AjusteExactoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.AjusteExactoToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.AjusteExactoToolStripMenuItem.Text = "Ajuste exacto"
        '
        'NoEscalarToolStripMenuItem
        '
        Me.NoEscalarToolStripMenuItem.Name = "NoEscalarToolStripMenuItem"
        Me.NoEscalarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.NoEscalarToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.NoEscalarToolStripMenuItem.Text = "No escalar"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(233, 6)
        '
        'BuscarActualizacionesAlInicioToolStripMenuItem
        '
        Me.BuscarActualizacionesAlInicioToolStripMenuItem.Checked = True
        Me.BuscarActualizacionesAlInicioToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BuscarActualizacionesAlInicioToolStripMenuItem.Name = "BuscarActualizacionesAlInicioToolStripMenuItem"
        Me.BuscarActualizacionesAlInicioToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.BuscarActualizacionesAlInicioToolStripMenuItem.Text = "Buscar actualizaciones al inicio"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(233, 6)
        '
        'IdiomaToolStripMenuItem
        '
        Me.IdiomaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EspañolToolStripMenuItem, Me.GalegoToolStripMenuItem, Me.CatalàToolStripMenuItem, Me.PortuguêsToolStripMenuItem, Me.EnglishToolStripMenuItem, Me.DeutschToolStripMenuItem, Me.ItalianoToolStripMenuItem, Me.FrançaisToolStripMenuItem})
        Me.IdiomaToolStripMenuItem.Image = CType(resources.GetObject("IdiomaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IdiomaToolStripMenuItem.Name = "IdiomaToolStripMenuItem"
        Me.IdiomaToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.IdiomaToolStripMenuItem.Text = "Idioma"
        '
        'EspañolToolStripMenuItem
        '
        Me.EspañolToolStripMenuItem.Checked = True
        Me.EspañolToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EspañolToolStripMenuItem.Name = "EspañolToolStripMenuItem"
        Me.EspañolToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.EspañolToolStripMenuItem.Text = "Español"
        '
        'GalegoToolStripMenuItem
        '
        Me.GalegoToolStripMenuItem.Name = "GalegoToolStripMenuItem"
        Me.GalegoToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.GalegoToolStripMenuItem.Text = "Galego"
        '
        'CatalàToolStripMenuItem
        '
        Me.CatalàToolStripMenuItem.Name = "CatalàToolStripMenuItem"
        Me.CatalàToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.CatalàToolStripMenuItem.Text = "Català"
        '
        'PortuguêsToolStripMenuItem
        '
        Me.PortuguêsToolStripMenuItem.Name = "PortuguêsToolStripMenuItem"
        Me.PortuguêsToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.PortuguêsToolStripMenuItem.Text = "Português"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'DeutschToolStripMenuItem
        '
        Me.DeutschToolStripMenuItem.Name = "DeutschToolStripMenuItem"
        Me.DeutschToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.DeutschToolStripMenuItem.Text = "Deutsch"
        '
        'ItalianoToolStripMenuItem
        '
        Me.ItalianoToolStripMenuItem.Name = "ItalianoToolStripMenuItem"
        Me.ItalianoToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ItalianoToolStripMenuItem.Text = "Italiano"
        '
        'FrançaisToolStripMenuItem
        '
        Me.FrançaisToolStripMenuItem.Name = "FrançaisToolStripMenuItem"
        Me.FrançaisToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.FrançaisToolStripMenuItem.Text = "Français"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DonarToolStripMenuItem, Me.ReportarBugODarOpinionesToolStripMenuItem, Me.NovedadesDeLaVersiónToolStripMenuItem, Me.AcercaDeToolStripMenuItem})
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.AyudaToolStripMenuItem.Text = "Ayuda"
        '
        'DonarToolStripMenuItem
        '
        Me.DonarToolStripMenuItem.Image = CType(resources.GetObject("DonarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DonarToolStripMenuItem.Name = "DonarToolStripMenuItem"
        Me.DonarToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.DonarToolStripMenuItem.Text = "Donar"
        '
        'ReportarBugODarOpinionesToolStripMenuItem
        '
        Me.ReportarBugODarOpinionesToolStripMenuItem.Image = CType(resources.GetObject("ReportarBugODarOpinionesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReportarBugODarOpinionesToolStripMenuItem.Name = "ReportarBugODarOpinionesToolStripMenuItem"
        Me.ReportarBugODarOpinionesToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ReportarBugODarOpinionesToolStripMenuItem.Text = "Reportar error o dar opiniones"
        '
        'NovedadesDeLaVersiónToolStripMenuItem
        '
        Me.NovedadesDeLaVersiónToolStripMenuItem.Image = CType(resources.GetObject("NovedadesDeLaVersiónToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NovedadesDeLaVersiónToolStripMenuItem.Name = "NovedadesDeLaVersiónToolStripMenuItem"
        Me.NovedadesDeLaVersiónToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.NovedadesDeLaVersiónToolStripMenuItem.Text = "Novedades de la versión"
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Image = CType(resources.GetObject("AcercaDeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.AcercaDeToolStripMenuItem.Text = "Acerca de..."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "swf"
        Me.OpenFileDialog1.Filter = "Archivos flash|*.swf"
        '
        'BotonInicio
        '
        Me.BotonInicio.Image = CType(resources.GetObject("BotonInicio.Image"), System.Drawing.Image)
        Me.BotonInicio.Location = New System.Drawing.Point(148, 27)
        Me.BotonInicio.Name = "BotonInicio"
        Me.BotonInicio.Size = New System.Drawing.Size(35, 35)
        Me.BotonInicio.TabIndex = 3
        Me.BotonInicio.UseVisualStyleBackColor = True
        '
        'BotonAtras
        '
        Me.BotonAtras.Image = CType(resources.GetObject("BotonAtras.Image"), System.Drawing.Image)
        Me.BotonAtras.Location = New System.Drawing.Point(189, 27)
        Me.BotonAtras.Name = "BotonAtras"
        Me.BotonAtras.Size = New System.Drawing.Size(35, 35)
        Me.BotonAtras.TabIndex = 4
        Me.BotonAtras.UseVisualStyleBackColor = True
        '
        'BotonPlay
        '
        Me.BotonPlay.Image = CType(resources.GetObject("BotonPlay.Image"), System.Drawing.Image)
        Me.BotonPlay.Location = New System.Drawing.Point(230, 27)
        Me.BotonPlay.Name = "BotonPlay"
        Me.BotonPlay.Size = New System.Drawing.Size(35, 35)
        Me.BotonPlay.TabIndex = 5
        Me.BotonPlay.UseVisualStyleBackColor = True
        '
        'BotonPausa
        '
        Me.BotonPausa.Image = CType(resources.GetObject("BotonPausa.Image"), System.Drawing.Image)
        Me.BotonPausa.Location = New System.Drawing.Point(271, 27)
        Me.BotonPausa.Name = "BotonPausa"
        Me.BotonPausa.Size = New System.Drawing.Size(35, 35)
        Me.BotonPausa.TabIndex = 6
        Me.BotonPausa.UseVisualStyleBackColor = True
        '
        'BotonAbrir
        '
        Me.BotonAbrir.Image = CType(resources.GetObject("BotonAbrir.Image"), System.Drawing.Image)
        Me.BotonAbrir.Location = New System.Drawing.Point(6, 27)
        Me.BotonAbrir.Name = "BotonAbrir"
        Me.BotonAbrir.Size = New System.Drawing.Size(35, 35)
        Me.BotonAbrir.TabIndex = 0
        Me.BotonAbrir.UseVisualStyleBackColor = True
        '
        'BotonFin
        '
        Me.BotonFin.Image = CType(resources.GetObject("BotonFin.Image"), System.Drawing.Image)
        Me.BotonFin.Location = New System.Drawing.Point(353, 27)
        Me.BotonFin.Name = "BotonFin"
        Me.BotonFin.Size = New System.Drawing.Size(35, 35)
        Me.BotonFin.TabIndex = 8
        Me.BotonFin.UseVisualStyleBackColor = True
        '
        'BotonAdelante
        '
        Me.BotonAdelante.Image = CType(resources.GetObject("BotonAdelante.Image"), System.Drawing.Image)
        Me.BotonAdelante.Location = New System.Drawing.Point(312, 27)
        Me.BotonAdelante.Name = "BotonAdelante"
        Me.BotonAdelante.Size = New System.Drawing.Size(35, 35)
        Me.BotonAdelante.TabIndex = 7
        Me.BotonAdelante.UseVisualStyleBackColor = True
        '
        'txtRuta
        '
        Me.txtRuta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRuta.Enabled = False
        Me.txtRuta.Location = New System.Drawing.Point(0, 406)
        Me.txtRuta.Name = "txtRuta"
        Me.txtRuta.ReadOnly = True
        Me.txtRuta.Size = New System.Drawing.Size(375, 20)
        Me.txtRuta.TabIndex = 13
        '
        'txtFrames
        '
        Me.txtFrames.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFrames.Enabled = False
        Me.txtFrames.Location = New System.Drawing.Point(376, 406)
        Me.txtFrames.Name = "txtFrames"
        Me.txtFrames.ReadOnly = True
        Me.txtFrames.Size = New System.Drawing.Size(172, 20)
        Me.txtFrames.TabIndex = 14
        Me.txtFrames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BotonDetener
        '
        Me.BotonDetener.Image = CType(resources.GetObject("BotonDetener.Image"), System.Drawing.Image)
        Me.BotonDetener.Location = New System.Drawing.Point(88, 27)
        Me.BotonDetener.Name = "BotonDetener"
        Me.BotonDetener.Size = New System.Drawing.Size(35, 35)
        Me.BotonDetener.TabIndex = 2
        Me.BotonDetener.UseVisualStyleBackColor = True
        '
        'BotonIrAFrame
        '
        Me.BotonIrAFrame.Location = New System.Drawing.Point(401, 27)
        Me.BotonIrAFrame.Name = "BotonIrAFrame"
        Me.BotonIrAFrame.Size = New System.Drawing.Size(132, 35)
        Me.BotonIrAFrame.TabIndex = 9
        Me.BotonIrAFrame.Text = "Ir a fotograma..."
        Me.BotonIrAFrame.UseVisualStyleBackColor = True
        '
        'BotonUrl
        '
        Me.BotonUrl.Image = CType(resources.GetObject("BotonUrl.Image"), System.Drawing.Image)
        Me.BotonUrl.Location = New System.Drawing.Point(47, 27)
        Me.BotonUrl.Name = "BotonUrl"
        Me.BotonUrl.Size = New System.Drawing.Size(35, 35)
        Me.BotonUrl.TabIndex = 1
        Me.BotonUrl.UseVisualStyleBackColor = True
        '
        'txtInfo
        '
        Me.txtInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInfo.Enabled = False
        Me.txtInfo.Location = New System.Drawing.Point(0, 68)
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.Size = New System.Drawing.Size(548, 20)
        Me.txtInfo.TabIndex = 10
        '
        'AxSlider1
        '
        Me.AxSlider1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AxSlider1.Location = New System.Drawing.Point(0, 369)
        Me.AxSlider1.Name = "AxSlider1"
        Me.AxSlider1.OcxState = CType(resources.GetObject("AxSlider1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSlider1.Size = New System.Drawing.Size(548, 36)
        Me.AxSlider1.TabIndex = 12
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(0, 90)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(548, 277)
        Me.AxShockwaveFlash1.TabIndex = 11
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 427)
        Me.Controls.Add(Me.AxShockwaveFlash1)
        Me.Controls.Add(Me.AxSlider1)
        Me.Controls.Add(Me.txtInfo)
        Me.Controls.Add(Me.BotonUrl)
        Me.Controls.Add(Me.BotonIrAFrame)
        Me.Controls.Add(Me.BotonDetener)
        Me.Controls.Add(Me.txtFrames)
        Me.Controls.Add(Me.txtRuta)
        Me.Controls.Add(Me.BotonAbrir)
        Me.Controls.Add(Me.BotonFin)
        Me.Controls.Add(Me.BotonAdelante)
        Me.Controls.Add(Me.BotonPausa)
        Me.Controls.Add(Me.BotonPlay)
        Me.Controls.Add(Me.BotonAtras)
        Me.Controls.Add(Me.BotonInicio)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SWF Visualizer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AxSlider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BotonInicio As System.Windows.Forms.Button
    Friend WithEvents BotonAtras As System.Windows.Forms.Button
    Friend WithEvents BotonPlay As System.Windows.Forms.Button
    Friend WithEvents BotonPausa As System.Windows.Forms.Button
    Friend WithEvents BotonAbrir As System.Windows.Forms.Button
    Friend WithEvents BotonFin As System.Windows.Forms.Button
    Friend WithEvents BotonAdelante As System.Windows.Forms.Button
    Friend WithEvents txtRuta As System.Windows.Forms.TextBox
    Friend WithEvents txtFrames As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents BotonDetener As System.Windows.Forms.Button
    Friend WithEvents BotonIrAFrame As System.Windows.Forms.Button
    Friend WithEvents BotonUrl As System.Windows.Forms.Button
    Friend WithEvents AbrirDesdeUrlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BuscarActualizacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CerrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportarBugODarOpinionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NovedadesDeLaVersiónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents AxSlider1 As AxMSComctlLib.AxSlider
    Friend WithEvents OpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MostrarTodoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SinBordeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjusteExactoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoEscalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BuscarActualizacionesAlInicioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReproducciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetenerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InicioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtrásToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PausaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdelanteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IrAlFotogramaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdiomaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EspañolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GalegoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CatalàToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortuguêsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeutschToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrançaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator

End Class
