<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListPredic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListPredic))
        Me.cmdSalir = New System.Windows.Forms.Button()
        Me.cmdExcel = New System.Windows.Forms.Button()
        Me.cmdEliminar = New System.Windows.Forms.Button()
        Me.cmdAñadir = New System.Windows.Forms.Button()
        Me.grbCabecera = New System.Windows.Forms.GroupBox()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblPrograma = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pcbTORDATRA = New System.Windows.Forms.PictureBox()
        Me.DBTraccion_con_DatosDataSet = New TRACTOR_PT.DBTraccion_con_DatosDataSet()
        Me.TractoresTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter()
        Me.grbPrincipal = New System.Windows.Forms.GroupBox()
        Me.txtRefCondi = New System.Windows.Forms.TextBox()
        Me.lblRefCND = New System.Windows.Forms.Label()
        Me.grdPrediccion = New System.Windows.Forms.DataGridView()
        Me.CodreferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_RefTrac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_RefNeuTra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_RefNeuDel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_RefCondi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.xti_TipTeoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.xti_TipTracc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_NumCar_CN1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_NumCar_CN2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_Coefi_BN1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_Coefi_BN2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_ResiRod_RK1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_ResiRod_RK2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_PariRod_Mk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_Deslizam_D = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_CoefTrac_mut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_CoefTrac_mun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_Deslizam_D2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_FuerTan_Ft = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_ReaVeSu_R1y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_ReaVeSu_R2y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qnu_Version = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrediccionesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet8 = New TRACTOR_PT.DBTraccion_con_DatosDataSet8()
        Me.txtRefNeuDel = New System.Windows.Forms.TextBox()
        Me.lblRefNeuDel = New System.Windows.Forms.Label()
        Me.cmdModif = New System.Windows.Forms.Button()
        Me.txtRefNeuTra = New System.Windows.Forms.TextBox()
        Me.cmdCopiar = New System.Windows.Forms.Button()
        Me.lblRefNeuTra = New System.Windows.Forms.Label()
        Me.cmdConsul = New System.Windows.Forms.Button()
        Me.cmdLimpiar = New System.Windows.Forms.Button()
        Me.cmdBuscar = New System.Windows.Forms.Button()
        Me.txtRefTractor = New System.Windows.Forms.TextBox()
        Me.lblRefTrac = New System.Windows.Forms.Label()
        Me.lblReferencia = New System.Windows.Forms.Label()
        Me.txtReferencia = New System.Windows.Forms.TextBox()
        Me.PrediccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet5 = New TRACTOR_PT.DBTraccion_con_DatosDataSet5()
        Me.NeumatiDelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet3 = New TRACTOR_PT.DBTraccion_con_DatosDataSet3()
        Me.TractoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NeumatiDelTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet3TableAdapters.NeumatiDelTableAdapter()
        Me.NeumatiTraTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet2TableAdapters.NeumatiTraTableAdapter()
        Me.DBTraccion_con_DatosDataSet1 = New TRACTOR_PT.DBTraccion_con_DatosDataSet1()
        Me.DBTraccionconDatosDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet2 = New TRACTOR_PT.DBTraccion_con_DatosDataSet2()
        Me.NeumatiTraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrediccionesTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet5TableAdapters.PrediccionesTableAdapter()
        Me.PrediccionesTableAdapter1 = New TRACTOR_PT.DBTraccion_con_DatosDataSet8TableAdapters.PrediccionesTableAdapter()
        Me.grbCabecera.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbTORDATRA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPrincipal.SuspendLayout()
        CType(Me.grdPrediccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrediccionesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrediccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeumatiDelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccionconDatosDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeumatiTraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSalir
        '
        Me.cmdSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSalir.Image = My.Resources.Resources.Aceptar
        Me.cmdSalir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSalir.Location = New System.Drawing.Point(56, 682)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdSalir.Size = New System.Drawing.Size(110, 32)
        Me.cmdSalir.TabIndex = 17
        Me.cmdSalir.Text = "&Salir"
        Me.cmdSalir.UseVisualStyleBackColor = True
        '
        'cmdExcel
        '
        Me.cmdExcel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdExcel.FlatAppearance.BorderSize = 2
        Me.cmdExcel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdExcel.Image = My.Resources.Resources.excel
        Me.cmdExcel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdExcel.Location = New System.Drawing.Point(682, 366)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdExcel.Size = New System.Drawing.Size(86, 58)
        Me.cmdExcel.TabIndex = 14
        Me.cmdExcel.Text = "&Excel"
        Me.cmdExcel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdEliminar
        '
        Me.cmdEliminar.Location = New System.Drawing.Point(682, 329)
        Me.cmdEliminar.Name = "cmdEliminar"
        Me.cmdEliminar.Size = New System.Drawing.Size(86, 28)
        Me.cmdEliminar.TabIndex = 13
        Me.cmdEliminar.Text = "&Eliminar"
        Me.cmdEliminar.UseVisualStyleBackColor = True
        '
        'cmdAñadir
        '
        Me.cmdAñadir.Location = New System.Drawing.Point(682, 149)
        Me.cmdAñadir.Name = "cmdAñadir"
        Me.cmdAñadir.Size = New System.Drawing.Size(86, 28)
        Me.cmdAñadir.TabIndex = 9
        Me.cmdAñadir.Text = "&Añadir"
        Me.cmdAñadir.UseVisualStyleBackColor = True
        '
        'grbCabecera
        '
        Me.grbCabecera.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grbCabecera.Controls.Add(Me.lblTitulo)
        Me.grbCabecera.Controls.Add(Me.lblPrograma)
        Me.grbCabecera.Controls.Add(Me.PictureBox2)
        Me.grbCabecera.Controls.Add(Me.pcbTORDATRA)
        Me.grbCabecera.Location = New System.Drawing.Point(50, 43)
        Me.grbCabecera.Name = "grbCabecera"
        Me.grbCabecera.Size = New System.Drawing.Size(809, 90)
        Me.grbCabecera.TabIndex = 16
        Me.grbCabecera.TabStop = False
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(406, 36)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(207, 18)
        Me.lblTitulo.TabIndex = 3
        Me.lblTitulo.Text = "Inventario de Predicciones"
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
        Me.PictureBox2.Location = New System.Drawing.Point(6, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 96)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'pcbTORDATRA
        '
        Me.pcbTORDATRA.Image = CType(resources.GetObject("pcbTORDATRA.Image"), System.Drawing.Image)
        Me.pcbTORDATRA.Location = New System.Drawing.Point(715, 0)
        Me.pcbTORDATRA.Name = "pcbTORDATRA"
        Me.pcbTORDATRA.Size = New System.Drawing.Size(94, 90)
        Me.pcbTORDATRA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbTORDATRA.TabIndex = 0
        Me.pcbTORDATRA.TabStop = False
        '
        'DBTraccion_con_DatosDataSet
        '
        Me.DBTraccion_con_DatosDataSet.DataSetName = "DBTraccion_con_DatosDataSet"
        Me.DBTraccion_con_DatosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TractoresTableAdapter
        '
        Me.TractoresTableAdapter.ClearBeforeFill = True
        '
        'grbPrincipal
        '
        Me.grbPrincipal.Controls.Add(Me.txtRefCondi)
        Me.grbPrincipal.Controls.Add(Me.lblRefCND)
        Me.grbPrincipal.Controls.Add(Me.grdPrediccion)
        Me.grbPrincipal.Controls.Add(Me.cmdExcel)
        Me.grbPrincipal.Controls.Add(Me.txtRefNeuDel)
        Me.grbPrincipal.Controls.Add(Me.cmdEliminar)
        Me.grbPrincipal.Controls.Add(Me.lblRefNeuDel)
        Me.grbPrincipal.Controls.Add(Me.cmdModif)
        Me.grbPrincipal.Controls.Add(Me.txtRefNeuTra)
        Me.grbPrincipal.Controls.Add(Me.cmdCopiar)
        Me.grbPrincipal.Controls.Add(Me.lblRefNeuTra)
        Me.grbPrincipal.Controls.Add(Me.cmdConsul)
        Me.grbPrincipal.Controls.Add(Me.cmdLimpiar)
        Me.grbPrincipal.Controls.Add(Me.cmdAñadir)
        Me.grbPrincipal.Controls.Add(Me.cmdBuscar)
        Me.grbPrincipal.Controls.Add(Me.txtRefTractor)
        Me.grbPrincipal.Controls.Add(Me.lblRefTrac)
        Me.grbPrincipal.Controls.Add(Me.lblReferencia)
        Me.grbPrincipal.Controls.Add(Me.txtReferencia)
        Me.grbPrincipal.Location = New System.Drawing.Point(56, 139)
        Me.grbPrincipal.Name = "grbPrincipal"
        Me.grbPrincipal.Size = New System.Drawing.Size(803, 512)
        Me.grbPrincipal.TabIndex = 18
        Me.grbPrincipal.TabStop = False
        '
        'txtRefCondi
        '
        Me.txtRefCondi.Location = New System.Drawing.Point(180, 101)
        Me.txtRefCondi.Name = "txtRefCondi"
        Me.txtRefCondi.Size = New System.Drawing.Size(124, 22)
        Me.txtRefCondi.TabIndex = 16
        '
        'lblRefCND
        '
        Me.lblRefCND.AutoSize = True
        Me.lblRefCND.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefCND.ForeColor = System.Drawing.Color.Green
        Me.lblRefCND.Location = New System.Drawing.Point(48, 98)
        Me.lblRefCND.Name = "lblRefCND"
        Me.lblRefCND.Size = New System.Drawing.Size(116, 29)
        Me.lblRefCND.TabIndex = 15
        Me.lblRefCND.Text = "Ref. Condición"
        '
        'grdPrediccion
        '
        Me.grdPrediccion.AutoGenerateColumns = False
        Me.grdPrediccion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdPrediccion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodreferenciaDataGridViewTextBoxColumn, Me.cod_RefTrac, Me.cod_RefNeuTra, Me.cod_RefNeuDel, Me.cod_RefCondi, Me.xti_TipTeoria, Me.xti_TipTracc, Me.qnu_NumCar_CN1, Me.qnu_NumCar_CN2, Me.qnu_Coefi_BN1, Me.qnu_Coefi_BN2, Me.qnu_ResiRod_RK1, Me.qnu_ResiRod_RK2, Me.qnu_PariRod_Mk, Me.qnu_Deslizam_D, Me.qnu_CoefTrac_mut, Me.qnu_CoefTrac_mun, Me.qnu_Deslizam_D2, Me.qnu_FuerTan_Ft, Me.qnu_ReaVeSu_R1y, Me.qnu_ReaVeSu_R2y, Me.qnu_Version})
        Me.grdPrediccion.DataSource = Me.PrediccionesBindingSource1
        Me.grdPrediccion.Location = New System.Drawing.Point(32, 149)
        Me.grdPrediccion.Name = "grdPrediccion"
        Me.grdPrediccion.RowHeadersWidth = 51
        Me.grdPrediccion.RowTemplate.Height = 24
        Me.grdPrediccion.Size = New System.Drawing.Size(644, 338)
        Me.grdPrediccion.TabIndex = 15
        '
        'CodreferenciaDataGridViewTextBoxColumn
        '
        Me.CodreferenciaDataGridViewTextBoxColumn.DataPropertyName = "cod_referencia"
        Me.CodreferenciaDataGridViewTextBoxColumn.HeaderText = "cod_referencia"
        Me.CodreferenciaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CodreferenciaDataGridViewTextBoxColumn.Name = "CodreferenciaDataGridViewTextBoxColumn"
        Me.CodreferenciaDataGridViewTextBoxColumn.Width = 125
        '
        'cod_RefTrac
        '
        Me.cod_RefTrac.DataPropertyName = "cod_RefTrac"
        Me.cod_RefTrac.HeaderText = "cod_RefTrac"
        Me.cod_RefTrac.MinimumWidth = 6
        Me.cod_RefTrac.Name = "cod_RefTrac"
        Me.cod_RefTrac.Width = 125
        '
        'cod_RefNeuTra
        '
        Me.cod_RefNeuTra.DataPropertyName = "cod_RefNeuTra"
        Me.cod_RefNeuTra.HeaderText = "cod_RefNeuTra"
        Me.cod_RefNeuTra.MinimumWidth = 6
        Me.cod_RefNeuTra.Name = "cod_RefNeuTra"
        Me.cod_RefNeuTra.Width = 125
        '
        'cod_RefNeuDel
        '
        Me.cod_RefNeuDel.DataPropertyName = "cod_RefNeuDel"
        Me.cod_RefNeuDel.HeaderText = "cod_RefNeuDel"
        Me.cod_RefNeuDel.MinimumWidth = 6
        Me.cod_RefNeuDel.Name = "cod_RefNeuDel"
        Me.cod_RefNeuDel.Width = 125
        '
        'cod_RefCondi
        '
        Me.cod_RefCondi.DataPropertyName = "cod_RefCondi"
        Me.cod_RefCondi.HeaderText = "cod_RefCondi"
        Me.cod_RefCondi.MinimumWidth = 6
        Me.cod_RefCondi.Name = "cod_RefCondi"
        Me.cod_RefCondi.Width = 125
        '
        'xti_TipTeoria
        '
        Me.xti_TipTeoria.DataPropertyName = "xti_TipTeoria"
        Me.xti_TipTeoria.HeaderText = "xti_TipTeoria"
        Me.xti_TipTeoria.MinimumWidth = 6
        Me.xti_TipTeoria.Name = "xti_TipTeoria"
        Me.xti_TipTeoria.Width = 125
        '
        'xti_TipTracc
        '
        Me.xti_TipTracc.DataPropertyName = "xti_TipTracc"
        Me.xti_TipTracc.HeaderText = "xti_TipTracc"
        Me.xti_TipTracc.MinimumWidth = 6
        Me.xti_TipTracc.Name = "xti_TipTracc"
        Me.xti_TipTracc.Width = 125
        '
        'qnu_NumCar_CN1
        '
        Me.qnu_NumCar_CN1.DataPropertyName = "qnu_NumCar_CN1"
        Me.qnu_NumCar_CN1.HeaderText = "qnu_NumCar_CN1"
        Me.qnu_NumCar_CN1.MinimumWidth = 6
        Me.qnu_NumCar_CN1.Name = "qnu_NumCar_CN1"
        Me.qnu_NumCar_CN1.Width = 125
        '
        'qnu_NumCar_CN2
        '
        Me.qnu_NumCar_CN2.DataPropertyName = "qnu_NumCar_CN2"
        Me.qnu_NumCar_CN2.HeaderText = "qnu_NumCar_CN2"
        Me.qnu_NumCar_CN2.MinimumWidth = 6
        Me.qnu_NumCar_CN2.Name = "qnu_NumCar_CN2"
        Me.qnu_NumCar_CN2.Width = 125
        '
        'qnu_Coefi_BN1
        '
        Me.qnu_Coefi_BN1.DataPropertyName = "qnu_Coefi_BN1"
        Me.qnu_Coefi_BN1.HeaderText = "qnu_Coefi_BN1"
        Me.qnu_Coefi_BN1.MinimumWidth = 6
        Me.qnu_Coefi_BN1.Name = "qnu_Coefi_BN1"
        Me.qnu_Coefi_BN1.Width = 125
        '
        'qnu_Coefi_BN2
        '
        Me.qnu_Coefi_BN2.DataPropertyName = "qnu_Coefi_BN2"
        Me.qnu_Coefi_BN2.HeaderText = "qnu_Coefi_BN2"
        Me.qnu_Coefi_BN2.MinimumWidth = 6
        Me.qnu_Coefi_BN2.Name = "qnu_Coefi_BN2"
        Me.qnu_Coefi_BN2.Width = 125
        '
        'qnu_ResiRod_RK1
        '
        Me.qnu_ResiRod_RK1.DataPropertyName = "qnu_ResiRod_RK1"
        Me.qnu_ResiRod_RK1.HeaderText = "qnu_ResiRod_RK1"
        Me.qnu_ResiRod_RK1.MinimumWidth = 6
        Me.qnu_ResiRod_RK1.Name = "qnu_ResiRod_RK1"
        Me.qnu_ResiRod_RK1.Width = 125
        '
        'qnu_ResiRod_RK2
        '
        Me.qnu_ResiRod_RK2.DataPropertyName = "qnu_ResiRod_RK2"
        Me.qnu_ResiRod_RK2.HeaderText = "qnu_ResiRod_RK2"
        Me.qnu_ResiRod_RK2.MinimumWidth = 6
        Me.qnu_ResiRod_RK2.Name = "qnu_ResiRod_RK2"
        Me.qnu_ResiRod_RK2.Width = 125
        '
        'qnu_PariRod_Mk
        '
        Me.qnu_PariRod_Mk.DataPropertyName = "qnu_PariRod_Mk"
        Me.qnu_PariRod_Mk.HeaderText = "qnu_PariRod_Mk"
        Me.qnu_PariRod_Mk.MinimumWidth = 6
        Me.qnu_PariRod_Mk.Name = "qnu_PariRod_Mk"
        Me.qnu_PariRod_Mk.Width = 125
        '
        'qnu_Deslizam_D
        '
        Me.qnu_Deslizam_D.DataPropertyName = "qnu_Deslizam_D"
        Me.qnu_Deslizam_D.HeaderText = "qnu_Deslizam_D"
        Me.qnu_Deslizam_D.MinimumWidth = 6
        Me.qnu_Deslizam_D.Name = "qnu_Deslizam_D"
        Me.qnu_Deslizam_D.Width = 125
        '
        'qnu_CoefTrac_mut
        '
        Me.qnu_CoefTrac_mut.DataPropertyName = "qnu_CoefTrac_mut"
        Me.qnu_CoefTrac_mut.HeaderText = "qnu_CoefTrac_mut"
        Me.qnu_CoefTrac_mut.MinimumWidth = 6
        Me.qnu_CoefTrac_mut.Name = "qnu_CoefTrac_mut"
        Me.qnu_CoefTrac_mut.Width = 125
        '
        'qnu_CoefTrac_mun
        '
        Me.qnu_CoefTrac_mun.DataPropertyName = "qnu_CoefTrac_mun"
        Me.qnu_CoefTrac_mun.HeaderText = "qnu_CoefTrac_mun"
        Me.qnu_CoefTrac_mun.MinimumWidth = 6
        Me.qnu_CoefTrac_mun.Name = "qnu_CoefTrac_mun"
        Me.qnu_CoefTrac_mun.Width = 125
        '
        'qnu_Deslizam_D2
        '
        Me.qnu_Deslizam_D2.DataPropertyName = "qnu_Deslizam_D2"
        Me.qnu_Deslizam_D2.HeaderText = "qnu_Deslizam_D2"
        Me.qnu_Deslizam_D2.MinimumWidth = 6
        Me.qnu_Deslizam_D2.Name = "qnu_Deslizam_D2"
        Me.qnu_Deslizam_D2.Width = 125
        '
        'qnu_FuerTan_Ft
        '
        Me.qnu_FuerTan_Ft.DataPropertyName = "qnu_FuerTan_Ft"
        Me.qnu_FuerTan_Ft.HeaderText = "qnu_FuerTan_Ft"
        Me.qnu_FuerTan_Ft.MinimumWidth = 6
        Me.qnu_FuerTan_Ft.Name = "qnu_FuerTan_Ft"
        Me.qnu_FuerTan_Ft.Width = 125
        '
        'qnu_ReaVeSu_R1y
        '
        Me.qnu_ReaVeSu_R1y.DataPropertyName = "qnu_ReaVeSu_R1y"
        Me.qnu_ReaVeSu_R1y.HeaderText = "qnu_ReaVeSu_R1y"
        Me.qnu_ReaVeSu_R1y.MinimumWidth = 6
        Me.qnu_ReaVeSu_R1y.Name = "qnu_ReaVeSu_R1y"
        Me.qnu_ReaVeSu_R1y.Width = 125
        '
        'qnu_ReaVeSu_R2y
        '
        Me.qnu_ReaVeSu_R2y.DataPropertyName = "qnu_ReaVeSu_R2y"
        Me.qnu_ReaVeSu_R2y.HeaderText = "qnu_ReaVeSu_R2y"
        Me.qnu_ReaVeSu_R2y.MinimumWidth = 6
        Me.qnu_ReaVeSu_R2y.Name = "qnu_ReaVeSu_R2y"
        Me.qnu_ReaVeSu_R2y.Width = 125
        '
        'qnu_Version
        '
        Me.qnu_Version.DataPropertyName = "qnu_Version"
        Me.qnu_Version.HeaderText = "qnu_Version"
        Me.qnu_Version.MinimumWidth = 6
        Me.qnu_Version.Name = "qnu_Version"
        Me.qnu_Version.Width = 125
        '
        'PrediccionesBindingSource1
        '
        Me.PrediccionesBindingSource1.DataMember = "Predicciones"
        Me.PrediccionesBindingSource1.DataSource = Me.DBTraccion_con_DatosDataSet8
        '
        'DBTraccion_con_DatosDataSet8
        '
        Me.DBTraccion_con_DatosDataSet8.DataSetName = "DBTraccion_con_DatosDataSet8"
        Me.DBTraccion_con_DatosDataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtRefNeuDel
        '
        Me.txtRefNeuDel.Location = New System.Drawing.Point(451, 66)
        Me.txtRefNeuDel.Name = "txtRefNeuDel"
        Me.txtRefNeuDel.Size = New System.Drawing.Size(124, 22)
        Me.txtRefNeuDel.TabIndex = 14
        '
        'lblRefNeuDel
        '
        Me.lblRefNeuDel.AutoSize = True
        Me.lblRefNeuDel.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefNeuDel.ForeColor = System.Drawing.Color.Green
        Me.lblRefNeuDel.Location = New System.Drawing.Point(339, 63)
        Me.lblRefNeuDel.Name = "lblRefNeuDel"
        Me.lblRefNeuDel.Size = New System.Drawing.Size(106, 29)
        Me.lblRefNeuDel.TabIndex = 13
        Me.lblRefNeuDel.Text = "Ref. Neu.Del."
        '
        'cmdModif
        '
        Me.cmdModif.Location = New System.Drawing.Point(682, 284)
        Me.cmdModif.Name = "cmdModif"
        Me.cmdModif.Size = New System.Drawing.Size(86, 28)
        Me.cmdModif.TabIndex = 12
        Me.cmdModif.Text = "&Modificar"
        Me.cmdModif.UseVisualStyleBackColor = True
        '
        'txtRefNeuTra
        '
        Me.txtRefNeuTra.Location = New System.Drawing.Point(180, 66)
        Me.txtRefNeuTra.Name = "txtRefNeuTra"
        Me.txtRefNeuTra.Size = New System.Drawing.Size(124, 22)
        Me.txtRefNeuTra.TabIndex = 12
        '
        'cmdCopiar
        '
        Me.cmdCopiar.Location = New System.Drawing.Point(682, 239)
        Me.cmdCopiar.Name = "cmdCopiar"
        Me.cmdCopiar.Size = New System.Drawing.Size(86, 28)
        Me.cmdCopiar.TabIndex = 11
        Me.cmdCopiar.Text = "&Copiar"
        Me.cmdCopiar.UseVisualStyleBackColor = True
        '
        'lblRefNeuTra
        '
        Me.lblRefNeuTra.AutoSize = True
        Me.lblRefNeuTra.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefNeuTra.ForeColor = System.Drawing.Color.Green
        Me.lblRefNeuTra.Location = New System.Drawing.Point(48, 63)
        Me.lblRefNeuTra.Name = "lblRefNeuTra"
        Me.lblRefNeuTra.Size = New System.Drawing.Size(107, 29)
        Me.lblRefNeuTra.TabIndex = 11
        Me.lblRefNeuTra.Text = "Ref. Neu.Tra."
        '
        'cmdConsul
        '
        Me.cmdConsul.Location = New System.Drawing.Point(682, 194)
        Me.cmdConsul.Name = "cmdConsul"
        Me.cmdConsul.Size = New System.Drawing.Size(86, 28)
        Me.cmdConsul.TabIndex = 10
        Me.cmdConsul.Text = "&Consultar"
        Me.cmdConsul.UseVisualStyleBackColor = True
        '
        'cmdLimpiar
        '
        Me.cmdLimpiar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdLimpiar.FlatAppearance.BorderSize = 2
        Me.cmdLimpiar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdLimpiar.Image = My.Resources.Resources.Borrar
        Me.cmdLimpiar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdLimpiar.Location = New System.Drawing.Point(681, 33)
        Me.cmdLimpiar.Name = "cmdLimpiar"
        Me.cmdLimpiar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdLimpiar.Size = New System.Drawing.Size(68, 55)
        Me.cmdLimpiar.TabIndex = 10
        Me.cmdLimpiar.Text = "&Limpiar"
        Me.cmdLimpiar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdLimpiar.UseVisualStyleBackColor = True
        '
        'cmdBuscar
        '
        Me.cmdBuscar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdBuscar.FlatAppearance.BorderSize = 2
        Me.cmdBuscar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdBuscar.Image = My.Resources.Resources.lupa
        Me.cmdBuscar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdBuscar.Location = New System.Drawing.Point(597, 33)
        Me.cmdBuscar.Name = "cmdBuscar"
        Me.cmdBuscar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdBuscar.Size = New System.Drawing.Size(67, 55)
        Me.cmdBuscar.TabIndex = 9
        Me.cmdBuscar.Text = "&Buscar"
        Me.cmdBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdBuscar.UseVisualStyleBackColor = True
        '
        'txtRefTractor
        '
        Me.txtRefTractor.Location = New System.Drawing.Point(452, 33)
        Me.txtRefTractor.Name = "txtRefTractor"
        Me.txtRefTractor.Size = New System.Drawing.Size(124, 22)
        Me.txtRefTractor.TabIndex = 3
        '
        'lblRefTrac
        '
        Me.lblRefTrac.AutoSize = True
        Me.lblRefTrac.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefTrac.ForeColor = System.Drawing.Color.Green
        Me.lblRefTrac.Location = New System.Drawing.Point(339, 30)
        Me.lblRefTrac.Name = "lblRefTrac"
        Me.lblRefTrac.Size = New System.Drawing.Size(100, 29)
        Me.lblRefTrac.TabIndex = 2
        Me.lblRefTrac.Text = "Ref. Tractor"
        '
        'lblReferencia
        '
        Me.lblReferencia.AutoSize = True
        Me.lblReferencia.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferencia.ForeColor = System.Drawing.Color.Green
        Me.lblReferencia.Location = New System.Drawing.Point(48, 30)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(121, 29)
        Me.lblReferencia.TabIndex = 0
        Me.lblReferencia.Text = "Ref. Predicción"
        '
        'txtReferencia
        '
        Me.txtReferencia.Location = New System.Drawing.Point(180, 33)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(124, 22)
        Me.txtReferencia.TabIndex = 1
        '
        'PrediccionesBindingSource
        '
        Me.PrediccionesBindingSource.DataMember = "Predicciones"
        Me.PrediccionesBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet5
        '
        'DBTraccion_con_DatosDataSet5
        '
        Me.DBTraccion_con_DatosDataSet5.DataSetName = "DBTraccion_con_DatosDataSet5"
        Me.DBTraccion_con_DatosDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NeumatiDelBindingSource
        '
        Me.NeumatiDelBindingSource.DataMember = "NeumatiDel"
        Me.NeumatiDelBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet3
        '
        'DBTraccion_con_DatosDataSet3
        '
        Me.DBTraccion_con_DatosDataSet3.DataSetName = "DBTraccion_con_DatosDataSet3"
        Me.DBTraccion_con_DatosDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TractoresBindingSource
        '
        Me.TractoresBindingSource.DataMember = "Tractores"
        Me.TractoresBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet
        '
        'NeumatiDelTableAdapter
        '
        Me.NeumatiDelTableAdapter.ClearBeforeFill = True
        '
        'NeumatiTraTableAdapter
        '
        Me.NeumatiTraTableAdapter.ClearBeforeFill = True
        '
        'DBTraccion_con_DatosDataSet1
        '
        Me.DBTraccion_con_DatosDataSet1.DataSetName = "DBTraccion_con_DatosDataSet1"
        Me.DBTraccion_con_DatosDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DBTraccionconDatosDataSet1BindingSource
        '
        Me.DBTraccionconDatosDataSet1BindingSource.DataSource = Me.DBTraccion_con_DatosDataSet1
        Me.DBTraccionconDatosDataSet1BindingSource.Position = 0
        '
        'DBTraccion_con_DatosDataSet2
        '
        Me.DBTraccion_con_DatosDataSet2.DataSetName = "DBTraccion_con_DatosDataSet2"
        Me.DBTraccion_con_DatosDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NeumatiTraBindingSource
        '
        Me.NeumatiTraBindingSource.DataMember = "NeumatiTra"
        Me.NeumatiTraBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet2
        '
        'PrediccionesTableAdapter
        '
        Me.PrediccionesTableAdapter.ClearBeforeFill = True
        '
        'PrediccionesTableAdapter1
        '
        Me.PrediccionesTableAdapter1.ClearBeforeFill = True
        '
        'frmListPredic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 747)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.grbCabecera)
        Me.Controls.Add(Me.grbPrincipal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListPredic"
        Me.Text = "Predicciones"
        Me.grbCabecera.ResumeLayout(False)
        Me.grbCabecera.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbTORDATRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPrincipal.ResumeLayout(False)
        Me.grbPrincipal.PerformLayout()
        CType(Me.grdPrediccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrediccionesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrediccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeumatiDelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccionconDatosDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeumatiTraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmdSalir As Button
    Friend WithEvents cmdExcel As Button
    Friend WithEvents cmdEliminar As Button
    Friend WithEvents cmdAñadir As Button
    Friend WithEvents grbCabecera As GroupBox
    Friend WithEvents lblTitulo As Label
    Friend WithEvents lblPrograma As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents pcbTORDATRA As PictureBox
    Friend WithEvents DBTraccion_con_DatosDataSet As DBTraccion_con_DatosDataSet
    Friend WithEvents TractoresTableAdapter As DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter
    Friend WithEvents grbPrincipal As GroupBox
    Friend WithEvents grdPrediccion As DataGridView
    Friend WithEvents NeumatiDelBindingSource As BindingSource
    Friend WithEvents DBTraccion_con_DatosDataSet3 As DBTraccion_con_DatosDataSet3
    Friend WithEvents cmdModif As Button
    Friend WithEvents cmdCopiar As Button
    Friend WithEvents cmdConsul As Button
    Friend WithEvents txtRefCondi As TextBox
    Friend WithEvents lblRefCND As Label
    Friend WithEvents txtRefNeuDel As TextBox
    Friend WithEvents lblRefNeuDel As Label
    Friend WithEvents txtRefNeuTra As TextBox
    Friend WithEvents lblRefNeuTra As Label
    Friend WithEvents cmdLimpiar As Button
    Friend WithEvents cmdBuscar As Button
    Friend WithEvents txtRefTractor As TextBox
    Friend WithEvents lblRefTrac As Label
    Friend WithEvents txtReferencia As TextBox
    Friend WithEvents lblReferencia As Label
    Friend WithEvents TractoresBindingSource As BindingSource
    Friend WithEvents NeumatiDelTableAdapter As DBTraccion_con_DatosDataSet3TableAdapters.NeumatiDelTableAdapter
    Friend WithEvents NeumatiTraTableAdapter As DBTraccion_con_DatosDataSet2TableAdapters.NeumatiTraTableAdapter
    Friend WithEvents DBTraccion_con_DatosDataSet1 As DBTraccion_con_DatosDataSet1
    Friend WithEvents DBTraccionconDatosDataSet1BindingSource As BindingSource
    Friend WithEvents DBTraccion_con_DatosDataSet2 As DBTraccion_con_DatosDataSet2
    Friend WithEvents NeumatiTraBindingSource As BindingSource
    Friend WithEvents DBTraccion_con_DatosDataSet5 As DBTraccion_con_DatosDataSet5
    Friend WithEvents PrediccionesBindingSource As BindingSource
    Friend WithEvents PrediccionesTableAdapter As DBTraccion_con_DatosDataSet5TableAdapters.PrediccionesTableAdapter
    Friend WithEvents DBTraccion_con_DatosDataSet8 As DBTraccion_con_DatosDataSet8
    Friend WithEvents PrediccionesBindingSource1 As BindingSource
    Friend WithEvents PrediccionesTableAdapter1 As DBTraccion_con_DatosDataSet8TableAdapters.PrediccionesTableAdapter
    Friend WithEvents CodreferenciaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents cod_RefTrac As DataGridViewTextBoxColumn
    Friend WithEvents cod_RefNeuTra As DataGridViewTextBoxColumn
    Friend WithEvents cod_RefNeuDel As DataGridViewTextBoxColumn
    Friend WithEvents cod_RefCondi As DataGridViewTextBoxColumn
    Friend WithEvents xti_TipTeoria As DataGridViewTextBoxColumn
    Friend WithEvents xti_TipTracc As DataGridViewTextBoxColumn
    Friend WithEvents qnu_NumCar_CN1 As DataGridViewTextBoxColumn
    Friend WithEvents qnu_NumCar_CN2 As DataGridViewTextBoxColumn
    Friend WithEvents qnu_Coefi_BN1 As DataGridViewTextBoxColumn
    Friend WithEvents qnu_Coefi_BN2 As DataGridViewTextBoxColumn
    Friend WithEvents qnu_ResiRod_RK1 As DataGridViewTextBoxColumn
    Friend WithEvents qnu_ResiRod_RK2 As DataGridViewTextBoxColumn
    Friend WithEvents qnu_PariRod_Mk As DataGridViewTextBoxColumn
    Friend WithEvents qnu_Deslizam_D As DataGridViewTextBoxColumn
    Friend WithEvents qnu_CoefTrac_mut As DataGridViewTextBoxColumn
    Friend WithEvents qnu_CoefTrac_mun As DataGridViewTextBoxColumn
    Friend WithEvents qnu_Deslizam_D2 As DataGridViewTextBoxColumn
    Friend WithEvents qnu_FuerTan_Ft As DataGridViewTextBoxColumn
    Friend WithEvents qnu_ReaVeSu_R1y As DataGridViewTextBoxColumn
    Friend WithEvents qnu_ReaVeSu_R2y As DataGridViewTextBoxColumn
    Friend WithEvents qnu_Version As DataGridViewTextBoxColumn
End Class
