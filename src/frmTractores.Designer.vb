<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTractores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTractores))
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblPrograma = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblDescr = New System.Windows.Forms.Label()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.txtRelMeca = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtCentMasa = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblRelMeca = New System.Windows.Forms.Label()
        Me.lblCentMasa = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAltEng = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtBatalla = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblAltEng = New System.Windows.Forms.Label()
        Me.lblBatalla = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPesTot = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPesEjeDel = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPesEjeTra = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPesTot = New System.Windows.Forms.Label()
        Me.lblPesEjeDel = New System.Windows.Forms.Label()
        Me.lblPesEjeTra = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPoten = New System.Windows.Forms.TextBox()
        Me.lblPoten = New System.Windows.Forms.Label()
        Me.txtModelo = New System.Windows.Forms.TextBox()
        Me.lblModelo = New System.Windows.Forms.Label()
        Me.txtRefer = New System.Windows.Forms.TextBox()
        Me.lblRefer = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdAceptar = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(458, 36)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(81, 18)
        Me.lblTitulo.TabIndex = 3
        Me.lblTitulo.Text = "Tractores"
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.lblTitulo)
        Me.GroupBox1.Controls.Add(Me.lblPrograma)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(679, 90)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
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
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(585, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(94, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblDescr)
        Me.GroupBox2.Controls.Add(Me.txtDescr)
        Me.GroupBox2.Controls.Add(Me.txtRelMeca)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtCentMasa)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.lblRelMeca)
        Me.GroupBox2.Controls.Add(Me.lblCentMasa)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtAltEng)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtBatalla)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.lblAltEng)
        Me.GroupBox2.Controls.Add(Me.lblBatalla)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtPesTot)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtPesEjeDel)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtPesEjeTra)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblPesTot)
        Me.GroupBox2.Controls.Add(Me.lblPesEjeDel)
        Me.GroupBox2.Controls.Add(Me.lblPesEjeTra)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtPoten)
        Me.GroupBox2.Controls.Add(Me.lblPoten)
        Me.GroupBox2.Controls.Add(Me.txtModelo)
        Me.GroupBox2.Controls.Add(Me.lblModelo)
        Me.GroupBox2.Controls.Add(Me.txtRefer)
        Me.GroupBox2.Controls.Add(Me.lblRefer)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 114)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(679, 422)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        '
        'lblDescr
        '
        Me.lblDescr.AutoSize = True
        Me.lblDescr.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescr.ForeColor = System.Drawing.Color.Green
        Me.lblDescr.Location = New System.Drawing.Point(514, 292)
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
        Me.txtDescr.TabIndex = 35
        '
        'txtRelMeca
        '
        Me.txtRelMeca.Location = New System.Drawing.Point(279, 292)
        Me.txtRelMeca.Name = "txtRelMeca"
        Me.txtRelMeca.Size = New System.Drawing.Size(114, 22)
        Me.txtRelMeca.TabIndex = 34
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(237, 289)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 29)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Rm:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(178, 289)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 29)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "m"
        '
        'txtCentMasa
        '
        Me.txtCentMasa.Enabled = False
        Me.txtCentMasa.Location = New System.Drawing.Point(59, 289)
        Me.txtCentMasa.Name = "txtCentMasa"
        Me.txtCentMasa.Size = New System.Drawing.Size(114, 22)
        Me.txtCentMasa.TabIndex = 31
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.Location = New System.Drawing.Point(17, 286)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 29)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "ag:"
        '
        'lblRelMeca
        '
        Me.lblRelMeca.AutoSize = True
        Me.lblRelMeca.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelMeca.ForeColor = System.Drawing.Color.Green
        Me.lblRelMeca.Location = New System.Drawing.Point(259, 260)
        Me.lblRelMeca.Name = "lblRelMeca"
        Me.lblRelMeca.Size = New System.Drawing.Size(144, 29)
        Me.lblRelMeca.TabIndex = 29
        Me.lblRelMeca.Text = "Relación mecánica"
        '
        'lblCentMasa
        '
        Me.lblCentMasa.AutoSize = True
        Me.lblCentMasa.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCentMasa.ForeColor = System.Drawing.Color.Green
        Me.lblCentMasa.Location = New System.Drawing.Point(40, 260)
        Me.lblCentMasa.Name = "lblCentMasa"
        Me.lblCentMasa.Size = New System.Drawing.Size(191, 29)
        Me.lblCentMasa.TabIndex = 28
        Me.lblCentMasa.Text = "Abscisa centro de  masas"
        Me.lblCentMasa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(401, 229)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 29)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "m"
        '
        'txtAltEng
        '
        Me.txtAltEng.Location = New System.Drawing.Point(279, 229)
        Me.txtAltEng.Name = "txtAltEng"
        Me.txtAltEng.Size = New System.Drawing.Size(114, 22)
        Me.txtAltEng.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(237, 226)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 29)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "hq:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(178, 226)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 29)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "m"
        '
        'txtBatalla
        '
        Me.txtBatalla.Location = New System.Drawing.Point(59, 226)
        Me.txtBatalla.Name = "txtBatalla"
        Me.txtBatalla.Size = New System.Drawing.Size(114, 22)
        Me.txtBatalla.TabIndex = 23
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.Location = New System.Drawing.Point(17, 223)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 29)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "l:"
        '
        'lblAltEng
        '
        Me.lblAltEng.AutoSize = True
        Me.lblAltEng.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltEng.ForeColor = System.Drawing.Color.Green
        Me.lblAltEng.Location = New System.Drawing.Point(259, 197)
        Me.lblAltEng.Name = "lblAltEng"
        Me.lblAltEng.Size = New System.Drawing.Size(152, 29)
        Me.lblAltEng.TabIndex = 20
        Me.lblAltEng.Text = "Altura de Enganche"
        '
        'lblBatalla
        '
        Me.lblBatalla.AutoSize = True
        Me.lblBatalla.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatalla.ForeColor = System.Drawing.Color.Green
        Me.lblBatalla.Location = New System.Drawing.Point(63, 197)
        Me.lblBatalla.Name = "lblBatalla"
        Me.lblBatalla.Size = New System.Drawing.Size(61, 29)
        Me.lblBatalla.TabIndex = 19
        Me.lblBatalla.Text = "Batalla"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(627, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 29)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "kp"
        '
        'txtPesTot
        '
        Me.txtPesTot.Enabled = False
        Me.txtPesTot.Location = New System.Drawing.Point(507, 171)
        Me.txtPesTot.Name = "txtPesTot"
        Me.txtPesTot.Size = New System.Drawing.Size(114, 22)
        Me.txtPesTot.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(465, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 29)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Pt:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(401, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 29)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "kp"
        '
        'txtPesEjeDel
        '
        Me.txtPesEjeDel.Location = New System.Drawing.Point(279, 168)
        Me.txtPesEjeDel.Name = "txtPesEjeDel"
        Me.txtPesEjeDel.Size = New System.Drawing.Size(114, 22)
        Me.txtPesEjeDel.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(237, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 29)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "P2:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(178, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 29)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "kp"
        '
        'txtPesEjeTra
        '
        Me.txtPesEjeTra.Location = New System.Drawing.Point(59, 165)
        Me.txtPesEjeTra.Name = "txtPesEjeTra"
        Me.txtPesEjeTra.Size = New System.Drawing.Size(114, 22)
        Me.txtPesEjeTra.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(17, 162)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 29)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "P1:"
        '
        'lblPesTot
        '
        Me.lblPesTot.AutoSize = True
        Me.lblPesTot.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesTot.ForeColor = System.Drawing.Color.Green
        Me.lblPesTot.Location = New System.Drawing.Point(484, 136)
        Me.lblPesTot.Name = "lblPesTot"
        Me.lblPesTot.Size = New System.Drawing.Size(149, 29)
        Me.lblPesTot.TabIndex = 9
        Me.lblPesTot.Text = "Peso Estático Total"
        '
        'lblPesEjeDel
        '
        Me.lblPesEjeDel.AutoSize = True
        Me.lblPesEjeDel.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesEjeDel.ForeColor = System.Drawing.Color.Green
        Me.lblPesEjeDel.Location = New System.Drawing.Point(259, 136)
        Me.lblPesEjeDel.Name = "lblPesEjeDel"
        Me.lblPesEjeDel.Size = New System.Drawing.Size(147, 29)
        Me.lblPesEjeDel.TabIndex = 8
        Me.lblPesEjeDel.Text = "Peso Eje Delantero"
        '
        'lblPesEjeTra
        '
        Me.lblPesEjeTra.AutoSize = True
        Me.lblPesEjeTra.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesEjeTra.ForeColor = System.Drawing.Color.Green
        Me.lblPesEjeTra.Location = New System.Drawing.Point(17, 136)
        Me.lblPesEjeTra.Name = "lblPesEjeTra"
        Me.lblPesEjeTra.Size = New System.Drawing.Size(132, 29)
        Me.lblPesEjeTra.TabIndex = 7
        Me.lblPesEjeTra.Text = "Peso Eje Trasero"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(315, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 29)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "kW"
        '
        'txtPoten
        '
        Me.txtPoten.Location = New System.Drawing.Point(148, 99)
        Me.txtPoten.Name = "txtPoten"
        Me.txtPoten.Size = New System.Drawing.Size(141, 22)
        Me.txtPoten.TabIndex = 5
        '
        'lblPoten
        '
        Me.lblPoten.AutoSize = True
        Me.lblPoten.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoten.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblPoten.Location = New System.Drawing.Point(18, 92)
        Me.lblPoten.Name = "lblPoten"
        Me.lblPoten.Size = New System.Drawing.Size(75, 29)
        Me.lblPoten.TabIndex = 4
        Me.lblPoten.Text = "Potencia"
        '
        'txtModelo
        '
        Me.txtModelo.Location = New System.Drawing.Point(148, 67)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(375, 22)
        Me.txtModelo.TabIndex = 3
        '
        'lblModelo
        '
        Me.lblModelo.AutoSize = True
        Me.lblModelo.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblModelo.Location = New System.Drawing.Point(18, 60)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Size = New System.Drawing.Size(66, 29)
        Me.lblModelo.TabIndex = 2
        Me.lblModelo.Text = "Modelo"
        '
        'txtRefer
        '
        Me.txtRefer.Location = New System.Drawing.Point(148, 31)
        Me.txtRefer.Name = "txtRefer"
        Me.txtRefer.Size = New System.Drawing.Size(375, 22)
        Me.txtRefer.TabIndex = 1
        '
        'lblRefer
        '
        Me.lblRefer.AutoSize = True
        Me.lblRefer.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefer.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRefer.Location = New System.Drawing.Point(18, 24)
        Me.lblRefer.Name = "lblRefer"
        Me.lblRefer.Size = New System.Drawing.Size(89, 29)
        Me.lblRefer.TabIndex = 0
        Me.lblRefer.Text = "Referencia"
        '
        'cmdCancel
        '
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Image = My.Resources.Resources.Abandonar1
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.Location = New System.Drawing.Point(172, 557)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdCancel.Size = New System.Drawing.Size(110, 32)
        Me.cmdCancel.TabIndex = 19
        Me.cmdCancel.Text = "&Cancelar"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdAceptar
        '
        Me.cmdAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAceptar.Image = My.Resources.Resources.Aceptar
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAceptar.Location = New System.Drawing.Point(30, 557)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdAceptar.Size = New System.Drawing.Size(110, 32)
        Me.cmdAceptar.TabIndex = 18
        Me.cmdAceptar.Text = "&Aceptar"
        Me.cmdAceptar.UseVisualStyleBackColor = True
        '
        'frmTractores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 601)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTractores"
        Me.Text = "Tractores"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitulo As Label
    Friend WithEvents lblPrograma As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lblDescr As Label
    Friend WithEvents txtDescr As TextBox
    Friend WithEvents txtRelMeca As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txtCentMasa As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents lblRelMeca As Label
    Friend WithEvents lblCentMasa As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtAltEng As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents txtBatalla As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents lblAltEng As Label
    Friend WithEvents lblBatalla As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents txtPesTot As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtPesEjeDel As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtPesEjeTra As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents lblPesTot As Label
    Friend WithEvents lblPesEjeDel As Label
    Friend WithEvents lblPesEjeTra As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtPoten As TextBox
    Friend WithEvents lblPoten As Label
    Friend WithEvents txtModelo As TextBox
    Friend WithEvents lblModelo As Label
    Friend WithEvents txtRefer As TextBox
    Friend WithEvents lblRefer As Label
    Friend WithEvents cmdAceptar As Button
    Friend WithEvents cmdCancel As Button
End Class
