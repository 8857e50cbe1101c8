<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListCondi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListCondi))
        Me.cmdSalir = New System.Windows.Forms.Button()
        Me.cmdExcel = New System.Windows.Forms.Button()
        Me.cmdEliminar = New System.Windows.Forms.Button()
        Me.cmdAñadir = New System.Windows.Forms.Button()
        Me.grbCabecera = New System.Windows.Forms.GroupBox()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblPrograma = New System.Windows.Forms.Label()
        Me.pcbTractor = New System.Windows.Forms.PictureBox()
        Me.pcbTORDATRA = New System.Windows.Forms.PictureBox()
        Me.DBTraccion_con_DatosDataSet = New TRACTOR_PT.DBTraccion_con_DatosDataSet()
        Me.TractoresTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter()
        Me.grbPrincipal = New System.Windows.Forms.GroupBox()
        Me.cmdLimpiar = New System.Windows.Forms.Button()
        Me.grdCondiciones = New System.Windows.Forms.DataGridView()
        Me.CodreferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuIndConoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuTracHorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtdescripcionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CondicionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet4 = New TRACTOR_PT.DBTraccion_con_DatosDataSet4()
        Me.cmdBuscar = New System.Windows.Forms.Button()
        Me.txtReferencia = New System.Windows.Forms.TextBox()
        Me.lblReferencia = New System.Windows.Forms.Label()
        Me.cmdModif = New System.Windows.Forms.Button()
        Me.cmdCopiar = New System.Windows.Forms.Button()
        Me.cmdConsul = New System.Windows.Forms.Button()
        Me.NeumatiDelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet3 = New TRACTOR_PT.DBTraccion_con_DatosDataSet3()
        Me.TractoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NeumatiDelTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet3TableAdapters.NeumatiDelTableAdapter()
        Me.NeumatiTraTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet2TableAdapters.NeumatiTraTableAdapter()
        Me.DBTraccion_con_DatosDataSet1 = New TRACTOR_PT.DBTraccion_con_DatosDataSet1()
        Me.DBTraccionconDatosDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet2 = New TRACTOR_PT.DBTraccion_con_DatosDataSet2()
        Me.NeumatiTraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CondicionesTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSet4TableAdapters.CondicionesTableAdapter()
        Me.grbCabecera.SuspendLayout()
        CType(Me.pcbTractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbTORDATRA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPrincipal.SuspendLayout()
        CType(Me.grdCondiciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CondicionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cmdSalir.Image = Global.TRACTOR_PT.My.Resources.Resources.Aceptar
        Me.cmdSalir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSalir.Location = New System.Drawing.Point(48, 582)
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
        Me.cmdExcel.Image = Global.TRACTOR_PT.My.Resources.Resources.excel
        Me.cmdExcel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdExcel.Location = New System.Drawing.Point(682, 357)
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
        Me.cmdEliminar.Location = New System.Drawing.Point(682, 320)
        Me.cmdEliminar.Name = "cmdEliminar"
        Me.cmdEliminar.Size = New System.Drawing.Size(86, 28)
        Me.cmdEliminar.TabIndex = 13
        Me.cmdEliminar.Text = "&Eliminar"
        Me.cmdEliminar.UseVisualStyleBackColor = True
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
        Me.grbCabecera.Controls.Add(Me.pcbTractor)
        Me.grbCabecera.Controls.Add(Me.pcbTORDATRA)
        Me.grbCabecera.Location = New System.Drawing.Point(42, 38)
        Me.grbCabecera.Name = "grbCabecera"
        Me.grbCabecera.Size = New System.Drawing.Size(809, 90)
        Me.grbCabecera.TabIndex = 16
        Me.grbCabecera.TabStop = False
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(472, 36)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(203, 18)
        Me.lblTitulo.TabIndex = 3
        Me.lblTitulo.Text = "Inventario de Condiciones"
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
        'pcbTractor
        '
        Me.pcbTractor.Image = CType(resources.GetObject("pcbTractor.Image"), System.Drawing.Image)
        Me.pcbTractor.Location = New System.Drawing.Point(6, 0)
        Me.pcbTractor.Name = "pcbTractor"
        Me.pcbTractor.Size = New System.Drawing.Size(72, 96)
        Me.pcbTractor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbTractor.TabIndex = 1
        Me.pcbTractor.TabStop = False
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
        Me.grbPrincipal.Controls.Add(Me.cmdLimpiar)
        Me.grbPrincipal.Controls.Add(Me.grdCondiciones)
        Me.grbPrincipal.Controls.Add(Me.cmdBuscar)
        Me.grbPrincipal.Controls.Add(Me.cmdExcel)
        Me.grbPrincipal.Controls.Add(Me.txtReferencia)
        Me.grbPrincipal.Controls.Add(Me.lblReferencia)
        Me.grbPrincipal.Controls.Add(Me.cmdEliminar)
        Me.grbPrincipal.Controls.Add(Me.cmdModif)
        Me.grbPrincipal.Controls.Add(Me.cmdCopiar)
        Me.grbPrincipal.Controls.Add(Me.cmdConsul)
        Me.grbPrincipal.Controls.Add(Me.cmdAñadir)
        Me.grbPrincipal.Location = New System.Drawing.Point(48, 134)
        Me.grbPrincipal.Name = "grbPrincipal"
        Me.grbPrincipal.Size = New System.Drawing.Size(803, 428)
        Me.grbPrincipal.TabIndex = 18
        Me.grbPrincipal.TabStop = False
        '
        'cmdLimpiar
        '
        Me.cmdLimpiar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdLimpiar.FlatAppearance.BorderSize = 2
        Me.cmdLimpiar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdLimpiar.Image = Global.TRACTOR_PT.My.Resources.Resources.Borrar
        Me.cmdLimpiar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdLimpiar.Location = New System.Drawing.Point(661, 34)
        Me.cmdLimpiar.Name = "cmdLimpiar"
        Me.cmdLimpiar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdLimpiar.Size = New System.Drawing.Size(68, 55)
        Me.cmdLimpiar.TabIndex = 10
        Me.cmdLimpiar.Text = "&Limpiar"
        Me.cmdLimpiar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdLimpiar.UseVisualStyleBackColor = True
        '
        'grdCondiciones
        '
        Me.grdCondiciones.AutoGenerateColumns = False
        Me.grdCondiciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCondiciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodreferenciaDataGridViewTextBoxColumn, Me.QnuIndConoDataGridViewTextBoxColumn, Me.QnuTracHorDataGridViewTextBoxColumn, Me.TxtdescripcionDataGridViewTextBoxColumn})
        Me.grdCondiciones.DataSource = Me.CondicionesBindingSource
        Me.grdCondiciones.Location = New System.Drawing.Point(25, 126)
        Me.grdCondiciones.Name = "grdCondiciones"
        Me.grdCondiciones.RowHeadersWidth = 51
        Me.grdCondiciones.RowTemplate.Height = 24
        Me.grdCondiciones.Size = New System.Drawing.Size(644, 288)
        Me.grdCondiciones.TabIndex = 15
        '
        'CodreferenciaDataGridViewTextBoxColumn
        '
        Me.CodreferenciaDataGridViewTextBoxColumn.DataPropertyName = "cod_referencia"
        Me.CodreferenciaDataGridViewTextBoxColumn.HeaderText = "cod_referencia"
        Me.CodreferenciaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CodreferenciaDataGridViewTextBoxColumn.Name = "CodreferenciaDataGridViewTextBoxColumn"
        Me.CodreferenciaDataGridViewTextBoxColumn.Width = 125
        '
        'QnuIndConoDataGridViewTextBoxColumn
        '
        Me.QnuIndConoDataGridViewTextBoxColumn.DataPropertyName = "qnu_IndCono"
        Me.QnuIndConoDataGridViewTextBoxColumn.HeaderText = "qnu_IndCono"
        Me.QnuIndConoDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuIndConoDataGridViewTextBoxColumn.Name = "QnuIndConoDataGridViewTextBoxColumn"
        Me.QnuIndConoDataGridViewTextBoxColumn.Width = 125
        '
        'QnuTracHorDataGridViewTextBoxColumn
        '
        Me.QnuTracHorDataGridViewTextBoxColumn.DataPropertyName = "qnu_TracHor"
        Me.QnuTracHorDataGridViewTextBoxColumn.HeaderText = "qnu_TracHor"
        Me.QnuTracHorDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuTracHorDataGridViewTextBoxColumn.Name = "QnuTracHorDataGridViewTextBoxColumn"
        Me.QnuTracHorDataGridViewTextBoxColumn.Width = 125
        '
        'TxtdescripcionDataGridViewTextBoxColumn
        '
        Me.TxtdescripcionDataGridViewTextBoxColumn.DataPropertyName = "txt_descripcion"
        Me.TxtdescripcionDataGridViewTextBoxColumn.HeaderText = "txt_descripcion"
        Me.TxtdescripcionDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.TxtdescripcionDataGridViewTextBoxColumn.Name = "TxtdescripcionDataGridViewTextBoxColumn"
        Me.TxtdescripcionDataGridViewTextBoxColumn.Width = 125
        '
        'CondicionesBindingSource
        '
        Me.CondicionesBindingSource.DataMember = "Condiciones"
        Me.CondicionesBindingSource.DataSource = Me.DBTraccion_con_DatosDataSet4
        '
        'DBTraccion_con_DatosDataSet4
        '
        Me.DBTraccion_con_DatosDataSet4.DataSetName = "DBTraccion_con_DatosDataSet4"
        Me.DBTraccion_con_DatosDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdBuscar
        '
        Me.cmdBuscar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdBuscar.FlatAppearance.BorderSize = 2
        Me.cmdBuscar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdBuscar.Image = Global.TRACTOR_PT.My.Resources.Resources.lupa
        Me.cmdBuscar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdBuscar.Location = New System.Drawing.Point(577, 34)
        Me.cmdBuscar.Name = "cmdBuscar"
        Me.cmdBuscar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdBuscar.Size = New System.Drawing.Size(67, 55)
        Me.cmdBuscar.TabIndex = 9
        Me.cmdBuscar.Text = "&Buscar"
        Me.cmdBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdBuscar.UseVisualStyleBackColor = True
        '
        'txtReferencia
        '
        Me.txtReferencia.Location = New System.Drawing.Point(160, 34)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(124, 22)
        Me.txtReferencia.TabIndex = 1
        '
        'lblReferencia
        '
        Me.lblReferencia.AutoSize = True
        Me.lblReferencia.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferencia.ForeColor = System.Drawing.Color.Green
        Me.lblReferencia.Location = New System.Drawing.Point(49, 31)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(89, 29)
        Me.lblReferencia.TabIndex = 0
        Me.lblReferencia.Text = "Referencia"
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
        'CondicionesTableAdapter
        '
        Me.CondicionesTableAdapter.ClearBeforeFill = True
        '
        'frmListCondi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 630)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.grbCabecera)
        Me.Controls.Add(Me.grbPrincipal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListCondi"
        Me.Text = "Condiciones"
        Me.grbCabecera.ResumeLayout(False)
        Me.grbCabecera.PerformLayout()
        CType(Me.pcbTractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbTORDATRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPrincipal.ResumeLayout(False)
        Me.grbPrincipal.PerformLayout()
        CType(Me.grdCondiciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CondicionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeumatiDelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccionconDatosDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeumatiTraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmdSalir As Windows.Forms.Button
    Friend WithEvents cmdExcel As Windows.Forms.Button
    Friend WithEvents cmdEliminar As Windows.Forms.Button
    Friend WithEvents cmdAñadir As Windows.Forms.Button
    Friend WithEvents grbCabecera As Windows.Forms.GroupBox
    Friend WithEvents lblTitulo As Windows.Forms.Label
    Friend WithEvents lblPrograma As Windows.Forms.Label
    Friend WithEvents pcbTractor As Windows.Forms.PictureBox
    Friend WithEvents pcbTORDATRA As Windows.Forms.PictureBox
    Friend WithEvents DBTraccion_con_DatosDataSet As TRACTOR_PT.DBTraccion_con_DatosDataSet
    Friend WithEvents TractoresTableAdapter As TRACTOR_PT.DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter
    Friend WithEvents grbPrincipal As Windows.Forms.GroupBox
    Friend WithEvents grdCondiciones As Windows.Forms.DataGridView
    Friend WithEvents NeumatiDelBindingSource As Windows.Forms.BindingSource
    Friend WithEvents DBTraccion_con_DatosDataSet3 As TRACTOR_PT.DBTraccion_con_DatosDataSet3
    Friend WithEvents cmdModif As Windows.Forms.Button
    Friend WithEvents cmdCopiar As Windows.Forms.Button
    Friend WithEvents cmdConsul As Windows.Forms.Button
    Friend WithEvents cmdLimpiar As Windows.Forms.Button
    Friend WithEvents cmdBuscar As Windows.Forms.Button
    Friend WithEvents txtReferencia As Windows.Forms.TextBox
    Friend WithEvents lblReferencia As Windows.Forms.Label
    Friend WithEvents TractoresBindingSource As Windows.Forms.BindingSource
    Friend WithEvents NeumatiDelTableAdapter As TRACTOR_PT.DBTraccion_con_DatosDataSet3TableAdapters.NeumatiDelTableAdapter
    Friend WithEvents NeumatiTraTableAdapter As TRACTOR_PT.DBTraccion_con_DatosDataSet2TableAdapters.NeumatiTraTableAdapter
    Friend WithEvents DBTraccion_con_DatosDataSet1 As TRACTOR_PT.DBTraccion_con_DatosDataSet1
    Friend WithEvents DBTraccionconDatosDataSet1BindingSource As Windows.Forms.BindingSource
    Friend WithEvents DBTraccion_con_DatosDataSet2 As TRACTOR_PT.DBTraccion_con_DatosDataSet2
    Friend WithEvents NeumatiTraBindingSource As Windows.Forms.BindingSource
    Friend WithEvents DBTraccion_con_DatosDataSet4 As TRACTOR_PT.DBTraccion_con_DatosDataSet4
    Friend WithEvents CondicionesBindingSource As Windows.Forms.BindingSource
    Friend WithEvents CondicionesTableAdapter As TRACTOR_PT.DBTraccion_con_DatosDataSet4TableAdapters.CondicionesTableAdapter
    Friend WithEvents CodreferenciaDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QnuIndConoDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QnuTracHorDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtdescripcionDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
End Class
