Imports System.Windows.Forms

Partial Class frmPrediccion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrediccion))
        Me.PrediccionesTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet5TableAdapters.PrediccionesTableAdapter()
        Me.DBTraccion_con_DatosDataSet2 = New TRACTOR_PT.DBTraccion_con_DatosDataSet2()
        Me.DBTraccionconDatosDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet1 = New TRACTOR_PT.DBTraccion_con_DatosDataSet1()
        Me.NeumatiTraTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet2TableAdapters.NeumatiTraTableAdapter()
        Me.NeumatiDelTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet3TableAdapters.NeumatiDelTableAdapter()
        Me.TractoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet = New TRACTOR_PT.DBTraccion_con_DatosDataSet()
        Me.DBTraccion_con_DatosDataSet3 = New TRACTOR_PT.DBTraccion_con_DatosDataSet3()
        Me.NeumatiDelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NeumatiTraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet5 = New TRACTOR_PT.DBTraccion_con_DatosDataSet5()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblPrograma = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PrediccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TractoresTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter()
        Me.SSTabOpciones = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.frmPredic = New System.Windows.Forms.GroupBox()
        Me.cmdEXEPrediccion = New System.Windows.Forms.Button()
        Me.cmbTraccPred = New System.Windows.Forms.ComboBox()
        Me.lblTipTracPred = New System.Windows.Forms.Label()
        Me.txtVersPred = New System.Windows.Forms.TextBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.txtReferencia = New System.Windows.Forms.TextBox()
        Me.lblRefPred = New System.Windows.Forms.Label()
        Me.cmbTeoriaPred = New System.Windows.Forms.ComboBox()
        Me.lblTeoriaPred = New System.Windows.Forms.Label()
        Me.frmCond = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtFuerTracHor = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtIndiceCono = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbRefCondi = New System.Windows.Forms.ComboBox()
        Me.lblRefCond = New System.Windows.Forms.Label()
        Me.frmNeuDel = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtDiamLl2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtRadRod2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBalon2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbRefNeuDel = New System.Windows.Forms.ComboBox()
        Me.lblRefNeuDel = New System.Windows.Forms.Label()
        Me.frmNeuTra = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDiamLl1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRadRod1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBalon1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbRefNeuTra = New System.Windows.Forms.ComboBox()
        Me.lblRefNeuTra = New System.Windows.Forms.Label()
        Me.frmTractor = New System.Windows.Forms.GroupBox()
        Me.cmdBuscar = New System.Windows.Forms.Button()
        Me.cmbRefTractor = New System.Windows.Forms.ComboBox()
        Me.txtRelMeca = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblRelMeca = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAltEng = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtBatalla = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblAltGan = New System.Windows.Forms.Label()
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
        Me.lblPesDel = New System.Windows.Forms.Label()
        Me.lblPesTra = New System.Windows.Forms.Label()
        Me.txtModTract = New System.Windows.Forms.TextBox()
        Me.lblModTra = New System.Windows.Forms.Label()
        Me.lblRefTrac = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblUniDelta2 = New System.Windows.Forms.Label()
        Me.txtDelta2 = New System.Windows.Forms.TextBox()
        Me.lblDelta21 = New System.Windows.Forms.Label()
        Me.litMun1 = New System.Windows.Forms.Label()
        Me.litMun2 = New System.Windows.Forms.Label()
        Me.txtMUn = New System.Windows.Forms.TextBox()
        Me.litMut2 = New System.Windows.Forms.Label()
        Me.lblMU = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtFT = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblFT = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtReacVer2 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblReacVer = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtRKV = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblRKV = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtRK2 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblRK = New System.Windows.Forms.Label()
        Me.lblDelta = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtFuerTan2_Ft = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblFT2 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtPariRod_Mk = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblMK = New System.Windows.Forms.Label()
        Me.txtCoefRod_k2 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtCoefRod_k1 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lblK = New System.Windows.Forms.Label()
        Me.txtCoefi_MN2 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtCoefi_MN1 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.lblMN = New System.Windows.Forms.Label()
        Me.txtCoefi_BN2 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtCoefi_BN1 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lblBN = New System.Windows.Forms.Label()
        Me.txtDefleMod_Dm2 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtDefleMod_Dm1 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.lblDefleMod = New System.Windows.Forms.Label()
        Me.txtAltSecTo_h2 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtAltSecTo_h1 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.lblH = New System.Windows.Forms.Label()
        Me.txtDeflexion_D2 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtDeflexion_D1 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblDeflec = New System.Windows.Forms.Label()
        Me.txtNumCar_CN2 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtNumCar_CN1 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblCN = New System.Windows.Forms.Label()
        Me.cmdVistaPrevia = New System.Windows.Forms.Button()
        Me.cmdImprimir = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdAceptar = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtDelta = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtRK1 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtReacVer1 = New System.Windows.Forms.TextBox()
        Me.txtMUt = New System.Windows.Forms.TextBox()
        Me.litMut1 = New System.Windows.Forms.Label()
        Me.lblNeumaTra1 = New System.Windows.Forms.Label()
        Me.lblNeumaDel1 = New System.Windows.Forms.Label()
        Me.lblNeumaTra2 = New System.Windows.Forms.Label()
        Me.lblNeumaDel2 = New System.Windows.Forms.Label()
        Me.lblNeumaDel3 = New System.Windows.Forms.Label()
        Me.lblNeumaTra3 = New System.Windows.Forms.Label()
        CType(Me.DBTraccion_con_DatosDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccionconDatosDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeumatiDelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeumatiTraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrediccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTabOpciones.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.frmPredic.SuspendLayout()
        Me.frmCond.SuspendLayout()
        Me.frmNeuDel.SuspendLayout()
        Me.frmNeuTra.SuspendLayout()
        Me.frmTractor.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrediccionesTableAdapter
        '
        Me.PrediccionesTableAdapter.ClearBeforeFill = True
        '
        'DBTraccion_con_DatosDataSet2
        '
        Me.DBTraccion_con_DatosDataSet2.DataSetName = "DBTraccion_con_DatosDataSet2"
        Me.DBTraccion_con_DatosDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DBTraccionconDatosDataSet1BindingSource
        '
        Me.DBTraccionconDatosDataSet1BindingSource.DataSource = Me.DBTraccion_con_DatosDataSet1
        Me.DBTraccionconDatosDataSet1BindingSource.Position = 0
        '
        'DBTraccion_con_DatosDataSet1
        '
        Me.DBTraccion_con_DatosDataSet1.DataSetName = "DBTraccion_con_DatosDataSet1"
        Me.DBTraccion_con_DatosDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NeumatiTraTableAdapter
        '
        Me.NeumatiTraTableAdapter.ClearBeforeFill = True
        '
        'NeumatiDelTableAdapter
        '
        Me.NeumatiDelTableAdapter.ClearBeforeFill = True
        '
        'TractoresBindingSource
        '
        Me.TractoresBindingSource.DataMember = "Tractores"
        Me.TractoresBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet
        '
        'DBTraccion_con_DatosDataSet
        '
        Me.DBTraccion_con_DatosDataSet.DataSetName = "DBTraccion_con_DatosDataSet"
        Me.DBTraccion_con_DatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DBTraccion_con_DatosDataSet3
        '
        Me.DBTraccion_con_DatosDataSet3.DataSetName = "DBTraccion_con_DatosDataSet3"
        Me.DBTraccion_con_DatosDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NeumatiDelBindingSource
        '
        Me.NeumatiDelBindingSource.DataMember = "NeumatiDel"
        Me.NeumatiDelBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet3
        '
        'NeumatiTraBindingSource
        '
        Me.NeumatiTraBindingSource.DataMember = "NeumatiTra"
        Me.NeumatiTraBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet2
        '
        'DBTraccion_con_DatosDataSet5
        '
        Me.DBTraccion_con_DatosDataSet5.DataSetName = "DBTraccion_con_DatosDataSet5"
        Me.DBTraccion_con_DatosDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.lblTitulo)
        Me.GroupBox1.Controls.Add(Me.lblPrograma)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 21)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(943, 90)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(713, 36)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(88, 18)
        Me.lblTitulo.TabIndex = 3
        Me.lblTitulo.Text = "Predicción"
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
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(5, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 96)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(849, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(93, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PrediccionesBindingSource
        '
        Me.PrediccionesBindingSource.DataMember = "Predicciones"
        Me.PrediccionesBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet5
        '
        'TractoresTableAdapter
        '
        Me.TractoresTableAdapter.ClearBeforeFill = True
        '
        'SSTabOpciones
        '
        Me.SSTabOpciones.Controls.Add(Me.TabPage1)
        Me.SSTabOpciones.Controls.Add(Me.TabPage2)
        Me.SSTabOpciones.Controls.Add(Me.TabPage3)
        Me.SSTabOpciones.Location = New System.Drawing.Point(24, 123)
        Me.SSTabOpciones.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SSTabOpciones.Name = "SSTabOpciones"
        Me.SSTabOpciones.SelectedIndex = 0
        Me.SSTabOpciones.Size = New System.Drawing.Size(947, 455)
        Me.SSTabOpciones.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.frmPredic)
        Me.TabPage1.Controls.Add(Me.frmCond)
        Me.TabPage1.Controls.Add(Me.frmNeuDel)
        Me.TabPage1.Controls.Add(Me.frmNeuTra)
        Me.TabPage1.Controls.Add(Me.frmTractor)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Size = New System.Drawing.Size(939, 426)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Datos de Partida"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'frmPredic
        '
        Me.frmPredic.Controls.Add(Me.cmdEXEPrediccion)
        Me.frmPredic.Controls.Add(Me.cmbTraccPred)
        Me.frmPredic.Controls.Add(Me.lblTipTracPred)
        Me.frmPredic.Controls.Add(Me.txtVersPred)
        Me.frmPredic.Controls.Add(Me.lblVersion)
        Me.frmPredic.Controls.Add(Me.txtReferencia)
        Me.frmPredic.Controls.Add(Me.lblRefPred)
        Me.frmPredic.Controls.Add(Me.cmbTeoriaPred)
        Me.frmPredic.Controls.Add(Me.lblTeoriaPred)
        Me.frmPredic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPredic.ForeColor = System.Drawing.Color.Green
        Me.frmPredic.Location = New System.Drawing.Point(453, 240)
        Me.frmPredic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmPredic.Name = "frmPredic"
        Me.frmPredic.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmPredic.Size = New System.Drawing.Size(452, 181)
        Me.frmPredic.TabIndex = 51
        Me.frmPredic.TabStop = False
        Me.frmPredic.Text = "Predicción"
        '
        'cmdEXEPrediccion
        '
        Me.cmdEXEPrediccion.Location = New System.Drawing.Point(255, 143)
        Me.cmdEXEPrediccion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdEXEPrediccion.Name = "cmdEXEPrediccion"
        Me.cmdEXEPrediccion.Size = New System.Drawing.Size(189, 32)
        Me.cmdEXEPrediccion.TabIndex = 53
        Me.cmdEXEPrediccion.Text = "&Ejecutar Predicción"
        Me.cmdEXEPrediccion.UseVisualStyleBackColor = True
        '
        'cmbTraccPred
        '
        Me.cmbTraccPred.FormattingEnabled = True
        Me.cmbTraccPred.Location = New System.Drawing.Point(331, 27)
        Me.cmbTraccPred.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbTraccPred.Name = "cmbTraccPred"
        Me.cmbTraccPred.Size = New System.Drawing.Size(113, 24)
        Me.cmbTraccPred.TabIndex = 47
        '
        'lblTipTracPred
        '
        Me.lblTipTracPred.AutoSize = True
        Me.lblTipTracPred.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipTracPred.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTipTracPred.Location = New System.Drawing.Point(248, 25)
        Me.lblTipTracPred.Name = "lblTipTracPred"
        Me.lblTipTracPred.Size = New System.Drawing.Size(76, 29)
        Me.lblTipTracPred.TabIndex = 46
        Me.lblTipTracPred.Text = "Tracción"
        '
        'txtVersPred
        '
        Me.txtVersPred.Location = New System.Drawing.Point(105, 143)
        Me.txtVersPred.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtVersPred.Name = "txtVersPred"
        Me.txtVersPred.Size = New System.Drawing.Size(85, 22)
        Me.txtVersPred.TabIndex = 44
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblVersion.Location = New System.Drawing.Point(19, 140)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(68, 29)
        Me.lblVersion.TabIndex = 43
        Me.lblVersion.Text = "Versión"
        '
        'txtReferencia
        '
        Me.txtReferencia.Location = New System.Drawing.Point(13, 92)
        Me.txtReferencia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(431, 22)
        Me.txtReferencia.TabIndex = 41
        '
        'lblRefPred
        '
        Me.lblRefPred.AutoSize = True
        Me.lblRefPred.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefPred.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRefPred.Location = New System.Drawing.Point(9, 60)
        Me.lblRefPred.Name = "lblRefPred"
        Me.lblRefPred.Size = New System.Drawing.Size(89, 29)
        Me.lblRefPred.TabIndex = 40
        Me.lblRefPred.Text = "Referencia"
        '
        'cmbTeoriaPred
        '
        Me.cmbTeoriaPred.FormattingEnabled = True
        Me.cmbTeoriaPred.Location = New System.Drawing.Point(65, 26)
        Me.cmbTeoriaPred.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbTeoriaPred.Name = "cmbTeoriaPred"
        Me.cmbTeoriaPred.Size = New System.Drawing.Size(159, 24)
        Me.cmbTeoriaPred.TabIndex = 35
        '
        'lblTeoriaPred
        '
        Me.lblTeoriaPred.AutoSize = True
        Me.lblTeoriaPred.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeoriaPred.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTeoriaPred.Location = New System.Drawing.Point(5, 25)
        Me.lblTeoriaPred.Name = "lblTeoriaPred"
        Me.lblTeoriaPred.Size = New System.Drawing.Size(59, 29)
        Me.lblTeoriaPred.TabIndex = 0
        Me.lblTeoriaPred.Text = "Teoría"
        '
        'frmCond
        '
        Me.frmCond.Controls.Add(Me.Label27)
        Me.frmCond.Controls.Add(Me.txtFuerTracHor)
        Me.frmCond.Controls.Add(Me.Label28)
        Me.frmCond.Controls.Add(Me.Label29)
        Me.frmCond.Controls.Add(Me.txtIndiceCono)
        Me.frmCond.Controls.Add(Me.Label31)
        Me.frmCond.Controls.Add(Me.Button3)
        Me.frmCond.Controls.Add(Me.cmbRefCondi)
        Me.frmCond.Controls.Add(Me.lblRefCond)
        Me.frmCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCond.ForeColor = System.Drawing.Color.Green
        Me.frmCond.Location = New System.Drawing.Point(5, 310)
        Me.frmCond.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmCond.Name = "frmCond"
        Me.frmCond.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmCond.Size = New System.Drawing.Size(427, 112)
        Me.frmCond.TabIndex = 50
        Me.frmCond.TabStop = False
        Me.frmCond.Text = "Condiciones"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label27.Location = New System.Drawing.Point(283, 66)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 29)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "kp"
        '
        'txtFuerTracHor
        '
        Me.txtFuerTracHor.Location = New System.Drawing.Point(212, 70)
        Me.txtFuerTracHor.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtFuerTracHor.Name = "txtFuerTracHor"
        Me.txtFuerTracHor.Size = New System.Drawing.Size(65, 22)
        Me.txtFuerTracHor.TabIndex = 44
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label28.Location = New System.Drawing.Point(177, 66)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 29)
        Me.Label28.TabIndex = 43
        Me.Label28.Text = "Q"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.Location = New System.Drawing.Point(123, 66)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 29)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "kPa"
        '
        'txtIndiceCono
        '
        Me.txtIndiceCono.Location = New System.Drawing.Point(51, 70)
        Me.txtIndiceCono.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtIndiceCono.Name = "txtIndiceCono"
        Me.txtIndiceCono.Size = New System.Drawing.Size(65, 22)
        Me.txtIndiceCono.TabIndex = 41
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label31.Location = New System.Drawing.Point(9, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 29)
        Me.Label31.TabIndex = 40
        Me.Label31.Text = "CI"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Image = Global.TRACTOR_PT.My.Resources.Resources.Prismaticos
        Me.Button3.Location = New System.Drawing.Point(359, 30)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(27, 26)
        Me.Button3.TabIndex = 36
        Me.Button3.UseVisualStyleBackColor = True
        '
        'cmbRefCondi
        '
        Me.cmbRefCondi.FormattingEnabled = True
        Me.cmbRefCondi.Location = New System.Drawing.Point(111, 31)
        Me.cmbRefCondi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbRefCondi.Name = "cmbRefCondi"
        Me.cmbRefCondi.Size = New System.Drawing.Size(235, 24)
        Me.cmbRefCondi.TabIndex = 35
        '
        'lblRefCond
        '
        Me.lblRefCond.AutoSize = True
        Me.lblRefCond.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefCond.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRefCond.Location = New System.Drawing.Point(5, 25)
        Me.lblRefCond.Name = "lblRefCond"
        Me.lblRefCond.Size = New System.Drawing.Size(89, 29)
        Me.lblRefCond.TabIndex = 0
        Me.lblRefCond.Text = "Referencia"
        '
        'frmNeuDel
        '
        Me.frmNeuDel.Controls.Add(Me.Label18)
        Me.frmNeuDel.Controls.Add(Me.txtDiamLl2)
        Me.frmNeuDel.Controls.Add(Me.Label19)
        Me.frmNeuDel.Controls.Add(Me.Label20)
        Me.frmNeuDel.Controls.Add(Me.txtRadRod2)
        Me.frmNeuDel.Controls.Add(Me.Label21)
        Me.frmNeuDel.Controls.Add(Me.Label22)
        Me.frmNeuDel.Controls.Add(Me.txtBalon2)
        Me.frmNeuDel.Controls.Add(Me.Label23)
        Me.frmNeuDel.Controls.Add(Me.Button2)
        Me.frmNeuDel.Controls.Add(Me.cmbRefNeuDel)
        Me.frmNeuDel.Controls.Add(Me.lblRefNeuDel)
        Me.frmNeuDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNeuDel.ForeColor = System.Drawing.Color.Green
        Me.frmNeuDel.Location = New System.Drawing.Point(453, 122)
        Me.frmNeuDel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmNeuDel.Name = "frmNeuDel"
        Me.frmNeuDel.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmNeuDel.Size = New System.Drawing.Size(452, 112)
        Me.frmNeuDel.TabIndex = 49
        Me.frmNeuDel.TabStop = False
        Me.frmNeuDel.Text = "Neumáticos Delanteros"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(419, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 29)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "m"
        '
        'txtDiamLl2
        '
        Me.txtDiamLl2.Location = New System.Drawing.Point(348, 70)
        Me.txtDiamLl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDiamLl2.Name = "txtDiamLl2"
        Me.txtDiamLl2.Size = New System.Drawing.Size(65, 22)
        Me.txtDiamLl2.TabIndex = 47
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label19.Location = New System.Drawing.Point(308, 66)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 29)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "d2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label20.Location = New System.Drawing.Point(267, 66)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 29)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "m"
        '
        'txtRadRod2
        '
        Me.txtRadRod2.Location = New System.Drawing.Point(196, 70)
        Me.txtRadRod2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRadRod2.Name = "txtRadRod2"
        Me.txtRadRod2.Size = New System.Drawing.Size(65, 22)
        Me.txtRadRod2.TabIndex = 44
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.Location = New System.Drawing.Point(161, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 29)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "r2"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label22.Location = New System.Drawing.Point(123, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 29)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "m"
        '
        'txtBalon2
        '
        Me.txtBalon2.Location = New System.Drawing.Point(51, 70)
        Me.txtBalon2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtBalon2.Name = "txtBalon2"
        Me.txtBalon2.Size = New System.Drawing.Size(65, 22)
        Me.txtBalon2.TabIndex = 41
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.Location = New System.Drawing.Point(9, 66)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 29)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "b2"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Image = Global.TRACTOR_PT.My.Resources.Resources.Prismaticos
        Me.Button2.Location = New System.Drawing.Point(359, 30)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(27, 26)
        Me.Button2.TabIndex = 36
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmbRefNeuDel
        '
        Me.cmbRefNeuDel.FormattingEnabled = True
        Me.cmbRefNeuDel.Location = New System.Drawing.Point(111, 31)
        Me.cmbRefNeuDel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbRefNeuDel.Name = "cmbRefNeuDel"
        Me.cmbRefNeuDel.Size = New System.Drawing.Size(235, 24)
        Me.cmbRefNeuDel.TabIndex = 35
        '
        'lblRefNeuDel
        '
        Me.lblRefNeuDel.AutoSize = True
        Me.lblRefNeuDel.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefNeuDel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRefNeuDel.Location = New System.Drawing.Point(5, 25)
        Me.lblRefNeuDel.Name = "lblRefNeuDel"
        Me.lblRefNeuDel.Size = New System.Drawing.Size(89, 29)
        Me.lblRefNeuDel.TabIndex = 0
        Me.lblRefNeuDel.Text = "Referencia"
        '
        'frmNeuTra
        '
        Me.frmNeuTra.Controls.Add(Me.Label5)
        Me.frmNeuTra.Controls.Add(Me.txtDiamLl1)
        Me.frmNeuTra.Controls.Add(Me.Label12)
        Me.frmNeuTra.Controls.Add(Me.Label2)
        Me.frmNeuTra.Controls.Add(Me.txtRadRod1)
        Me.frmNeuTra.Controls.Add(Me.Label1)
        Me.frmNeuTra.Controls.Add(Me.Label3)
        Me.frmNeuTra.Controls.Add(Me.txtBalon1)
        Me.frmNeuTra.Controls.Add(Me.Label4)
        Me.frmNeuTra.Controls.Add(Me.Button1)
        Me.frmNeuTra.Controls.Add(Me.cmbRefNeuTra)
        Me.frmNeuTra.Controls.Add(Me.lblRefNeuTra)
        Me.frmNeuTra.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNeuTra.ForeColor = System.Drawing.Color.Green
        Me.frmNeuTra.Location = New System.Drawing.Point(453, 6)
        Me.frmNeuTra.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmNeuTra.Name = "frmNeuTra"
        Me.frmNeuTra.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmNeuTra.Size = New System.Drawing.Size(452, 112)
        Me.frmNeuTra.TabIndex = 37
        Me.frmNeuTra.TabStop = False
        Me.frmNeuTra.Text = "Neumáticos Traseros"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(419, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 29)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "m"
        '
        'txtDiamLl1
        '
        Me.txtDiamLl1.Location = New System.Drawing.Point(348, 70)
        Me.txtDiamLl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDiamLl1.Name = "txtDiamLl1"
        Me.txtDiamLl1.Size = New System.Drawing.Size(65, 22)
        Me.txtDiamLl1.TabIndex = 47
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(308, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 29)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "d1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(267, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 29)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "m"
        '
        'txtRadRod1
        '
        Me.txtRadRod1.Location = New System.Drawing.Point(196, 70)
        Me.txtRadRod1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRadRod1.Name = "txtRadRod1"
        Me.txtRadRod1.Size = New System.Drawing.Size(65, 22)
        Me.txtRadRod1.TabIndex = 44
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(161, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 29)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "r1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(123, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 29)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "m"
        '
        'txtBalon1
        '
        Me.txtBalon1.Location = New System.Drawing.Point(51, 70)
        Me.txtBalon1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtBalon1.Name = "txtBalon1"
        Me.txtBalon1.Size = New System.Drawing.Size(65, 22)
        Me.txtBalon1.TabIndex = 41
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(9, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 29)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "b1"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Image = Global.TRACTOR_PT.My.Resources.Resources.Prismaticos
        Me.Button1.Location = New System.Drawing.Point(359, 30)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 26)
        Me.Button1.TabIndex = 36
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmbRefNeuTra
        '
        Me.cmbRefNeuTra.FormattingEnabled = True
        Me.cmbRefNeuTra.Location = New System.Drawing.Point(111, 31)
        Me.cmbRefNeuTra.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbRefNeuTra.Name = "cmbRefNeuTra"
        Me.cmbRefNeuTra.Size = New System.Drawing.Size(235, 24)
        Me.cmbRefNeuTra.TabIndex = 35
        '
        'lblRefNeuTra
        '
        Me.lblRefNeuTra.AutoSize = True
        Me.lblRefNeuTra.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefNeuTra.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRefNeuTra.Location = New System.Drawing.Point(5, 25)
        Me.lblRefNeuTra.Name = "lblRefNeuTra"
        Me.lblRefNeuTra.Size = New System.Drawing.Size(89, 29)
        Me.lblRefNeuTra.TabIndex = 0
        Me.lblRefNeuTra.Text = "Referencia"
        '
        'frmTractor
        '
        Me.frmTractor.Controls.Add(Me.cmdBuscar)
        Me.frmTractor.Controls.Add(Me.cmbRefTractor)
        Me.frmTractor.Controls.Add(Me.txtRelMeca)
        Me.frmTractor.Controls.Add(Me.Label13)
        Me.frmTractor.Controls.Add(Me.lblRelMeca)
        Me.frmTractor.Controls.Add(Me.Label14)
        Me.frmTractor.Controls.Add(Me.txtAltEng)
        Me.frmTractor.Controls.Add(Me.Label15)
        Me.frmTractor.Controls.Add(Me.Label16)
        Me.frmTractor.Controls.Add(Me.txtBatalla)
        Me.frmTractor.Controls.Add(Me.Label17)
        Me.frmTractor.Controls.Add(Me.lblAltGan)
        Me.frmTractor.Controls.Add(Me.lblBatalla)
        Me.frmTractor.Controls.Add(Me.Label10)
        Me.frmTractor.Controls.Add(Me.txtPesTot)
        Me.frmTractor.Controls.Add(Me.Label11)
        Me.frmTractor.Controls.Add(Me.Label8)
        Me.frmTractor.Controls.Add(Me.txtPesEjeDel)
        Me.frmTractor.Controls.Add(Me.Label9)
        Me.frmTractor.Controls.Add(Me.Label6)
        Me.frmTractor.Controls.Add(Me.txtPesEjeTra)
        Me.frmTractor.Controls.Add(Me.Label7)
        Me.frmTractor.Controls.Add(Me.lblPesTot)
        Me.frmTractor.Controls.Add(Me.lblPesDel)
        Me.frmTractor.Controls.Add(Me.lblPesTra)
        Me.frmTractor.Controls.Add(Me.txtModTract)
        Me.frmTractor.Controls.Add(Me.lblModTra)
        Me.frmTractor.Controls.Add(Me.lblRefTrac)
        Me.frmTractor.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTractor.ForeColor = System.Drawing.Color.Green
        Me.frmTractor.Location = New System.Drawing.Point(5, 6)
        Me.frmTractor.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmTractor.Name = "frmTractor"
        Me.frmTractor.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.frmTractor.Size = New System.Drawing.Size(427, 298)
        Me.frmTractor.TabIndex = 9
        Me.frmTractor.TabStop = False
        Me.frmTractor.Text = "Datos del tractor"
        '
        'cmdBuscar
        '
        Me.cmdBuscar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdBuscar.Image = Global.TRACTOR_PT.My.Resources.Resources.Prismaticos
        Me.cmdBuscar.Location = New System.Drawing.Point(359, 30)
        Me.cmdBuscar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdBuscar.Name = "cmdBuscar"
        Me.cmdBuscar.Size = New System.Drawing.Size(27, 26)
        Me.cmdBuscar.TabIndex = 36
        Me.cmdBuscar.UseVisualStyleBackColor = True
        '
        'cmbRefTractor
        '
        Me.cmbRefTractor.FormattingEnabled = True
        Me.cmbRefTractor.Location = New System.Drawing.Point(111, 31)
        Me.cmbRefTractor.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbRefTractor.Name = "cmbRefTractor"
        Me.cmbRefTractor.Size = New System.Drawing.Size(235, 24)
        Me.cmbRefTractor.TabIndex = 35
        '
        'txtRelMeca
        '
        Me.txtRelMeca.Location = New System.Drawing.Point(45, 127)
        Me.txtRelMeca.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRelMeca.Name = "txtRelMeca"
        Me.txtRelMeca.Size = New System.Drawing.Size(113, 22)
        Me.txtRelMeca.TabIndex = 34
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(4, 124)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 29)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Rm:"
        '
        'lblRelMeca
        '
        Me.lblRelMeca.AutoSize = True
        Me.lblRelMeca.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelMeca.ForeColor = System.Drawing.Color.Green
        Me.lblRelMeca.Location = New System.Drawing.Point(27, 95)
        Me.lblRelMeca.Name = "lblRelMeca"
        Me.lblRelMeca.Size = New System.Drawing.Size(144, 29)
        Me.lblRelMeca.TabIndex = 29
        Me.lblRelMeca.Text = "Relación mecánica"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(365, 129)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 29)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "m"
        '
        'txtAltEng
        '
        Me.txtAltEng.Location = New System.Drawing.Point(244, 129)
        Me.txtAltEng.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAltEng.Name = "txtAltEng"
        Me.txtAltEng.Size = New System.Drawing.Size(113, 22)
        Me.txtAltEng.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(203, 126)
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
        Me.Label16.Location = New System.Drawing.Point(365, 183)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 29)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "m"
        '
        'txtBatalla
        '
        Me.txtBatalla.Location = New System.Drawing.Point(244, 183)
        Me.txtBatalla.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtBatalla.Name = "txtBatalla"
        Me.txtBatalla.Size = New System.Drawing.Size(113, 22)
        Me.txtBatalla.TabIndex = 23
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.Location = New System.Drawing.Point(216, 180)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 29)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "l:"
        '
        'lblAltGan
        '
        Me.lblAltGan.AutoSize = True
        Me.lblAltGan.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltGan.ForeColor = System.Drawing.Color.Green
        Me.lblAltGan.Location = New System.Drawing.Point(195, 95)
        Me.lblAltGan.Name = "lblAltGan"
        Me.lblAltGan.Size = New System.Drawing.Size(152, 29)
        Me.lblAltGan.TabIndex = 20
        Me.lblAltGan.Text = "Altura de Enganche"
        '
        'lblBatalla
        '
        Me.lblBatalla.AutoSize = True
        Me.lblBatalla.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatalla.ForeColor = System.Drawing.Color.Green
        Me.lblBatalla.Location = New System.Drawing.Point(248, 154)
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
        Me.Label10.Location = New System.Drawing.Point(365, 247)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 29)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "kp"
        '
        'txtPesTot
        '
        Me.txtPesTot.Location = New System.Drawing.Point(244, 247)
        Me.txtPesTot.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPesTot.Name = "txtPesTot"
        Me.txtPesTot.Size = New System.Drawing.Size(113, 22)
        Me.txtPesTot.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(204, 244)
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
        Me.Label8.Location = New System.Drawing.Point(165, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 29)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "kp"
        '
        'txtPesEjeDel
        '
        Me.txtPesEjeDel.Location = New System.Drawing.Point(45, 249)
        Me.txtPesEjeDel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPesEjeDel.Name = "txtPesEjeDel"
        Me.txtPesEjeDel.Size = New System.Drawing.Size(113, 22)
        Me.txtPesEjeDel.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(9, 245)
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
        Me.Label6.Location = New System.Drawing.Point(165, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 29)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "kp"
        '
        'txtPesEjeTra
        '
        Me.txtPesEjeTra.Location = New System.Drawing.Point(45, 187)
        Me.txtPesEjeTra.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPesEjeTra.Name = "txtPesEjeTra"
        Me.txtPesEjeTra.Size = New System.Drawing.Size(113, 22)
        Me.txtPesEjeTra.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(9, 185)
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
        Me.lblPesTot.Location = New System.Drawing.Point(221, 212)
        Me.lblPesTot.Name = "lblPesTot"
        Me.lblPesTot.Size = New System.Drawing.Size(149, 29)
        Me.lblPesTot.TabIndex = 9
        Me.lblPesTot.Text = "Peso Estático Total"
        '
        'lblPesDel
        '
        Me.lblPesDel.AutoSize = True
        Me.lblPesDel.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesDel.ForeColor = System.Drawing.Color.Green
        Me.lblPesDel.Location = New System.Drawing.Point(27, 217)
        Me.lblPesDel.Name = "lblPesDel"
        Me.lblPesDel.Size = New System.Drawing.Size(147, 29)
        Me.lblPesDel.TabIndex = 8
        Me.lblPesDel.Text = "Peso Eje Delantero"
        '
        'lblPesTra
        '
        Me.lblPesTra.AutoSize = True
        Me.lblPesTra.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPesTra.ForeColor = System.Drawing.Color.Green
        Me.lblPesTra.Location = New System.Drawing.Point(4, 158)
        Me.lblPesTra.Name = "lblPesTra"
        Me.lblPesTra.Size = New System.Drawing.Size(132, 29)
        Me.lblPesTra.TabIndex = 7
        Me.lblPesTra.Text = "Peso Eje Trasero"
        '
        'txtModTract
        '
        Me.txtModTract.Location = New System.Drawing.Point(111, 62)
        Me.txtModTract.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtModTract.Name = "txtModTract"
        Me.txtModTract.Size = New System.Drawing.Size(233, 22)
        Me.txtModTract.TabIndex = 3
        '
        'lblModTra
        '
        Me.lblModTra.AutoSize = True
        Me.lblModTra.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModTra.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblModTra.Location = New System.Drawing.Point(5, 60)
        Me.lblModTra.Name = "lblModTra"
        Me.lblModTra.Size = New System.Drawing.Size(66, 29)
        Me.lblModTra.TabIndex = 2
        Me.lblModTra.Text = "Modelo"
        '
        'lblRefTrac
        '
        Me.lblRefTrac.AutoSize = True
        Me.lblRefTrac.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefTrac.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRefTrac.Location = New System.Drawing.Point(5, 25)
        Me.lblRefTrac.Name = "lblRefTrac"
        Me.lblRefTrac.Size = New System.Drawing.Size(89, 29)
        Me.lblRefTrac.TabIndex = 0
        Me.lblRefTrac.Text = "Referencia"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblNeumaDel1)
        Me.TabPage2.Controls.Add(Me.lblNeumaTra1)
        Me.TabPage2.Controls.Add(Me.lblUniDelta2)
        Me.TabPage2.Controls.Add(Me.txtDelta2)
        Me.TabPage2.Controls.Add(Me.lblDelta21)
        Me.TabPage2.Controls.Add(Me.litMun1)
        Me.TabPage2.Controls.Add(Me.litMun2)
        Me.TabPage2.Controls.Add(Me.litMut1)
        Me.TabPage2.Controls.Add(Me.txtMUn)
        Me.TabPage2.Controls.Add(Me.txtMUt)
        Me.TabPage2.Controls.Add(Me.litMut2)
        Me.TabPage2.Controls.Add(Me.lblMU)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.txtFT)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.lblFT)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.txtReacVer2)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.txtReacVer1)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.lblReacVer)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.txtRKV)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.lblRKV)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.txtRK2)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.txtRK1)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.lblRK)
        Me.TabPage2.Controls.Add(Me.txtDelta)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.lblDelta)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage2.Size = New System.Drawing.Size(939, 426)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Cálculo"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lblUniDelta2
        '
        Me.lblUniDelta2.AutoSize = True
        Me.lblUniDelta2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDelta2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblUniDelta2.Location = New System.Drawing.Point(424, 92)
        Me.lblUniDelta2.Name = "lblUniDelta2"
        Me.lblUniDelta2.Size = New System.Drawing.Size(29, 29)
        Me.lblUniDelta2.TabIndex = 124
        Me.lblUniDelta2.Text = "%"
        '
        'txtDelta2
        '
        Me.txtDelta2.Location = New System.Drawing.Point(302, 94)
        Me.txtDelta2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDelta2.Name = "txtDelta2"
        Me.txtDelta2.Size = New System.Drawing.Size(113, 22)
        Me.txtDelta2.TabIndex = 123
        '
        'lblDelta21
        '
        Me.lblDelta21.AutoSize = True
        Me.lblDelta21.Font = New System.Drawing.Font("Symbol", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblDelta21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblDelta21.Location = New System.Drawing.Point(255, 94)
        Me.lblDelta21.Name = "lblDelta21"
        Me.lblDelta21.Size = New System.Drawing.Size(30, 21)
        Me.lblDelta21.TabIndex = 122
        Me.lblDelta21.Text = "d2"
        '
        'litMun1
        '
        Me.litMun1.AutoSize = True
        Me.litMun1.Font = New System.Drawing.Font("Symbol", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.litMun1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.litMun1.Location = New System.Drawing.Point(251, 312)
        Me.litMun1.Name = "litMun1"
        Me.litMun1.Size = New System.Drawing.Size(20, 21)
        Me.litMun1.TabIndex = 69
        Me.litMun1.Text = "m"
        '
        'litMun2
        '
        Me.litMun2.AutoSize = True
        Me.litMun2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.litMun2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.litMun2.Location = New System.Drawing.Point(268, 316)
        Me.litMun2.Name = "litMun2"
        Me.litMun2.Size = New System.Drawing.Size(22, 29)
        Me.litMun2.TabIndex = 68
        Me.litMun2.Text = "n"
        '
        'txtMUn
        '
        Me.txtMUn.Location = New System.Drawing.Point(302, 311)
        Me.txtMUn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMUn.Name = "txtMUn"
        Me.txtMUn.Size = New System.Drawing.Size(113, 22)
        Me.txtMUn.TabIndex = 66
        '
        'litMut2
        '
        Me.litMut2.AutoSize = True
        Me.litMut2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.litMut2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.litMut2.Location = New System.Drawing.Point(42, 316)
        Me.litMut2.Name = "litMut2"
        Me.litMut2.Size = New System.Drawing.Size(19, 29)
        Me.litMut2.TabIndex = 62
        Me.litMut2.Text = "t"
        '
        'lblMU
        '
        Me.lblMU.AutoSize = True
        Me.lblMU.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMU.ForeColor = System.Drawing.Color.Green
        Me.lblMU.Location = New System.Drawing.Point(174, 279)
        Me.lblMU.Name = "lblMU"
        Me.lblMU.Size = New System.Drawing.Size(188, 29)
        Me.lblMU.TabIndex = 61
        Me.lblMU.Text = "Coeficientes de Tracción"
        Me.lblMU.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label45.Location = New System.Drawing.Point(668, 234)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 29)
        Me.Label45.TabIndex = 60
        Me.Label45.Text = "kN"
        '
        'txtFT
        '
        Me.txtFT.Location = New System.Drawing.Point(542, 237)
        Me.txtFT.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtFT.Name = "txtFT"
        Me.txtFT.Size = New System.Drawing.Size(113, 22)
        Me.txtFT.TabIndex = 59
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label46.Location = New System.Drawing.Point(495, 234)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 29)
        Me.Label46.TabIndex = 58
        Me.Label46.Text = "Ft"
        '
        'lblFT
        '
        Me.lblFT.AutoSize = True
        Me.lblFT.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFT.ForeColor = System.Drawing.Color.Green
        Me.lblFT.Location = New System.Drawing.Point(516, 202)
        Me.lblFT.Name = "lblFT"
        Me.lblFT.Size = New System.Drawing.Size(143, 29)
        Me.lblFT.TabIndex = 57
        Me.lblFT.Text = "Fuerza Tangencial"
        Me.lblFT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label48.Location = New System.Drawing.Point(427, 230)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(31, 29)
        Me.Label48.TabIndex = 56
        Me.Label48.Text = "kp"
        '
        'txtReacVer2
        '
        Me.txtReacVer2.Location = New System.Drawing.Point(302, 234)
        Me.txtReacVer2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtReacVer2.Name = "txtReacVer2"
        Me.txtReacVer2.Size = New System.Drawing.Size(113, 22)
        Me.txtReacVer2.TabIndex = 55
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label49.Location = New System.Drawing.Point(254, 230)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 29)
        Me.Label49.TabIndex = 54
        Me.Label49.Text = "R2y"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label50.Location = New System.Drawing.Point(195, 230)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(31, 29)
        Me.Label50.TabIndex = 53
        Me.Label50.Text = "kp"
        '
        'lblReacVer
        '
        Me.lblReacVer.AutoSize = True
        Me.lblReacVer.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReacVer.ForeColor = System.Drawing.Color.Green
        Me.lblReacVer.Location = New System.Drawing.Point(174, 202)
        Me.lblReacVer.Name = "lblReacVer"
        Me.lblReacVer.Size = New System.Drawing.Size(181, 29)
        Me.lblReacVer.TabIndex = 50
        Me.lblReacVer.Text = "Reacción Vertical Suelo"
        Me.lblReacVer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label42.Location = New System.Drawing.Point(668, 160)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 29)
        Me.Label42.TabIndex = 49
        Me.Label42.Text = "kN"
        '
        'txtRKV
        '
        Me.txtRKV.Location = New System.Drawing.Point(542, 163)
        Me.txtRKV.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRKV.Name = "txtRKV"
        Me.txtRKV.Size = New System.Drawing.Size(113, 22)
        Me.txtRKV.TabIndex = 48
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label43.Location = New System.Drawing.Point(495, 160)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(32, 29)
        Me.Label43.TabIndex = 47
        Me.Label43.Text = "Rk"
        '
        'lblRKV
        '
        Me.lblRKV.AutoSize = True
        Me.lblRKV.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRKV.ForeColor = System.Drawing.Color.Green
        Me.lblRKV.Location = New System.Drawing.Point(472, 131)
        Me.lblRKV.Name = "lblRKV"
        Me.lblRKV.Size = New System.Drawing.Size(231, 29)
        Me.lblRKV.TabIndex = 46
        Me.lblRKV.Text = "Resistencia Rodadura Vehículo"
        Me.lblRKV.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.Location = New System.Drawing.Point(427, 163)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 29)
        Me.Label40.TabIndex = 45
        Me.Label40.Text = "kN"
        '
        'txtRK2
        '
        Me.txtRK2.Location = New System.Drawing.Point(302, 163)
        Me.txtRK2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRK2.Name = "txtRK2"
        Me.txtRK2.Size = New System.Drawing.Size(113, 22)
        Me.txtRK2.TabIndex = 44
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label41.Location = New System.Drawing.Point(254, 160)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 29)
        Me.Label41.TabIndex = 43
        Me.Label41.Text = "Rk2"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label39.Location = New System.Drawing.Point(195, 88)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 29)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "%"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label33.Location = New System.Drawing.Point(195, 160)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 29)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "kN"
        '
        'lblRK
        '
        Me.lblRK.AutoSize = True
        Me.lblRK.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRK.ForeColor = System.Drawing.Color.Green
        Me.lblRK.Location = New System.Drawing.Point(168, 131)
        Me.lblRK.Name = "lblRK"
        Me.lblRK.Size = New System.Drawing.Size(193, 29)
        Me.lblRK.TabIndex = 38
        Me.lblRK.Text = "Resistencia a la Rodadura"
        Me.lblRK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDelta
        '
        Me.lblDelta.AutoSize = True
        Me.lblDelta.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelta.ForeColor = System.Drawing.Color.Green
        Me.lblDelta.Location = New System.Drawing.Point(207, 59)
        Me.lblDelta.Name = "lblDelta"
        Me.lblDelta.Size = New System.Drawing.Size(114, 29)
        Me.lblDelta.TabIndex = 35
        Me.lblDelta.Text = "Deslizamiento"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lblNeumaDel3)
        Me.TabPage3.Controls.Add(Me.lblNeumaTra3)
        Me.TabPage3.Controls.Add(Me.lblNeumaDel2)
        Me.TabPage3.Controls.Add(Me.lblNeumaTra2)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.txtFuerTan2_Ft)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.lblFT2)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.txtPariRod_Mk)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.lblMK)
        Me.TabPage3.Controls.Add(Me.txtCoefRod_k2)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.txtCoefRod_k1)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.lblK)
        Me.TabPage3.Controls.Add(Me.txtCoefi_MN2)
        Me.TabPage3.Controls.Add(Me.Label78)
        Me.TabPage3.Controls.Add(Me.txtCoefi_MN1)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.lblMN)
        Me.TabPage3.Controls.Add(Me.txtCoefi_BN2)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.txtCoefi_BN1)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.lblBN)
        Me.TabPage3.Controls.Add(Me.txtDefleMod_Dm2)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.txtDefleMod_Dm1)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.lblDefleMod)
        Me.TabPage3.Controls.Add(Me.txtAltSecTo_h2)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.txtAltSecTo_h1)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.lblH)
        Me.TabPage3.Controls.Add(Me.txtDeflexion_D2)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.txtDeflexion_D1)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.lblDeflec)
        Me.TabPage3.Controls.Add(Me.txtNumCar_CN2)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.txtNumCar_CN1)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.lblCN)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage3.Size = New System.Drawing.Size(939, 426)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Detalles de Cálculo"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label52.Location = New System.Drawing.Point(880, 283)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 29)
        Me.Label52.TabIndex = 164
        Me.Label52.Text = "kN"
        '
        'txtFuerTan2_Ft
        '
        Me.txtFuerTan2_Ft.Location = New System.Drawing.Point(754, 287)
        Me.txtFuerTan2_Ft.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtFuerTan2_Ft.Name = "txtFuerTan2_Ft"
        Me.txtFuerTan2_Ft.Size = New System.Drawing.Size(113, 22)
        Me.txtFuerTan2_Ft.TabIndex = 163
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label57.Location = New System.Drawing.Point(707, 283)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(37, 29)
        Me.Label57.TabIndex = 162
        Me.Label57.Text = "Ft2"
        '
        'lblFT2
        '
        Me.lblFT2.AutoSize = True
        Me.lblFT2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFT2.ForeColor = System.Drawing.Color.Green
        Me.lblFT2.Location = New System.Drawing.Point(728, 246)
        Me.lblFT2.Name = "lblFT2"
        Me.lblFT2.Size = New System.Drawing.Size(156, 29)
        Me.lblFT2.TabIndex = 161
        Me.lblFT2.Text = "Fuerza Tangencial 2"
        Me.lblFT2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label38.Location = New System.Drawing.Point(644, 279)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 29)
        Me.Label38.TabIndex = 160
        Me.Label38.Text = "kNm"
        '
        'txtPariRod_Mk
        '
        Me.txtPariRod_Mk.Location = New System.Drawing.Point(524, 282)
        Me.txtPariRod_Mk.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPariRod_Mk.Name = "txtPariRod_Mk"
        Me.txtPariRod_Mk.Size = New System.Drawing.Size(113, 22)
        Me.txtPariRod_Mk.TabIndex = 159
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label44.Location = New System.Drawing.Point(478, 279)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(36, 29)
        Me.Label44.TabIndex = 158
        Me.Label44.Text = "Mk"
        '
        'lblMK
        '
        Me.lblMK.AutoSize = True
        Me.lblMK.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMK.ForeColor = System.Drawing.Color.Green
        Me.lblMK.Location = New System.Drawing.Point(520, 250)
        Me.lblMK.Name = "lblMK"
        Me.lblMK.Size = New System.Drawing.Size(132, 29)
        Me.lblMK.TabIndex = 157
        Me.lblMK.Text = "Par de Rodadura"
        Me.lblMK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtCoefRod_k2
        '
        Me.txtCoefRod_k2.Location = New System.Drawing.Point(298, 278)
        Me.txtCoefRod_k2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCoefRod_k2.Name = "txtCoefRod_k2"
        Me.txtCoefRod_k2.Size = New System.Drawing.Size(113, 22)
        Me.txtCoefRod_k2.TabIndex = 156
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label61.Location = New System.Drawing.Point(251, 276)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(33, 29)
        Me.Label61.TabIndex = 155
        Me.Label61.Text = "K2"
        '
        'txtCoefRod_k1
        '
        Me.txtCoefRod_k1.Location = New System.Drawing.Point(68, 278)
        Me.txtCoefRod_k1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCoefRod_k1.Name = "txtCoefRod_k1"
        Me.txtCoefRod_k1.Size = New System.Drawing.Size(113, 22)
        Me.txtCoefRod_k1.TabIndex = 154
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label62.Location = New System.Drawing.Point(23, 276)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(33, 29)
        Me.Label62.TabIndex = 153
        Me.Label62.Text = "K1"
        '
        'lblK
        '
        Me.lblK.AutoSize = True
        Me.lblK.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblK.ForeColor = System.Drawing.Color.Green
        Me.lblK.Location = New System.Drawing.Point(164, 246)
        Me.lblK.Name = "lblK"
        Me.lblK.Size = New System.Drawing.Size(194, 29)
        Me.lblK.TabIndex = 152
        Me.lblK.Text = "Coeficientes de Rodadura"
        Me.lblK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtCoefi_MN2
        '
        Me.txtCoefi_MN2.Location = New System.Drawing.Point(754, 212)
        Me.txtCoefi_MN2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCoefi_MN2.Name = "txtCoefi_MN2"
        Me.txtCoefi_MN2.Size = New System.Drawing.Size(113, 22)
        Me.txtCoefi_MN2.TabIndex = 151
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label78.Location = New System.Drawing.Point(707, 208)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(48, 29)
        Me.Label78.TabIndex = 150
        Me.Label78.Text = "MN2"
        '
        'txtCoefi_MN1
        '
        Me.txtCoefi_MN1.Location = New System.Drawing.Point(524, 212)
        Me.txtCoefi_MN1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCoefi_MN1.Name = "txtCoefi_MN1"
        Me.txtCoefi_MN1.Size = New System.Drawing.Size(113, 22)
        Me.txtCoefi_MN1.TabIndex = 149
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label79.Location = New System.Drawing.Point(479, 208)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(48, 29)
        Me.Label79.TabIndex = 148
        Me.Label79.Text = "MN1"
        '
        'lblMN
        '
        Me.lblMN.AutoSize = True
        Me.lblMN.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMN.ForeColor = System.Drawing.Color.Green
        Me.lblMN.Location = New System.Drawing.Point(620, 180)
        Me.lblMN.Name = "lblMN"
        Me.lblMN.Size = New System.Drawing.Size(166, 29)
        Me.lblMN.TabIndex = 147
        Me.lblMN.Text = "Número de Movilidad"
        Me.lblMN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtCoefi_BN2
        '
        Me.txtCoefi_BN2.Location = New System.Drawing.Point(754, 154)
        Me.txtCoefi_BN2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCoefi_BN2.Name = "txtCoefi_BN2"
        Me.txtCoefi_BN2.Size = New System.Drawing.Size(113, 22)
        Me.txtCoefi_BN2.TabIndex = 146
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label72.Location = New System.Drawing.Point(707, 151)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(44, 29)
        Me.Label72.TabIndex = 145
        Me.Label72.Text = "BN2"
        '
        'txtCoefi_BN1
        '
        Me.txtCoefi_BN1.Location = New System.Drawing.Point(524, 154)
        Me.txtCoefi_BN1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCoefi_BN1.Name = "txtCoefi_BN1"
        Me.txtCoefi_BN1.Size = New System.Drawing.Size(113, 22)
        Me.txtCoefi_BN1.TabIndex = 144
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label73.Location = New System.Drawing.Point(479, 151)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(44, 29)
        Me.Label73.TabIndex = 143
        Me.Label73.Text = "BN1"
        '
        'lblBN
        '
        Me.lblBN.AutoSize = True
        Me.lblBN.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBN.ForeColor = System.Drawing.Color.Green
        Me.lblBN.Location = New System.Drawing.Point(620, 122)
        Me.lblBN.Name = "lblBN"
        Me.lblBN.Size = New System.Drawing.Size(126, 29)
        Me.lblBN.TabIndex = 142
        Me.lblBN.Text = "Coeficientes BN"
        Me.lblBN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDefleMod_Dm2
        '
        Me.txtDefleMod_Dm2.Location = New System.Drawing.Point(298, 154)
        Me.txtDefleMod_Dm2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDefleMod_Dm2.Name = "txtDefleMod_Dm2"
        Me.txtDefleMod_Dm2.Size = New System.Drawing.Size(113, 22)
        Me.txtDefleMod_Dm2.TabIndex = 141
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label75.Location = New System.Drawing.Point(251, 151)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(48, 29)
        Me.Label75.TabIndex = 140
        Me.Label75.Text = "Dm2"
        '
        'txtDefleMod_Dm1
        '
        Me.txtDefleMod_Dm1.Location = New System.Drawing.Point(68, 154)
        Me.txtDefleMod_Dm1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDefleMod_Dm1.Name = "txtDefleMod_Dm1"
        Me.txtDefleMod_Dm1.Size = New System.Drawing.Size(113, 22)
        Me.txtDefleMod_Dm1.TabIndex = 139
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label76.Location = New System.Drawing.Point(23, 151)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(48, 29)
        Me.Label76.TabIndex = 138
        Me.Label76.Text = "Dm1"
        '
        'lblDefleMod
        '
        Me.lblDefleMod.AutoSize = True
        Me.lblDefleMod.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefleMod.ForeColor = System.Drawing.Color.Green
        Me.lblDefleMod.Location = New System.Drawing.Point(164, 122)
        Me.lblDefleMod.Name = "lblDefleMod"
        Me.lblDefleMod.Size = New System.Drawing.Size(165, 29)
        Me.lblDefleMod.TabIndex = 137
        Me.lblDefleMod.Text = "Deflexión Modificada"
        Me.lblDefleMod.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtAltSecTo_h2
        '
        Me.txtAltSecTo_h2.Location = New System.Drawing.Point(754, 95)
        Me.txtAltSecTo_h2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAltSecTo_h2.Name = "txtAltSecTo_h2"
        Me.txtAltSecTo_h2.Size = New System.Drawing.Size(113, 22)
        Me.txtAltSecTo_h2.TabIndex = 136
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label69.Location = New System.Drawing.Point(707, 92)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(34, 29)
        Me.Label69.TabIndex = 135
        Me.Label69.Text = "H2"
        '
        'txtAltSecTo_h1
        '
        Me.txtAltSecTo_h1.Location = New System.Drawing.Point(524, 95)
        Me.txtAltSecTo_h1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAltSecTo_h1.Name = "txtAltSecTo_h1"
        Me.txtAltSecTo_h1.Size = New System.Drawing.Size(113, 22)
        Me.txtAltSecTo_h1.TabIndex = 134
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label70.Location = New System.Drawing.Point(479, 92)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(34, 29)
        Me.Label70.TabIndex = 133
        Me.Label70.Text = "H1"
        '
        'lblH
        '
        Me.lblH.AutoSize = True
        Me.lblH.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH.ForeColor = System.Drawing.Color.Green
        Me.lblH.Location = New System.Drawing.Point(620, 63)
        Me.lblH.Name = "lblH"
        Me.lblH.Size = New System.Drawing.Size(168, 29)
        Me.lblH.TabIndex = 132
        Me.lblH.Text = "Altura Sección Tórica"
        Me.lblH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDeflexion_D2
        '
        Me.txtDeflexion_D2.Location = New System.Drawing.Point(298, 95)
        Me.txtDeflexion_D2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDeflexion_D2.Name = "txtDeflexion_D2"
        Me.txtDeflexion_D2.Size = New System.Drawing.Size(113, 22)
        Me.txtDeflexion_D2.TabIndex = 131
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label66.Location = New System.Drawing.Point(251, 92)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(34, 29)
        Me.Label66.TabIndex = 130
        Me.Label66.Text = "D2"
        '
        'txtDeflexion_D1
        '
        Me.txtDeflexion_D1.Location = New System.Drawing.Point(68, 95)
        Me.txtDeflexion_D1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDeflexion_D1.Name = "txtDeflexion_D1"
        Me.txtDeflexion_D1.Size = New System.Drawing.Size(113, 22)
        Me.txtDeflexion_D1.TabIndex = 129
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label67.Location = New System.Drawing.Point(23, 92)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(34, 29)
        Me.Label67.TabIndex = 128
        Me.Label67.Text = "D1"
        '
        'lblDeflec
        '
        Me.lblDeflec.AutoSize = True
        Me.lblDeflec.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeflec.ForeColor = System.Drawing.Color.Green
        Me.lblDeflec.Location = New System.Drawing.Point(164, 63)
        Me.lblDeflec.Name = "lblDeflec"
        Me.lblDeflec.Size = New System.Drawing.Size(82, 29)
        Me.lblDeflec.TabIndex = 127
        Me.lblDeflec.Text = "Deflexión"
        Me.lblDeflec.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtNumCar_CN2
        '
        Me.txtNumCar_CN2.Location = New System.Drawing.Point(298, 212)
        Me.txtNumCar_CN2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNumCar_CN2.Name = "txtNumCar_CN2"
        Me.txtNumCar_CN2.Size = New System.Drawing.Size(113, 22)
        Me.txtNumCar_CN2.TabIndex = 126
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label54.Location = New System.Drawing.Point(251, 208)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(44, 29)
        Me.Label54.TabIndex = 125
        Me.Label54.Text = "CN2"
        '
        'txtNumCar_CN1
        '
        Me.txtNumCar_CN1.Location = New System.Drawing.Point(68, 212)
        Me.txtNumCar_CN1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNumCar_CN1.Name = "txtNumCar_CN1"
        Me.txtNumCar_CN1.Size = New System.Drawing.Size(113, 22)
        Me.txtNumCar_CN1.TabIndex = 124
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label59.Location = New System.Drawing.Point(23, 208)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(44, 29)
        Me.Label59.TabIndex = 123
        Me.Label59.Text = "CN1"
        '
        'lblCN
        '
        Me.lblCN.AutoSize = True
        Me.lblCN.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCN.ForeColor = System.Drawing.Color.Green
        Me.lblCN.Location = New System.Drawing.Point(164, 180)
        Me.lblCN.Name = "lblCN"
        Me.lblCN.Size = New System.Drawing.Size(188, 29)
        Me.lblCN.TabIndex = 122
        Me.lblCN.Text = "Números característicos"
        Me.lblCN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdVistaPrevia
        '
        Me.cmdVistaPrevia.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdVistaPrevia.Image = Global.TRACTOR_PT.My.Resources.Resources.VistaPrevia
        Me.cmdVistaPrevia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdVistaPrevia.Location = New System.Drawing.Point(433, 599)
        Me.cmdVistaPrevia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdVistaPrevia.Name = "cmdVistaPrevia"
        Me.cmdVistaPrevia.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdVistaPrevia.Size = New System.Drawing.Size(161, 32)
        Me.cmdVistaPrevia.TabIndex = 25
        Me.cmdVistaPrevia.Text = "&Vista Previa"
        Me.cmdVistaPrevia.UseVisualStyleBackColor = True
        '
        'cmdImprimir
        '
        Me.cmdImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdImprimir.Image = Global.TRACTOR_PT.My.Resources.Resources.AT_Imprimir
        Me.cmdImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdImprimir.Location = New System.Drawing.Point(307, 599)
        Me.cmdImprimir.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdImprimir.Size = New System.Drawing.Size(109, 32)
        Me.cmdImprimir.TabIndex = 24
        Me.cmdImprimir.Text = "&Imprimir"
        Me.cmdImprimir.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.Image = Global.TRACTOR_PT.My.Resources.Resources.Abandonar1
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.Location = New System.Drawing.Point(165, 599)
        Me.cmdCancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdCancel.Size = New System.Drawing.Size(109, 32)
        Me.cmdCancel.TabIndex = 23
        Me.cmdCancel.Text = "&Cancelar"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdAceptar
        '
        Me.cmdAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAceptar.Image = Global.TRACTOR_PT.My.Resources.Resources.Aceptar
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAceptar.Location = New System.Drawing.Point(24, 599)
        Me.cmdAceptar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdAceptar.Size = New System.Drawing.Size(109, 32)
        Me.cmdAceptar.TabIndex = 22
        Me.cmdAceptar.Text = "&Aceptar"
        Me.cmdAceptar.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Symbol", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label25.Location = New System.Drawing.Point(31, 91)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 21)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "d1"
        '
        'txtDelta
        '
        Me.txtDelta.Location = New System.Drawing.Point(72, 91)
        Me.txtDelta.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDelta.Name = "txtDelta"
        Me.txtDelta.Size = New System.Drawing.Size(113, 22)
        Me.txtDelta.TabIndex = 37
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label37.Location = New System.Drawing.Point(26, 160)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 29)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "Rk1"
        '
        'txtRK1
        '
        Me.txtRK1.Location = New System.Drawing.Point(72, 163)
        Me.txtRK1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRK1.Name = "txtRK1"
        Me.txtRK1.Size = New System.Drawing.Size(113, 22)
        Me.txtRK1.TabIndex = 40
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label51.Location = New System.Drawing.Point(26, 230)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 29)
        Me.Label51.TabIndex = 51
        Me.Label51.Text = "R1y"
        '
        'txtReacVer1
        '
        Me.txtReacVer1.Location = New System.Drawing.Point(72, 234)
        Me.txtReacVer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtReacVer1.Name = "txtReacVer1"
        Me.txtReacVer1.Size = New System.Drawing.Size(113, 22)
        Me.txtReacVer1.TabIndex = 52
        '
        'txtMUt
        '
        Me.txtMUt.Location = New System.Drawing.Point(72, 311)
        Me.txtMUt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMUt.Name = "txtMUt"
        Me.txtMUt.Size = New System.Drawing.Size(113, 22)
        Me.txtMUt.TabIndex = 63
        '
        'litMut1
        '
        Me.litMut1.AutoSize = True
        Me.litMut1.Font = New System.Drawing.Font("Symbol", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.litMut1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.litMut1.Location = New System.Drawing.Point(24, 312)
        Me.litMut1.Name = "litMut1"
        Me.litMut1.Size = New System.Drawing.Size(20, 21)
        Me.litMut1.TabIndex = 67
        Me.litMut1.Text = "m"
        '
        'lblNeumaTra1
        '
        Me.lblNeumaTra1.AutoSize = True
        Me.lblNeumaTra1.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeumaTra1.ForeColor = System.Drawing.Color.Crimson
        Me.lblNeumaTra1.Location = New System.Drawing.Point(67, 21)
        Me.lblNeumaTra1.Name = "lblNeumaTra1"
        Me.lblNeumaTra1.Size = New System.Drawing.Size(116, 29)
        Me.lblNeumaTra1.TabIndex = 125
        Me.lblNeumaTra1.Text = "Rueda Trasera"
        '
        'lblNeumaDel1
        '
        Me.lblNeumaDel1.AutoSize = True
        Me.lblNeumaDel1.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeumaDel1.ForeColor = System.Drawing.Color.Crimson
        Me.lblNeumaDel1.Location = New System.Drawing.Point(299, 21)
        Me.lblNeumaDel1.Name = "lblNeumaDel1"
        Me.lblNeumaDel1.Size = New System.Drawing.Size(131, 29)
        Me.lblNeumaDel1.TabIndex = 126
        Me.lblNeumaDel1.Text = "Rueda Delantera"
        '
        'lblNeumaTra2
        '
        Me.lblNeumaTra2.AutoSize = True
        Me.lblNeumaTra2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeumaTra2.ForeColor = System.Drawing.Color.Crimson
        Me.lblNeumaTra2.Location = New System.Drawing.Point(63, 20)
        Me.lblNeumaTra2.Name = "lblNeumaTra2"
        Me.lblNeumaTra2.Size = New System.Drawing.Size(116, 29)
        Me.lblNeumaTra2.TabIndex = 165
        Me.lblNeumaTra2.Text = "Rueda Trasera"
        '
        'lblNeumaDel2
        '
        Me.lblNeumaDel2.AutoSize = True
        Me.lblNeumaDel2.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeumaDel2.ForeColor = System.Drawing.Color.Crimson
        Me.lblNeumaDel2.Location = New System.Drawing.Point(280, 20)
        Me.lblNeumaDel2.Name = "lblNeumaDel2"
        Me.lblNeumaDel2.Size = New System.Drawing.Size(131, 29)
        Me.lblNeumaDel2.TabIndex = 166
        Me.lblNeumaDel2.Text = "Rueda Delantera"
        '
        'lblNeumaDel3
        '
        Me.lblNeumaDel3.AutoSize = True
        Me.lblNeumaDel3.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeumaDel3.ForeColor = System.Drawing.Color.Crimson
        Me.lblNeumaDel3.Location = New System.Drawing.Point(738, 20)
        Me.lblNeumaDel3.Name = "lblNeumaDel3"
        Me.lblNeumaDel3.Size = New System.Drawing.Size(131, 29)
        Me.lblNeumaDel3.TabIndex = 168
        Me.lblNeumaDel3.Text = "Rueda Delantera"
        '
        'lblNeumaTra3
        '
        Me.lblNeumaTra3.AutoSize = True
        Me.lblNeumaTra3.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeumaTra3.ForeColor = System.Drawing.Color.Crimson
        Me.lblNeumaTra3.Location = New System.Drawing.Point(521, 20)
        Me.lblNeumaTra3.Name = "lblNeumaTra3"
        Me.lblNeumaTra3.Size = New System.Drawing.Size(116, 29)
        Me.lblNeumaTra3.TabIndex = 167
        Me.lblNeumaTra3.Text = "Rueda Trasera"
        '
        'frmPrediccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 647)
        Me.Controls.Add(Me.cmdVistaPrevia)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Controls.Add(Me.SSTabOpciones)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmPrediccion"
        Me.Text = "Predicción"
        CType(Me.DBTraccion_con_DatosDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccionconDatosDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeumatiDelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeumatiTraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrediccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTabOpciones.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.frmPredic.ResumeLayout(False)
        Me.frmPredic.PerformLayout()
        Me.frmCond.ResumeLayout(False)
        Me.frmCond.PerformLayout()
        Me.frmNeuDel.ResumeLayout(False)
        Me.frmNeuDel.PerformLayout()
        Me.frmNeuTra.ResumeLayout(False)
        Me.frmNeuTra.PerformLayout()
        Me.frmTractor.ResumeLayout(False)
        Me.frmTractor.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
