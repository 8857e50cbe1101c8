<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDITraccion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDITraccion))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.mnuArchivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuArcCfg = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuArcSal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFichas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFicTra = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFicNeT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFicNeD = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFicCon = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrediccion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAltPre = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConPre = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVentanas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCascade = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMosaicoVertical = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMosaicoHoriz = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCloseAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuArrangeIcons = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatusBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAyuda = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContenido = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAcercade = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.toolExit = New System.Windows.Forms.ToolStripButton()
        Me.toolAccederCFG = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolListaPrediccion = New System.Windows.Forms.ToolStripButton()
        Me.toolCrearPrediccion = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolFichaTractor = New System.Windows.Forms.ToolStripButton()
        Me.toolFichaNeumaticoTrasero = New System.Windows.Forms.ToolStripButton()
        Me.toolFichNeumaticoDelan = New System.Windows.Forms.ToolStripButton()
        Me.toolFichCondiciones = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolAbout = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuArchivo, Me.mnuFichas, Me.mnuPrediccion, Me.mnuVentanas, Me.mnuVer, Me.mnuAyuda})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.mnuVentanas
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1020, 28)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'mnuArchivo
        '
        Me.mnuArchivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuArcCfg, Me.ToolStripSeparator5, Me.mnuArcSal})
        Me.mnuArchivo.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.mnuArchivo.Name = "mnuArchivo"
        Me.mnuArchivo.Size = New System.Drawing.Size(73, 24)
        Me.mnuArchivo.Text = "&Archivo"
        '
        'mnuArcCfg
        '
        Me.mnuArcCfg.Image = CType(resources.GetObject("mnuArcCfg.Image"), System.Drawing.Image)
        Me.mnuArcCfg.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuArcCfg.Name = "mnuArcCfg"
        Me.mnuArcCfg.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuArcCfg.Size = New System.Drawing.Size(238, 26)
        Me.mnuArcCfg.Text = "&Configuración"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(235, 6)
        '
        'mnuArcSal
        '
        Me.mnuArcSal.Image = CType(resources.GetObject("mnuArcSal.Image"), System.Drawing.Image)
        Me.mnuArcSal.Name = "mnuArcSal"
        Me.mnuArcSal.Size = New System.Drawing.Size(238, 26)
        Me.mnuArcSal.Text = "&Salir"
        '
        'mnuFichas
        '
        Me.mnuFichas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFicTra, Me.mnuFicNeT, Me.ToolStripSeparator6, Me.mnuFicNeD, Me.mnuFicCon, Me.ToolStripSeparator7})
        Me.mnuFichas.Name = "mnuFichas"
        Me.mnuFichas.Size = New System.Drawing.Size(63, 24)
        Me.mnuFichas.Text = "&Fichas"
        '
        'mnuFicTra
        '
        Me.mnuFicTra.Image = CType(resources.GetObject("mnuFicTra.Image"), System.Drawing.Image)
        Me.mnuFicTra.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFicTra.Name = "mnuFicTra"
        Me.mnuFicTra.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuFicTra.Size = New System.Drawing.Size(300, 26)
        Me.mnuFicTra.Text = "&Tractor"
        '
        'mnuFicNeT
        '
        Me.mnuFicNeT.Image = CType(resources.GetObject("mnuFicNeT.Image"), System.Drawing.Image)
        Me.mnuFicNeT.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFicNeT.Name = "mnuFicNeT"
        Me.mnuFicNeT.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuFicNeT.Size = New System.Drawing.Size(300, 26)
        Me.mnuFicNeT.Text = "&Neumático Trasero"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(297, 6)
        '
        'mnuFicNeD
        '
        Me.mnuFicNeD.Image = CType(resources.GetObject("mnuFicNeD.Image"), System.Drawing.Image)
        Me.mnuFicNeD.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFicNeD.Name = "mnuFicNeD"
        Me.mnuFicNeD.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuFicNeD.Size = New System.Drawing.Size(300, 26)
        Me.mnuFicNeD.Text = "Neumáticos &Delanteros"
        '
        'mnuFicCon
        '
        Me.mnuFicCon.Image = CType(resources.GetObject("mnuFicCon.Image"), System.Drawing.Image)
        Me.mnuFicCon.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFicCon.Name = "mnuFicCon"
        Me.mnuFicCon.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuFicCon.Size = New System.Drawing.Size(300, 26)
        Me.mnuFicCon.Text = "&Condiciones"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(297, 6)
        '
        'mnuPrediccion
        '
        Me.mnuPrediccion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAltPre, Me.mnuConPre})
        Me.mnuPrediccion.Name = "mnuPrediccion"
        Me.mnuPrediccion.Size = New System.Drawing.Size(106, 24)
        Me.mnuPrediccion.Text = "&Predicciones"
        '
        'mnuAltPre
        '
        Me.mnuAltPre.Image = Global.TRACTOR_PT.My.Resources.Resources.calculator_icon_icons_com_72046
        Me.mnuAltPre.Name = "mnuAltPre"
        Me.mnuAltPre.Size = New System.Drawing.Size(280, 26)
        Me.mnuAltPre.Text = "&Crear Predicción"
        '
        'mnuConPre
        '
        Me.mnuConPre.Image = CType(resources.GetObject("mnuConPre.Image"), System.Drawing.Image)
        Me.mnuConPre.Name = "mnuConPre"
        Me.mnuConPre.Size = New System.Drawing.Size(280, 26)
        Me.mnuConPre.Text = "&Mantenimiento Predicciones"
        '
        'mnuVentanas
        '
        Me.mnuVentanas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCascade, Me.mnuMosaicoVertical, Me.mnuMosaicoHoriz, Me.mnuCloseAll, Me.mnuArrangeIcons})
        Me.mnuVentanas.Name = "mnuVentanas"
        Me.mnuVentanas.Size = New System.Drawing.Size(82, 24)
        Me.mnuVentanas.Text = "&Ventanas"
        '
        'mnuCascade
        '
        Me.mnuCascade.Name = "mnuCascade"
        Me.mnuCascade.Size = New System.Drawing.Size(219, 26)
        Me.mnuCascade.Text = "&Cascada"
        '
        'mnuMosaicoVertical
        '
        Me.mnuMosaicoVertical.Name = "mnuMosaicoVertical"
        Me.mnuMosaicoVertical.Size = New System.Drawing.Size(219, 26)
        Me.mnuMosaicoVertical.Text = "Mosaico &vertical"
        '
        'mnuMosaicoHoriz
        '
        Me.mnuMosaicoHoriz.Name = "mnuMosaicoHoriz"
        Me.mnuMosaicoHoriz.Size = New System.Drawing.Size(219, 26)
        Me.mnuMosaicoHoriz.Text = "Mosaico &horizontal"
        '
        'mnuCloseAll
        '
        Me.mnuCloseAll.Name = "mnuCloseAll"
        Me.mnuCloseAll.Size = New System.Drawing.Size(219, 26)
        Me.mnuCloseAll.Text = "C&errar todo"
        '
        'mnuArrangeIcons
        '
        Me.mnuArrangeIcons.Name = "mnuArrangeIcons"
        Me.mnuArrangeIcons.Size = New System.Drawing.Size(219, 26)
        Me.mnuArrangeIcons.Text = "&Organizar iconos"
        '
        'mnuVer
        '
        Me.mnuVer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolBar, Me.mnuStatusBar})
        Me.mnuVer.Name = "mnuVer"
        Me.mnuVer.Size = New System.Drawing.Size(44, 24)
        Me.mnuVer.Text = "&Ver"
        '
        'mnuToolBar
        '
        Me.mnuToolBar.Checked = True
        Me.mnuToolBar.CheckOnClick = True
        Me.mnuToolBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuToolBar.Name = "mnuToolBar"
        Me.mnuToolBar.Size = New System.Drawing.Size(238, 26)
        Me.mnuToolBar.Text = "&Barra de herramientas"
        '
        'mnuStatusBar
        '
        Me.mnuStatusBar.Checked = True
        Me.mnuStatusBar.CheckOnClick = True
        Me.mnuStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusBar.Name = "mnuStatusBar"
        Me.mnuStatusBar.Size = New System.Drawing.Size(238, 26)
        Me.mnuStatusBar.Text = "&Barra de estado"
        '
        'mnuAyuda
        '
        Me.mnuAyuda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContenido, Me.ToolStripSeparator8, Me.mnuAcercade})
        Me.mnuAyuda.Name = "mnuAyuda"
        Me.mnuAyuda.Size = New System.Drawing.Size(65, 24)
        Me.mnuAyuda.Text = "Ay&uda"
        '
        'mnuContenido
        '
        Me.mnuContenido.Image = Global.TRACTOR_PT.My.Resources.Resources.about_icon_png_41
        Me.mnuContenido.Name = "mnuContenido"
        Me.mnuContenido.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.mnuContenido.Size = New System.Drawing.Size(246, 26)
        Me.mnuContenido.Text = "&Ayuda General"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(243, 6)
        '
        'mnuAcercade
        '
        Me.mnuAcercade.Image = Global.TRACTOR_PT.My.Resources.Resources.klipartz_com
        Me.mnuAcercade.Name = "mnuAcercade"
        Me.mnuAcercade.Size = New System.Drawing.Size(246, 26)
        Me.mnuAcercade.Text = "&Acerca de..."
        '
        'ToolStrip
        '
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolExit, Me.toolAccederCFG, Me.ToolStripSeparator3, Me.toolFichaTractor, Me.toolFichaNeumaticoTrasero, Me.toolFichNeumaticoDelan, Me.toolFichCondiciones, Me.ToolStripSeparator2, Me.toolListaPrediccion, Me.toolCrearPrediccion, Me.ToolStripSeparator4, Me.HelpToolStripButton, Me.toolAbout})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1020, 27)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'toolExit
        '
        Me.toolExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolExit.Image = CType(resources.GetObject("toolExit.Image"), System.Drawing.Image)
        Me.toolExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolExit.Name = "toolExit"
        Me.toolExit.Size = New System.Drawing.Size(29, 24)
        Me.toolExit.Text = "ToolStripButton2"
        '
        'toolAccederCFG
        '
        Me.toolAccederCFG.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolAccederCFG.Image = CType(resources.GetObject("toolAccederCFG.Image"), System.Drawing.Image)
        Me.toolAccederCFG.ImageTransparentColor = System.Drawing.Color.Black
        Me.toolAccederCFG.Name = "toolAccederCFG"
        Me.toolAccederCFG.Size = New System.Drawing.Size(29, 24)
        Me.toolAccederCFG.Text = "Predicción"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'toolListaPrediccion
        '
        Me.toolListaPrediccion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolListaPrediccion.Image = CType(resources.GetObject("toolListaPrediccion.Image"), System.Drawing.Image)
        Me.toolListaPrediccion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolListaPrediccion.Name = "toolListaPrediccion"
        Me.toolListaPrediccion.Size = New System.Drawing.Size(29, 24)
        Me.toolListaPrediccion.Text = "ToolStripButton1"
        '
        'toolCrearPrediccion
        '
        Me.toolCrearPrediccion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolCrearPrediccion.Image = Global.TRACTOR_PT.My.Resources.Resources.calculator_icon_icons_com_72046
        Me.toolCrearPrediccion.ImageTransparentColor = System.Drawing.Color.Black
        Me.toolCrearPrediccion.Name = "toolCrearPrediccion"
        Me.toolCrearPrediccion.Size = New System.Drawing.Size(29, 24)
        Me.toolCrearPrediccion.Text = "Abrir"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 27)
        '
        'toolFichaTractor
        '
        Me.toolFichaTractor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolFichaTractor.Image = Global.TRACTOR_PT.My.Resources.Resources.Tractor
        Me.toolFichaTractor.ImageTransparentColor = System.Drawing.Color.Black
        Me.toolFichaTractor.Name = "toolFichaTractor"
        Me.toolFichaTractor.Size = New System.Drawing.Size(29, 24)
        Me.toolFichaTractor.Text = "Guardar"
        '
        'toolFichaNeumaticoTrasero
        '
        Me.toolFichaNeumaticoTrasero.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolFichaNeumaticoTrasero.Image = CType(resources.GetObject("toolFichaNeumaticoTrasero.Image"), System.Drawing.Image)
        Me.toolFichaNeumaticoTrasero.ImageTransparentColor = System.Drawing.Color.Black
        Me.toolFichaNeumaticoTrasero.Name = "toolFichaNeumaticoTrasero"
        Me.toolFichaNeumaticoTrasero.Size = New System.Drawing.Size(29, 24)
        Me.toolFichaNeumaticoTrasero.Text = "Imprimir"
        '
        'toolFichNeumaticoDelan
        '
        Me.toolFichNeumaticoDelan.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolFichNeumaticoDelan.Image = CType(resources.GetObject("toolFichNeumaticoDelan.Image"), System.Drawing.Image)
        Me.toolFichNeumaticoDelan.ImageTransparentColor = System.Drawing.Color.Black
        Me.toolFichNeumaticoDelan.Name = "toolFichNeumaticoDelan"
        Me.toolFichNeumaticoDelan.Size = New System.Drawing.Size(29, 24)
        Me.toolFichNeumaticoDelan.Text = "Vista previa de impresión"
        '
        'toolFichCondiciones
        '
        Me.toolFichCondiciones.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolFichCondiciones.Image = CType(resources.GetObject("toolFichCondiciones.Image"), System.Drawing.Image)
        Me.toolFichCondiciones.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolFichCondiciones.Name = "toolFichCondiciones"
        Me.toolFichCondiciones.Size = New System.Drawing.Size(29, 24)
        Me.toolFichCondiciones.Text = "ToolStripButton1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(29, 24)
        Me.HelpToolStripButton.Text = "Ayuda"
        '
        'toolAbout
        '
        Me.toolAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolAbout.Image = CType(resources.GetObject("toolAbout.Image"), System.Drawing.Image)
        Me.toolAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolAbout.Name = "toolAbout"
        Me.toolAbout.Size = New System.Drawing.Size(29, 24)
        Me.toolAbout.Text = "ToolStripButton1"
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 675)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip.Size = New System.Drawing.Size(1020, 26)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(54, 20)
        Me.ToolStripStatusLabel.Text = "Estado"
        '
        'MDITraccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1020, 701)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MDITraccion"
        Me.Text = "TRACTOR_PT"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents mnuContenido As ToolStripMenuItem
    Friend WithEvents mnuAyuda As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents mnuAcercade As ToolStripMenuItem
    Friend WithEvents mnuArrangeIcons As ToolStripMenuItem
    Friend WithEvents mnuCloseAll As ToolStripMenuItem
    Friend WithEvents mnuVentanas As ToolStripMenuItem
    Friend WithEvents mnuCascade As ToolStripMenuItem
    Friend WithEvents mnuMosaicoVertical As ToolStripMenuItem
    Friend WithEvents mnuMosaicoHoriz As ToolStripMenuItem
    Friend WithEvents mnuAltPre As ToolStripMenuItem
    Friend WithEvents HelpToolStripButton As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents toolFichNeumaticoDelan As ToolStripButton
    Friend WithEvents ToolTip As ToolTip
    Friend WithEvents ToolStripStatusLabel As ToolStripStatusLabel
    Friend WithEvents StatusStrip As StatusStrip
    Friend WithEvents toolFichaNeumaticoTrasero As ToolStripButton
    Friend WithEvents toolAccederCFG As ToolStripButton
    Friend WithEvents ToolStrip As ToolStrip
    Friend WithEvents toolCrearPrediccion As ToolStripButton
    Friend WithEvents toolFichaTractor As ToolStripButton
    Friend WithEvents mnuArcSal As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents mnuArcCfg As ToolStripMenuItem
    Friend WithEvents mnuArchivo As ToolStripMenuItem
    Friend WithEvents MenuStrip As MenuStrip
    Friend WithEvents mnuFichas As ToolStripMenuItem
    Friend WithEvents mnuFicTra As ToolStripMenuItem
    Friend WithEvents mnuFicNeT As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents mnuFicNeD As ToolStripMenuItem
    Friend WithEvents mnuFicCon As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents mnuVer As ToolStripMenuItem
    Friend WithEvents mnuToolBar As ToolStripMenuItem
    Friend WithEvents mnuStatusBar As ToolStripMenuItem
    Friend WithEvents mnuPrediccion As ToolStripMenuItem
    Friend WithEvents mnuConPre As ToolStripMenuItem
    Friend WithEvents toolFichCondiciones As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents toolListaPrediccion As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents toolAbout As ToolStripButton
    Friend WithEvents toolExit As ToolStripButton
End Class
