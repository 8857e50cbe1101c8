<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNeumaDel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNeumaDel))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblMarca = New System.Windows.Forms.Label()
        Me.txtMarca = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdAceptar = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblPulgadas = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtBalon = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPesMax = New System.Windows.Forms.Label()
        Me.lblDimLlan = New System.Windows.Forms.Label()
        Me.lblBalon = New System.Windows.Forms.Label()
        Me.lblTipo = New System.Windows.Forms.Label()
        Me.txtModelo = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txtDiamLl_Pulg = New System.Windows.Forms.TextBox()
        Me.txtTipo = New System.Windows.Forms.TextBox()
        Me.txtRef = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblReferencia = New System.Windows.Forms.Label()
        Me.lblModelo = New System.Windows.Forms.Label()
        Me.txtPesMax = New System.Windows.Forms.TextBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.txtRadRod = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtRadEst = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblRadRod = New System.Windows.Forms.Label()
        Me.lblRadEst = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPresInf = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtDiamSC = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblPresInf = New System.Windows.Forms.Label()
        Me.lblDimSinC = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDiamLl = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblPrograma = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(655, 264)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 29)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "kp"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(469, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 29)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Pmax:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(399, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 29)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "m"
        '
        'lblMarca
        '
        Me.lblMarca.AutoSize = True
        Me.lblMarca.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarca.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblMarca.Location = New System.Drawing.Point(6, 70)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Size = New System.Drawing.Size(58, 29)
        Me.lblMarca.TabIndex = 38
        Me.lblMarca.Text = "Marca"
        '
        'txtMarca
        '
        Me.txtMarca.Location = New System.Drawing.Point(112, 67)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(217, 22)
        Me.txtMarca.TabIndex = 3
        '
        'cmdCancel
        '
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Image = My.Resources.Resources.Abandonar1
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.Location = New System.Drawing.Point(187, 587)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdCancel.Size = New System.Drawing.Size(110, 32)
        Me.cmdCancel.TabIndex = 15
        Me.cmdCancel.Text = "&Cancelar"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdAceptar
        '
        Me.cmdAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAceptar.Image = My.Resources.Resources.Aceptar
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAceptar.Location = New System.Drawing.Point(45, 587)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdAceptar.Size = New System.Drawing.Size(110, 32)
        Me.cmdAceptar.TabIndex = 14
        Me.cmdAceptar.Text = "&Aceptar"
        Me.cmdAceptar.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(493, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 29)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "dll:"
        '
        'lblPulgadas
        '
        Me.lblPulgadas.AutoSize = True
        Me.lblPulgadas.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPulgadas.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblPulgadas.Location = New System.Drawing.Point(401, 146)
        Me.lblPulgadas.Name = "lblPulgadas"
        Me.lblPulgadas.Size = New System.Drawing.Size(76, 29)
        Me.lblPulgadas.TabIndex = 15
        Me.lblPulgadas.Text = "pulgadas"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(237, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 29)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "dll:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(178, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 29)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "m"
        '
        'txtBalon
        '
        Me.txtBalon.Location = New System.Drawing.Point(59, 143)
        Me.txtBalon.Name = "txtBalon"
        Me.txtBalon.Size = New System.Drawing.Size(114, 22)
        Me.txtBalon.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(17, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 29)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "b:"
        '
        'lblPesMax
        '
        Me.lblPesMax.AutoSize = True
        Me.lblPesMax.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesMax.ForeColor = System.Drawing.Color.Green
        Me.lblPesMax.Location = New System.Drawing.Point(477, 238)
        Me.lblPesMax.Name = "lblPesMax"
        Me.lblPesMax.Size = New System.Drawing.Size(186, 29)
        Me.lblPesMax.TabIndex = 9
        Me.lblPesMax.Text = "Peso Máximo por Rueda"
        '
        'lblDimLlan
        '
        Me.lblDimLlan.AutoSize = True
        Me.lblDimLlan.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimLlan.ForeColor = System.Drawing.Color.Green
        Me.lblDimLlan.Location = New System.Drawing.Point(372, 111)
        Me.lblDimLlan.Name = "lblDimLlan"
        Me.lblDimLlan.Size = New System.Drawing.Size(166, 29)
        Me.lblDimLlan.TabIndex = 8
        Me.lblDimLlan.Text = "Diámetro de la Llanta"
        '
        'lblBalon
        '
        Me.lblBalon.AutoSize = True
        Me.lblBalon.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalon.ForeColor = System.Drawing.Color.Green
        Me.lblBalon.Location = New System.Drawing.Point(59, 111)
        Me.lblBalon.Name = "lblBalon"
        Me.lblBalon.Size = New System.Drawing.Size(102, 29)
        Me.lblBalon.TabIndex = 7
        Me.lblBalon.Text = "Ancho balón"
        '
        'lblTipo
        '
        Me.lblTipo.AutoSize = True
        Me.lblTipo.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTipo.Location = New System.Drawing.Point(353, 24)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(45, 29)
        Me.lblTipo.TabIndex = 4
        Me.lblTipo.Text = "Tipo"
        '
        'txtModelo
        '
        Me.txtModelo.Location = New System.Drawing.Point(430, 74)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(217, 22)
        Me.txtModelo.TabIndex = 4
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 96)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'txtDiamLl_Pulg
        '
        Me.txtDiamLl_Pulg.Location = New System.Drawing.Point(279, 146)
        Me.txtDiamLl_Pulg.Name = "txtDiamLl_Pulg"
        Me.txtDiamLl_Pulg.Size = New System.Drawing.Size(114, 22)
        Me.txtDiamLl_Pulg.TabIndex = 6
        '
        'txtTipo
        '
        Me.txtTipo.Location = New System.Drawing.Point(430, 24)
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.Size = New System.Drawing.Size(217, 22)
        Me.txtTipo.TabIndex = 2
        '
        'txtRef
        '
        Me.txtRef.Location = New System.Drawing.Point(113, 27)
        Me.txtRef.Name = "txtRef"
        Me.txtRef.Size = New System.Drawing.Size(217, 22)
        Me.txtRef.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblReferencia)
        Me.GroupBox2.Controls.Add(Me.lblModelo)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtPesMax)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lblMarca)
        Me.GroupBox2.Controls.Add(Me.txtMarca)
        Me.GroupBox2.Controls.Add(Me.lblDescr)
        Me.GroupBox2.Controls.Add(Me.txtDescr)
        Me.GroupBox2.Controls.Add(Me.txtRadRod)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtRadEst)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.lblRadRod)
        Me.GroupBox2.Controls.Add(Me.lblRadEst)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtPresInf)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtDiamSC)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.lblPresInf)
        Me.GroupBox2.Controls.Add(Me.lblDimSinC)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtDiamLl)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.lblPulgadas)
        Me.GroupBox2.Controls.Add(Me.txtDiamLl_Pulg)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtBalon)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblPesMax)
        Me.GroupBox2.Controls.Add(Me.lblDimLlan)
        Me.GroupBox2.Controls.Add(Me.lblBalon)
        Me.GroupBox2.Controls.Add(Me.txtTipo)
        Me.GroupBox2.Controls.Add(Me.lblTipo)
        Me.GroupBox2.Controls.Add(Me.txtModelo)
        Me.GroupBox2.Controls.Add(Me.txtRef)
        Me.GroupBox2.Location = New System.Drawing.Point(45, 140)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(711, 422)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        '
        'lblReferencia
        '
        Me.lblReferencia.AutoSize = True
        Me.lblReferencia.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferencia.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblReferencia.Location = New System.Drawing.Point(6, 20)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(89, 29)
        Me.lblReferencia.TabIndex = 44
        Me.lblReferencia.Text = "Referencia"
        '
        'lblModelo
        '
        Me.lblModelo.AutoSize = True
        Me.lblModelo.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblModelo.Location = New System.Drawing.Point(353, 70)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Size = New System.Drawing.Size(66, 29)
        Me.lblModelo.TabIndex = 43
        Me.lblModelo.Text = "Modelo"
        '
        'txtPesMax
        '
        Me.txtPesMax.Location = New System.Drawing.Point(533, 267)
        Me.txtPesMax.Name = "txtPesMax"
        Me.txtPesMax.Size = New System.Drawing.Size(114, 22)
        Me.txtPesMax.TabIndex = 12
        '
        'lblDescr
        '
        Me.lblDescr.AutoSize = True
        Me.lblDescr.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.ForeColor = System.Drawing.Color.Green
        Me.lblDescr.Location = New System.Drawing.Point(274, 299)
        Me.lblDescr.Name = "lblDescr"
        Me.lblDescr.Size = New System.Drawing.Size(98, 29)
        Me.lblDescr.TabIndex = 36
        Me.lblDescr.Text = "Descripción"
        '
        'txtDescr
        '
        Me.txtDescr.Location = New System.Drawing.Point(30, 331)
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(628, 77)
        Me.txtDescr.TabIndex = 13
        '
        'txtRadRod
        '
        Me.txtRadRod.Location = New System.Drawing.Point(279, 267)
        Me.txtRadRod.Name = "txtRadRod"
        Me.txtRadRod.Size = New System.Drawing.Size(114, 22)
        Me.txtRadRod.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(237, 267)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 29)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "r:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(178, 267)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 29)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "m"
        '
        'txtRadEst
        '
        Me.txtRadEst.Location = New System.Drawing.Point(59, 267)
        Me.txtRadEst.Name = "txtRadEst"
        Me.txtRadEst.Size = New System.Drawing.Size(114, 22)
        Me.txtRadEst.TabIndex = 10
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.Location = New System.Drawing.Point(17, 264)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 29)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "rc:"
        '
        'lblRadRod
        '
        Me.lblRadRod.AutoSize = True
        Me.lblRadRod.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadRod.ForeColor = System.Drawing.Color.Green
        Me.lblRadRod.Location = New System.Drawing.Point(259, 241)
        Me.lblRadRod.Name = "lblRadRod"
        Me.lblRadRod.Size = New System.Drawing.Size(144, 29)
        Me.lblRadRod.TabIndex = 29
        Me.lblRadRod.Text = "Radio de rodadura"
        '
        'lblRadEst
        '
        Me.lblRadEst.AutoSize = True
        Me.lblRadEst.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadEst.ForeColor = System.Drawing.Color.Green
        Me.lblRadEst.Location = New System.Drawing.Point(54, 238)
        Me.lblRadEst.Name = "lblRadEst"
        Me.lblRadEst.Size = New System.Drawing.Size(127, 29)
        Me.lblRadEst.TabIndex = 28
        Me.lblRadEst.Text = "Radio con carga"
        Me.lblRadEst.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(401, 207)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 29)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "bar"
        '
        'txtPresInf
        '
        Me.txtPresInf.Location = New System.Drawing.Point(279, 210)
        Me.txtPresInf.Name = "txtPresInf"
        Me.txtPresInf.Size = New System.Drawing.Size(114, 22)
        Me.txtPresInf.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(237, 204)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 29)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Pi:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(178, 204)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 29)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "m"
        '
        'txtDiamSC
        '
        Me.txtDiamSC.Location = New System.Drawing.Point(59, 206)
        Me.txtDiamSC.Name = "txtDiamSC"
        Me.txtDiamSC.Size = New System.Drawing.Size(114, 22)
        Me.txtDiamSC.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.Location = New System.Drawing.Point(17, 201)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 29)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "d:"
        '
        'lblPresInf
        '
        Me.lblPresInf.AutoSize = True
        Me.lblPresInf.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresInf.ForeColor = System.Drawing.Color.Green
        Me.lblPresInf.Location = New System.Drawing.Point(277, 175)
        Me.lblPresInf.Name = "lblPresInf"
        Me.lblPresInf.Size = New System.Drawing.Size(121, 29)
        Me.lblPresInf.TabIndex = 20
        Me.lblPresInf.Text = "Presión Inflado"
        '
        'lblDimSinC
        '
        Me.lblDimSinC.AutoSize = True
        Me.lblDimSinC.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimSinC.ForeColor = System.Drawing.Color.Green
        Me.lblDimSinC.Location = New System.Drawing.Point(40, 175)
        Me.lblDimSinC.Name = "lblDimSinC"
        Me.lblDimSinC.Size = New System.Drawing.Size(149, 29)
        Me.lblDimSinC.TabIndex = 19
        Me.lblDimSinC.Text = "Diámetro sin carga"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(650, 149)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 29)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "m"
        '
        'txtDiamLl
        '
        Me.txtDiamLl.Enabled = False
        Me.txtDiamLl.Location = New System.Drawing.Point(533, 149)
        Me.txtDiamLl.Name = "txtDiamLl"
        Me.txtDiamLl.Size = New System.Drawing.Size(114, 22)
        Me.txtDiamLl.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(605, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(106, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.lblTitulo)
        Me.GroupBox1.Controls.Add(Me.lblPrograma)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(45, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(711, 102)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(374, 36)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(185, 18)
        Me.lblTitulo.TabIndex = 3
        Me.lblTitulo.Text = "Neumáticos Delanteros"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrograma
        '
        Me.lblPrograma.AutoSize = True
        Me.lblPrograma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrograma.Location = New System.Drawing.Point(97, 36)
        Me.lblPrograma.Name = "lblPrograma"
        Me.lblPrograma.Size = New System.Drawing.Size(117, 18)
        Me.lblPrograma.TabIndex = 2
        Me.lblPrograma.Text = "TRACTOR_PT"
        Me.lblPrograma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmNeumaDel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 675)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNeumaDel"
        Me.Text = "Neumáticos Delanteros"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMarca As System.Windows.Forms.Label
    Friend WithEvents txtMarca As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblPulgadas As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBalon As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblPesMax As System.Windows.Forms.Label
    Friend WithEvents lblDimLlan As System.Windows.Forms.Label
    Friend WithEvents lblBalon As System.Windows.Forms.Label
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents txtModelo As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtDiamLl_Pulg As System.Windows.Forms.TextBox
    Friend WithEvents txtTipo As System.Windows.Forms.TextBox
    Friend WithEvents txtRef As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPesMax As System.Windows.Forms.TextBox
    Friend WithEvents lblDescr As System.Windows.Forms.Label
    Friend WithEvents txtDescr As System.Windows.Forms.TextBox
    Friend WithEvents txtRadRod As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtRadEst As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblRadRod As System.Windows.Forms.Label
    Friend WithEvents lblRadEst As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPresInf As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtDiamSC As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblPresInf As System.Windows.Forms.Label
    Friend WithEvents lblDimSinC As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDiamLl As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents lblPrograma As System.Windows.Forms.Label
    Friend WithEvents lblReferencia As System.Windows.Forms.Label
    Friend WithEvents lblModelo As System.Windows.Forms.Label
End Class
