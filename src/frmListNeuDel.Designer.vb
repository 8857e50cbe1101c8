<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmListNeuDel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListNeuDel))
        Me.txtMarca = New System.Windows.Forms.TextBox()
        Me.DBTraccion_con_DatosDataSet1 = New TRACTOR_PT.DBTraccion_con_DatosDataSet1()
        Me.cmdModif = New System.Windows.Forms.Button()
        Me.cmdCopiar = New System.Windows.Forms.Button()
        Me.cmdConsul = New System.Windows.Forms.Button()
        Me.DBTraccionconDatosDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdNeumaDel = New System.Windows.Forms.DataGridView()
        Me.CodreferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodtipoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodmarcaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodmodeloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuanchobalonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnudiameLlantaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnupulgadasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnudiameSinCarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuPresInflaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuradioEstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuradioRodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuPesoMaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtdescripcionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NeumatiDelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet3 = New TRACTOR_PT.DBTraccion_con_DatosDataSet3()
        Me.NeumatiTraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet2 = New TRACTOR_PT.DBTraccion_con_DatosDataSet2()
        Me.NeumatiTraTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet2TableAdapters.NeumatiTraTableAdapter()
        Me.lblMarca = New System.Windows.Forms.Label()
        Me.cmdEliminar = New System.Windows.Forms.Button()
        Me.cmdExcel = New System.Windows.Forms.Button()
        Me.cmdAñadir = New System.Windows.Forms.Button()
        Me.grbCabecera = New System.Windows.Forms.GroupBox()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblPrograma = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pcbTORDATRA = New System.Windows.Forms.PictureBox()
        Me.DBTraccion_con_DatosDataSet = New TRACTOR_PT.DBTraccion_con_DatosDataSet()
        Me.TractoresTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter()
        Me.cmdSalir = New System.Windows.Forms.Button()
        Me.TractoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtModelo = New System.Windows.Forms.TextBox()
        Me.lblModelo = New System.Windows.Forms.Label()
        Me.cmdLimpiar = New System.Windows.Forms.Button()
        Me.cmdBuscar = New System.Windows.Forms.Button()
        Me.txtTipo = New System.Windows.Forms.TextBox()
        Me.lblTipo = New System.Windows.Forms.Label()
        Me.txtReferencia = New System.Windows.Forms.TextBox()
        Me.lblReferencia = New System.Windows.Forms.Label()
        Me.grbPrincipal = New System.Windows.Forms.GroupBox()
        Me.NeumatiDelTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet3TableAdapters.NeumatiDelTableAdapter()
        CType(Me.DBTraccion_con_DatosDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccionconDatosDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdNeumaDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeumatiDelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeumatiTraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbCabecera.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbTORDATRA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPrincipal.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMarca
        '
        Me.txtMarca.Location = New System.Drawing.Point(159, 79)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(124, 22)
        Me.txtMarca.TabIndex = 12
        '
        'DBTraccion_con_DatosDataSet1
        '
        Me.DBTraccion_con_DatosDataSet1.DataSetName = "DBTraccion_con_DatosDataSet1"
        Me.DBTraccion_con_DatosDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdModif
        '
        Me.cmdModif.Location = New System.Drawing.Point(682, 275)
        Me.cmdModif.Name = "cmdModif"
        Me.cmdModif.Size = New System.Drawing.Size(86, 28)
        Me.cmdModif.TabIndex = 12
        Me.cmdModif.Text = "&Modificar"
        Me.cmdModif.UseVisualStyleBackColor = True
        '
        'cmdCopiar
        '
        Me.cmdCopiar.Location = New System.Drawing.Point(682, 230)
        Me.cmdCopiar.Name = "cmdCopiar"
        Me.cmdCopiar.Size = New System.Drawing.Size(86, 28)
        Me.cmdCopiar.TabIndex = 11
        Me.cmdCopiar.Text = "&Copiar"
        Me.cmdCopiar.UseVisualStyleBackColor = True
        '
        'cmdConsul
        '
        Me.cmdConsul.Location = New System.Drawing.Point(682, 185)
        Me.cmdConsul.Name = "cmdConsul"
        Me.cmdConsul.Size = New System.Drawing.Size(86, 28)
        Me.cmdConsul.TabIndex = 10
        Me.cmdConsul.Text = "&Consultar"
        Me.cmdConsul.UseVisualStyleBackColor = True
        '
        'DBTraccionconDatosDataSet1BindingSource
        '
        Me.DBTraccionconDatosDataSet1BindingSource.DataSource = Me.DBTraccion_con_DatosDataSet1
        Me.DBTraccionconDatosDataSet1BindingSource.Position = 0
        '
        'grdNeumaDel
        '
        Me.grdNeumaDel.AutoGenerateColumns = False
        Me.grdNeumaDel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdNeumaDel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodreferenciaDataGridViewTextBoxColumn, Me.CodtipoDataGridViewTextBoxColumn, Me.CodmarcaDataGridViewTextBoxColumn, Me.CodmodeloDataGridViewTextBoxColumn, Me.QnuanchobalonDataGridViewTextBoxColumn, Me.QnudiameLlantaDataGridViewTextBoxColumn, Me.QnupulgadasDataGridViewTextBoxColumn, Me.QnudiameSinCarDataGridViewTextBoxColumn, Me.QnuPresInflaDataGridViewTextBoxColumn, Me.QnuradioEstDataGridViewTextBoxColumn, Me.QnuradioRodDataGridViewTextBoxColumn, Me.QnuPesoMaxDataGridViewTextBoxColumn, Me.TxtdescripcionDataGridViewTextBoxColumn})
        Me.grdNeumaDel.DataSource = Me.NeumatiDelBindingSource
        Me.grdNeumaDel.Location = New System.Drawing.Point(25, 126)
        Me.grdNeumaDel.Name = "grdNeumaDel"
        Me.grdNeumaDel.RowHeadersWidth = 51
        Me.grdNeumaDel.RowTemplate.Height = 24
        Me.grdNeumaDel.Size = New System.Drawing.Size(644, 288)
        Me.grdNeumaDel.TabIndex = 15
        '
        'CodreferenciaDataGridViewTextBoxColumn
        '
        Me.CodreferenciaDataGridViewTextBoxColumn.DataPropertyName = "cod_referencia"
        Me.CodreferenciaDataGridViewTextBoxColumn.HeaderText = "cod_referencia"
        Me.CodreferenciaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CodreferenciaDataGridViewTextBoxColumn.Name = "CodreferenciaDataGridViewTextBoxColumn"
        Me.CodreferenciaDataGridViewTextBoxColumn.Width = 125
        '
        'CodtipoDataGridViewTextBoxColumn
        '
        Me.CodtipoDataGridViewTextBoxColumn.DataPropertyName = "cod_tipo"
        Me.CodtipoDataGridViewTextBoxColumn.HeaderText = "cod_tipo"
        Me.CodtipoDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CodtipoDataGridViewTextBoxColumn.Name = "CodtipoDataGridViewTextBoxColumn"
        Me.CodtipoDataGridViewTextBoxColumn.Width = 125
        '
        'CodmarcaDataGridViewTextBoxColumn
        '
        Me.CodmarcaDataGridViewTextBoxColumn.DataPropertyName = "cod_marca"
        Me.CodmarcaDataGridViewTextBoxColumn.HeaderText = "cod_marca"
        Me.CodmarcaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CodmarcaDataGridViewTextBoxColumn.Name = "CodmarcaDataGridViewTextBoxColumn"
        Me.CodmarcaDataGridViewTextBoxColumn.Width = 125
        '
        'CodmodeloDataGridViewTextBoxColumn
        '
        Me.CodmodeloDataGridViewTextBoxColumn.DataPropertyName = "cod_modelo"
        Me.CodmodeloDataGridViewTextBoxColumn.HeaderText = "cod_modelo"
        Me.CodmodeloDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CodmodeloDataGridViewTextBoxColumn.Name = "CodmodeloDataGridViewTextBoxColumn"
        Me.CodmodeloDataGridViewTextBoxColumn.Width = 125
        '
        'QnuanchobalonDataGridViewTextBoxColumn
        '
        Me.QnuanchobalonDataGridViewTextBoxColumn.DataPropertyName = "qnu_anchobalon"
        Me.QnuanchobalonDataGridViewTextBoxColumn.HeaderText = "qnu_anchobalon"
        Me.QnuanchobalonDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuanchobalonDataGridViewTextBoxColumn.Name = "QnuanchobalonDataGridViewTextBoxColumn"
        Me.QnuanchobalonDataGridViewTextBoxColumn.Width = 125
        '
        'QnudiameLlantaDataGridViewTextBoxColumn
        '
        Me.QnudiameLlantaDataGridViewTextBoxColumn.DataPropertyName = "qnu_diameLlanta"
        Me.QnudiameLlantaDataGridViewTextBoxColumn.HeaderText = "qnu_diameLlanta"
        Me.QnudiameLlantaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnudiameLlantaDataGridViewTextBoxColumn.Name = "QnudiameLlantaDataGridViewTextBoxColumn"
        Me.QnudiameLlantaDataGridViewTextBoxColumn.Width = 125
        '
        'QnupulgadasDataGridViewTextBoxColumn
        '
        Me.QnupulgadasDataGridViewTextBoxColumn.DataPropertyName = "qnu_pulgadas"
        Me.QnupulgadasDataGridViewTextBoxColumn.HeaderText = "qnu_pulgadas"
        Me.QnupulgadasDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnupulgadasDataGridViewTextBoxColumn.Name = "QnupulgadasDataGridViewTextBoxColumn"
        Me.QnupulgadasDataGridViewTextBoxColumn.Width = 125
        '
        'QnudiameSinCarDataGridViewTextBoxColumn
        '
        Me.QnudiameSinCarDataGridViewTextBoxColumn.DataPropertyName = "qnu_diameSinCar"
        Me.QnudiameSinCarDataGridViewTextBoxColumn.HeaderText = "qnu_diameSinCar"
        Me.QnudiameSinCarDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnudiameSinCarDataGridViewTextBoxColumn.Name = "QnudiameSinCarDataGridViewTextBoxColumn"
        Me.QnudiameSinCarDataGridViewTextBoxColumn.Width = 125
        '
        'QnuPresInflaDataGridViewTextBoxColumn
        '
        Me.QnuPresInflaDataGridViewTextBoxColumn.DataPropertyName = "qnu_PresInfla"
        Me.QnuPresInflaDataGridViewTextBoxColumn.HeaderText = "qnu_PresInfla"
        Me.QnuPresInflaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuPresInflaDataGridViewTextBoxColumn.Name = "QnuPresInflaDataGridViewTextBoxColumn"
        Me.QnuPresInflaDataGridViewTextBoxColumn.Width = 125
        '
        'QnuradioEstDataGridViewTextBoxColumn
        '
        Me.QnuradioEstDataGridViewTextBoxColumn.DataPropertyName = "qnu_radioEst"
        Me.QnuradioEstDataGridViewTextBoxColumn.HeaderText = "qnu_radioEst"
        Me.QnuradioEstDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuradioEstDataGridViewTextBoxColumn.Name = "QnuradioEstDataGridViewTextBoxColumn"
        Me.QnuradioEstDataGridViewTextBoxColumn.Width = 125
        '
        'QnuradioRodDataGridViewTextBoxColumn
        '
        Me.QnuradioRodDataGridViewTextBoxColumn.DataPropertyName = "qnu_radioRod"
        Me.QnuradioRodDataGridViewTextBoxColumn.HeaderText = "qnu_radioRod"
        Me.QnuradioRodDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuradioRodDataGridViewTextBoxColumn.Name = "QnuradioRodDataGridViewTextBoxColumn"
        Me.QnuradioRodDataGridViewTextBoxColumn.Width = 125
        '
        'QnuPesoMaxDataGridViewTextBoxColumn
        '
        Me.QnuPesoMaxDataGridViewTextBoxColumn.DataPropertyName = "qnu_PesoMax"
        Me.QnuPesoMaxDataGridViewTextBoxColumn.HeaderText = "qnu_PesoMax"
        Me.QnuPesoMaxDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuPesoMaxDataGridViewTextBoxColumn.Name = "QnuPesoMaxDataGridViewTextBoxColumn"
        Me.QnuPesoMaxDataGridViewTextBoxColumn.Width = 125
        '
        'TxtdescripcionDataGridViewTextBoxColumn
        '
        Me.TxtdescripcionDataGridViewTextBoxColumn.DataPropertyName = "txt_descripcion"
        Me.TxtdescripcionDataGridViewTextBoxColumn.HeaderText = "txt_descripcion"
        Me.TxtdescripcionDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.TxtdescripcionDataGridViewTextBoxColumn.Name = "TxtdescripcionDataGridViewTextBoxColumn"
        Me.TxtdescripcionDataGridViewTextBoxColumn.Width = 125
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
        'NeumatiTraBindingSource
        '
        Me.NeumatiTraBindingSource.DataMember = "NeumatiTra"
        Me.NeumatiTraBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet2
        '
        'DBTraccion_con_DatosDataSet2
        '
        Me.DBTraccion_con_DatosDataSet2.DataSetName = "DBTraccion_con_DatosDataSet2"
        Me.DBTraccion_con_DatosDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NeumatiTraTableAdapter
        '
        Me.NeumatiTraTableAdapter.ClearBeforeFill = True
        '
        'lblMarca
        '
        Me.lblMarca.AutoSize = True
        Me.lblMarca.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarca.ForeColor = System.Drawing.Color.Green
        Me.lblMarca.Location = New System.Drawing.Point(50, 72)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Size = New System.Drawing.Size(58, 29)
        Me.lblMarca.TabIndex = 11
        Me.lblMarca.Text = "Marca"
        '
        'cmdEliminar
        '
        Me.cmdEliminar.Location = New System.Drawing.Point(682, 320)
        Me.cmdEliminar.Name = "cmdEliminar"
        Me.cmdEliminar.Size = New System.Drawing.Size(86, 28)
        Me.cmdEliminar.TabIndex = 13
        Me.cmdEliminar.Text = "&Eliminar"
        Me.cmdEliminar.UseVisualStyleBackColor = True
        '
        'cmdExcel
        '
        Me.cmdExcel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdExcel.FlatAppearance.BorderSize = 2
        Me.cmdExcel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdExcel.Image = Global.TRACTOR_PT.My.Resources.Resources.excel
        Me.cmdExcel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdExcel.Location = New System.Drawing.Point(682, 357)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdExcel.Size = New System.Drawing.Size(86, 45)
        Me.cmdExcel.TabIndex = 14
        Me.cmdExcel.Text = "&Excel"
        Me.cmdExcel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdAñadir
        '
        Me.cmdAñadir.Location = New System.Drawing.Point(682, 140)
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
        Me.grbCabecera.Location = New System.Drawing.Point(77, 36)
        Me.grbCabecera.Name = "grbCabecera"
        Me.grbCabecera.Size = New System.Drawing.Size(809, 90)
        Me.grbCabecera.TabIndex = 13
        Me.grbCabecera.TabStop = False
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(406, 36)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(286, 18)
        Me.lblTitulo.TabIndex = 3
        Me.lblTitulo.Text = "Inventario de Neumáticos Delanteros"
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
        'cmdSalir
        '
        Me.cmdSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSalir.Image = Global.TRACTOR_PT.My.Resources.Resources.Aceptar
        Me.cmdSalir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSalir.Location = New System.Drawing.Point(83, 580)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdSalir.Size = New System.Drawing.Size(110, 32)
        Me.cmdSalir.TabIndex = 14
        Me.cmdSalir.Text = "&Salir"
        Me.cmdSalir.UseVisualStyleBackColor = True
        '
        'TractoresBindingSource
        '
        Me.TractoresBindingSource.DataMember = "Tractores"
        Me.TractoresBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet
        '
        'txtModelo
        '
        Me.txtModelo.Location = New System.Drawing.Point(419, 82)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(124, 22)
        Me.txtModelo.TabIndex = 14
        '
        'lblModelo
        '
        Me.lblModelo.AutoSize = True
        Me.lblModelo.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelo.ForeColor = System.Drawing.Color.Green
        Me.lblModelo.Location = New System.Drawing.Point(318, 75)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Size = New System.Drawing.Size(66, 29)
        Me.lblModelo.TabIndex = 13
        Me.lblModelo.Text = "Modelo"
        '
        'cmdLimpiar
        '
        Me.cmdLimpiar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdLimpiar.FlatAppearance.BorderSize = 2
        Me.cmdLimpiar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdLimpiar.Image = Global.TRACTOR_PT.My.Resources.Resources.Borrar
        Me.cmdLimpiar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdLimpiar.Location = New System.Drawing.Point(660, 36)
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
        Me.cmdBuscar.Image = Global.TRACTOR_PT.My.Resources.Resources.lupa
        Me.cmdBuscar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdBuscar.Location = New System.Drawing.Point(576, 36)
        Me.cmdBuscar.Name = "cmdBuscar"
        Me.cmdBuscar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdBuscar.Size = New System.Drawing.Size(67, 55)
        Me.cmdBuscar.TabIndex = 9
        Me.cmdBuscar.Text = "&Buscar"
        Me.cmdBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdBuscar.UseVisualStyleBackColor = True
        '
        'txtTipo
        '
        Me.txtTipo.Location = New System.Drawing.Point(419, 33)
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.Size = New System.Drawing.Size(124, 22)
        Me.txtTipo.TabIndex = 3
        '
        'lblTipo
        '
        Me.lblTipo.AutoSize = True
        Me.lblTipo.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo.ForeColor = System.Drawing.Color.Green
        Me.lblTipo.Location = New System.Drawing.Point(318, 33)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(45, 29)
        Me.lblTipo.TabIndex = 2
        Me.lblTipo.Text = "Tipo"
        '
        'txtReferencia
        '
        Me.txtReferencia.Location = New System.Drawing.Point(159, 36)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(124, 22)
        Me.txtReferencia.TabIndex = 1
        '
        'lblReferencia
        '
        Me.lblReferencia.AutoSize = True
        Me.lblReferencia.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferencia.ForeColor = System.Drawing.Color.Green
        Me.lblReferencia.Location = New System.Drawing.Point(48, 33)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(89, 29)
        Me.lblReferencia.TabIndex = 0
        Me.lblReferencia.Text = "Referencia"
        '
        'grbPrincipal
        '
        Me.grbPrincipal.Controls.Add(Me.txtModelo)
        Me.grbPrincipal.Controls.Add(Me.grdNeumaDel)
        Me.grbPrincipal.Controls.Add(Me.lblModelo)
        Me.grbPrincipal.Controls.Add(Me.cmdExcel)
        Me.grbPrincipal.Controls.Add(Me.txtMarca)
        Me.grbPrincipal.Controls.Add(Me.cmdEliminar)
        Me.grbPrincipal.Controls.Add(Me.lblMarca)
        Me.grbPrincipal.Controls.Add(Me.cmdModif)
        Me.grbPrincipal.Controls.Add(Me.cmdLimpiar)
        Me.grbPrincipal.Controls.Add(Me.cmdCopiar)
        Me.grbPrincipal.Controls.Add(Me.cmdBuscar)
        Me.grbPrincipal.Controls.Add(Me.cmdConsul)
        Me.grbPrincipal.Controls.Add(Me.txtTipo)
        Me.grbPrincipal.Controls.Add(Me.cmdAñadir)
        Me.grbPrincipal.Controls.Add(Me.lblTipo)
        Me.grbPrincipal.Controls.Add(Me.txtReferencia)
        Me.grbPrincipal.Controls.Add(Me.lblReferencia)
        Me.grbPrincipal.Location = New System.Drawing.Point(83, 132)
        Me.grbPrincipal.Name = "grbPrincipal"
        Me.grbPrincipal.Size = New System.Drawing.Size(803, 428)
        Me.grbPrincipal.TabIndex = 15
        Me.grbPrincipal.TabStop = False
        '
        'NeumatiDelTableAdapter
        '
        Me.NeumatiDelTableAdapter.ClearBeforeFill = True
        '
        'frmListNeuDel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 738)
        Me.Controls.Add(Me.grbCabecera)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.grbPrincipal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListNeuDel"
        Me.Text = "Neumáticos Delanteros"
        CType(Me.DBTraccion_con_DatosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccionconDatosDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdNeumaDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeumatiDelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeumatiTraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbCabecera.ResumeLayout(False)
        Me.grbCabecera.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbTORDATRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPrincipal.ResumeLayout(False)
        Me.grbPrincipal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtMarca As TextBox
    Friend WithEvents DBTraccion_con_DatosDataSet1 As DBTraccion_con_DatosDataSet1
    Friend WithEvents cmdModif As Button
    Friend WithEvents cmdCopiar As Button
    Friend WithEvents cmdConsul As Button
    Friend WithEvents DBTraccionconDatosDataSet1BindingSource As BindingSource
    Friend WithEvents grdNeumaDel As DataGridView
    Friend WithEvents CodreferenciaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodtipoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodmarcaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodmodeloDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuanchobalonDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnudiameLlantaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnupulgadasDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnudiameSinCarDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuPresInflaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuradioEstDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuradioRodDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuPesoMaxDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TxtdescripcionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NeumatiTraBindingSource As BindingSource
    Friend WithEvents DBTraccion_con_DatosDataSet2 As DBTraccion_con_DatosDataSet2
    Friend WithEvents NeumatiTraTableAdapter As DBTraccion_con_DatosDataSet2TableAdapters.NeumatiTraTableAdapter
    Friend WithEvents lblMarca As Label
    Friend WithEvents cmdEliminar As Button
    Friend WithEvents cmdExcel As Button
    Friend WithEvents cmdAñadir As Button
    Friend WithEvents grbCabecera As GroupBox
    Friend WithEvents lblTitulo As Label
    Friend WithEvents lblPrograma As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents pcbTORDATRA As PictureBox
    Friend WithEvents DBTraccion_con_DatosDataSet As DBTraccion_con_DatosDataSet
    Friend WithEvents TractoresTableAdapter As DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter
    Friend WithEvents cmdSalir As Button
    Friend WithEvents TractoresBindingSource As BindingSource
    Friend WithEvents txtModelo As TextBox
    Friend WithEvents lblModelo As Label
    Friend WithEvents cmdLimpiar As Button
    Friend WithEvents cmdBuscar As Button
    Friend WithEvents txtTipo As TextBox
    Friend WithEvents lblTipo As Label
    Friend WithEvents txtReferencia As TextBox
    Friend WithEvents lblReferencia As Label
    Friend WithEvents grbPrincipal As GroupBox
    Friend WithEvents DBTraccion_con_DatosDataSet3 As DBTraccion_con_DatosDataSet3
    Friend WithEvents NeumatiDelBindingSource As BindingSource
    Friend WithEvents NeumatiDelTableAdapter As DBTraccion_con_DatosDataSet3TableAdapters.NeumatiDelTableAdapter
End Class
