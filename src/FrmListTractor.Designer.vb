<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmListTractor
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListTractor))
        Me.cmdLimpiar = New System.Windows.Forms.Button()
        Me.cmdBuscar = New System.Windows.Forms.Button()
        Me.txtModelo = New System.Windows.Forms.TextBox()
        Me.lblModelo = New System.Windows.Forms.Label()
        Me.txtRefer = New System.Windows.Forms.TextBox()
        Me.lblReferencia = New System.Windows.Forms.Label()
        Me.grbCabecera = New System.Windows.Forms.GroupBox()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblPrograma = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pcbTORDATRA = New System.Windows.Forms.PictureBox()
        Me.grbPrincipal = New System.Windows.Forms.GroupBox()
        Me.cmdExcel = New System.Windows.Forms.Button()
        Me.cmdEliminar = New System.Windows.Forms.Button()
        Me.cmdModif = New System.Windows.Forms.Button()
        Me.cmdCopiar = New System.Windows.Forms.Button()
        Me.cmdConsul = New System.Windows.Forms.Button()
        Me.cmdAñadir = New System.Windows.Forms.Button()
        Me.grdTractores = New System.Windows.Forms.DataGridView()
        Me.CodreferenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodmodeloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnupotenciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuPesEjeTraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuPesEjeDelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuPesEstTotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuBatallaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuAltEnganDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuAbsCentMasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QnuRelMecaniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtdescripcionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TractoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBTraccion_con_DatosDataSet = New TRACTOR_PT.DBTraccion_con_DatosDataSet()
        Me.TractoresTableAdapter = New TRACTOR_PT.DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter()
        Me.cmdSalir = New System.Windows.Forms.Button()
        Me.grbCabecera.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbTORDATRA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPrincipal.SuspendLayout()
        CType(Me.grdTractores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdLimpiar
        '
        Me.cmdLimpiar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdLimpiar.FlatAppearance.BorderSize = 2
        Me.cmdLimpiar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdLimpiar.Image = My.Resources.Resources.Borrar
        Me.cmdLimpiar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdLimpiar.Location = New System.Drawing.Point(656, 45)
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
        Me.cmdBuscar.Location = New System.Drawing.Point(567, 45)
        Me.cmdBuscar.Name = "cmdBuscar"
        Me.cmdBuscar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdBuscar.Size = New System.Drawing.Size(67, 55)
        Me.cmdBuscar.TabIndex = 9
        Me.cmdBuscar.Text = "&Buscar"
        Me.cmdBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdBuscar.UseVisualStyleBackColor = True
        '
        'txtModelo
        '
        Me.txtModelo.Location = New System.Drawing.Point(409, 64)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(124, 22)
        Me.txtModelo.TabIndex = 3
        '
        'lblModelo
        '
        Me.lblModelo.AutoSize = True
        Me.lblModelo.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelo.ForeColor = System.Drawing.Color.Green
        Me.lblModelo.Location = New System.Drawing.Point(309, 57)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Size = New System.Drawing.Size(66, 29)
        Me.lblModelo.TabIndex = 2
        Me.lblModelo.Text = "Modelo"
        '
        'txtRefer
        '
        Me.txtRefer.Location = New System.Drawing.Point(148, 60)
        Me.txtRefer.Name = "txtRefer"
        Me.txtRefer.Size = New System.Drawing.Size(124, 22)
        Me.txtRefer.TabIndex = 1
        '
        'lblReferencia
        '
        Me.lblReferencia.AutoSize = True
        Me.lblReferencia.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferencia.ForeColor = System.Drawing.Color.Green
        Me.lblReferencia.Location = New System.Drawing.Point(37, 57)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(89, 29)
        Me.lblReferencia.TabIndex = 0
        Me.lblReferencia.Text = "Referencia"
        '
        'grbCabecera
        '
        Me.grbCabecera.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grbCabecera.Controls.Add(Me.lblTitulo)
        Me.grbCabecera.Controls.Add(Me.lblPrograma)
        Me.grbCabecera.Controls.Add(Me.PictureBox2)
        Me.grbCabecera.Controls.Add(Me.pcbTORDATRA)
        Me.grbCabecera.Location = New System.Drawing.Point(79, 26)
        Me.grbCabecera.Name = "grbCabecera"
        Me.grbCabecera.Size = New System.Drawing.Size(809, 90)
        Me.grbCabecera.TabIndex = 6
        Me.grbCabecera.TabStop = False
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(458, 36)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(182, 18)
        Me.lblTitulo.TabIndex = 3
        Me.lblTitulo.Text = "Inventario de Tractores"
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
        'grbPrincipal
        '
        Me.grbPrincipal.Controls.Add(Me.cmdLimpiar)
        Me.grbPrincipal.Controls.Add(Me.cmdExcel)
        Me.grbPrincipal.Controls.Add(Me.cmdBuscar)
        Me.grbPrincipal.Controls.Add(Me.cmdEliminar)
        Me.grbPrincipal.Controls.Add(Me.txtModelo)
        Me.grbPrincipal.Controls.Add(Me.cmdModif)
        Me.grbPrincipal.Controls.Add(Me.lblModelo)
        Me.grbPrincipal.Controls.Add(Me.cmdCopiar)
        Me.grbPrincipal.Controls.Add(Me.txtRefer)
        Me.grbPrincipal.Controls.Add(Me.cmdConsul)
        Me.grbPrincipal.Controls.Add(Me.lblReferencia)
        Me.grbPrincipal.Controls.Add(Me.cmdAñadir)
        Me.grbPrincipal.Controls.Add(Me.grdTractores)
        Me.grbPrincipal.Location = New System.Drawing.Point(85, 122)
        Me.grbPrincipal.Name = "grbPrincipal"
        Me.grbPrincipal.Size = New System.Drawing.Size(803, 428)
        Me.grbPrincipal.TabIndex = 9
        Me.grbPrincipal.TabStop = False
        '
        'cmdExcel
        '
        Me.cmdExcel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdExcel.FlatAppearance.BorderSize = 2
        Me.cmdExcel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdExcel.Image = My.Resources.Resources.excel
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
        'cmdAñadir
        '
        Me.cmdAñadir.Location = New System.Drawing.Point(682, 140)
        Me.cmdAñadir.Name = "cmdAñadir"
        Me.cmdAñadir.Size = New System.Drawing.Size(86, 28)
        Me.cmdAñadir.TabIndex = 9
        Me.cmdAñadir.Text = "&Añadir"
        Me.cmdAñadir.UseVisualStyleBackColor = True
        '
        'grdTractores
        '
        Me.grdTractores.AllowUserToOrderColumns = True
        Me.grdTractores.AutoGenerateColumns = False
        Me.grdTractores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdTractores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodreferenciaDataGridViewTextBoxColumn, Me.CodmodeloDataGridViewTextBoxColumn, Me.QnupotenciaDataGridViewTextBoxColumn, Me.QnuPesEjeTraDataGridViewTextBoxColumn, Me.QnuPesEjeDelDataGridViewTextBoxColumn, Me.QnuPesEstTotDataGridViewTextBoxColumn, Me.QnuBatallaDataGridViewTextBoxColumn, Me.QnuAltEnganDataGridViewTextBoxColumn, Me.QnuAbsCentMasDataGridViewTextBoxColumn, Me.QnuRelMecaniDataGridViewTextBoxColumn, Me.TxtdescripcionDataGridViewTextBoxColumn})
        Me.grdTractores.DataSource = Me.TractoresBindingSource
        Me.grdTractores.Location = New System.Drawing.Point(31, 142)
        Me.grdTractores.Name = "grdTractores"
        Me.grdTractores.RowHeadersWidth = 51
        Me.grdTractores.RowTemplate.Height = 24
        Me.grdTractores.Size = New System.Drawing.Size(621, 263)
        Me.grdTractores.TabIndex = 8
        '
        'CodreferenciaDataGridViewTextBoxColumn
        '
        Me.CodreferenciaDataGridViewTextBoxColumn.DataPropertyName = "cod_referencia"
        Me.CodreferenciaDataGridViewTextBoxColumn.HeaderText = "cod_referencia"
        Me.CodreferenciaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CodreferenciaDataGridViewTextBoxColumn.Name = "CodreferenciaDataGridViewTextBoxColumn"
        Me.CodreferenciaDataGridViewTextBoxColumn.Width = 125
        '
        'CodmodeloDataGridViewTextBoxColumn
        '
        Me.CodmodeloDataGridViewTextBoxColumn.DataPropertyName = "cod_modelo"
        Me.CodmodeloDataGridViewTextBoxColumn.HeaderText = "cod_modelo"
        Me.CodmodeloDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CodmodeloDataGridViewTextBoxColumn.Name = "CodmodeloDataGridViewTextBoxColumn"
        Me.CodmodeloDataGridViewTextBoxColumn.Width = 125
        '
        'QnupotenciaDataGridViewTextBoxColumn
        '
        Me.QnupotenciaDataGridViewTextBoxColumn.DataPropertyName = "qnu_potencia"
        Me.QnupotenciaDataGridViewTextBoxColumn.HeaderText = "qnu_potencia"
        Me.QnupotenciaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnupotenciaDataGridViewTextBoxColumn.Name = "QnupotenciaDataGridViewTextBoxColumn"
        Me.QnupotenciaDataGridViewTextBoxColumn.Width = 125
        '
        'QnuPesEjeTraDataGridViewTextBoxColumn
        '
        Me.QnuPesEjeTraDataGridViewTextBoxColumn.DataPropertyName = "qnu_PesEjeTra"
        Me.QnuPesEjeTraDataGridViewTextBoxColumn.HeaderText = "qnu_PesEjeTra"
        Me.QnuPesEjeTraDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuPesEjeTraDataGridViewTextBoxColumn.Name = "QnuPesEjeTraDataGridViewTextBoxColumn"
        Me.QnuPesEjeTraDataGridViewTextBoxColumn.Width = 125
        '
        'QnuPesEjeDelDataGridViewTextBoxColumn
        '
        Me.QnuPesEjeDelDataGridViewTextBoxColumn.DataPropertyName = "qnu_PesEjeDel"
        Me.QnuPesEjeDelDataGridViewTextBoxColumn.HeaderText = "qnu_PesEjeDel"
        Me.QnuPesEjeDelDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuPesEjeDelDataGridViewTextBoxColumn.Name = "QnuPesEjeDelDataGridViewTextBoxColumn"
        Me.QnuPesEjeDelDataGridViewTextBoxColumn.Width = 125
        '
        'QnuPesEstTotDataGridViewTextBoxColumn
        '
        Me.QnuPesEstTotDataGridViewTextBoxColumn.DataPropertyName = "qnu_PesEstTot"
        Me.QnuPesEstTotDataGridViewTextBoxColumn.HeaderText = "qnu_PesEstTot"
        Me.QnuPesEstTotDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuPesEstTotDataGridViewTextBoxColumn.Name = "QnuPesEstTotDataGridViewTextBoxColumn"
        Me.QnuPesEstTotDataGridViewTextBoxColumn.Width = 125
        '
        'QnuBatallaDataGridViewTextBoxColumn
        '
        Me.QnuBatallaDataGridViewTextBoxColumn.DataPropertyName = "qnu_Batalla"
        Me.QnuBatallaDataGridViewTextBoxColumn.HeaderText = "qnu_Batalla"
        Me.QnuBatallaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuBatallaDataGridViewTextBoxColumn.Name = "QnuBatallaDataGridViewTextBoxColumn"
        Me.QnuBatallaDataGridViewTextBoxColumn.Width = 125
        '
        'QnuAltEnganDataGridViewTextBoxColumn
        '
        Me.QnuAltEnganDataGridViewTextBoxColumn.DataPropertyName = "qnu_AltEngan"
        Me.QnuAltEnganDataGridViewTextBoxColumn.HeaderText = "qnu_AltEngan"
        Me.QnuAltEnganDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuAltEnganDataGridViewTextBoxColumn.Name = "QnuAltEnganDataGridViewTextBoxColumn"
        Me.QnuAltEnganDataGridViewTextBoxColumn.Width = 125
        '
        'QnuAbsCentMasDataGridViewTextBoxColumn
        '
        Me.QnuAbsCentMasDataGridViewTextBoxColumn.DataPropertyName = "qnu_AbsCentMas"
        Me.QnuAbsCentMasDataGridViewTextBoxColumn.HeaderText = "qnu_AbsCentMas"
        Me.QnuAbsCentMasDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuAbsCentMasDataGridViewTextBoxColumn.Name = "QnuAbsCentMasDataGridViewTextBoxColumn"
        Me.QnuAbsCentMasDataGridViewTextBoxColumn.Width = 125
        '
        'QnuRelMecaniDataGridViewTextBoxColumn
        '
        Me.QnuRelMecaniDataGridViewTextBoxColumn.DataPropertyName = "qnu_RelMecani"
        Me.QnuRelMecaniDataGridViewTextBoxColumn.HeaderText = "qnu_RelMecani"
        Me.QnuRelMecaniDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.QnuRelMecaniDataGridViewTextBoxColumn.Name = "QnuRelMecaniDataGridViewTextBoxColumn"
        Me.QnuRelMecaniDataGridViewTextBoxColumn.Width = 125
        '
        'TxtdescripcionDataGridViewTextBoxColumn
        '
        Me.TxtdescripcionDataGridViewTextBoxColumn.DataPropertyName = "txt_descripcion"
        Me.TxtdescripcionDataGridViewTextBoxColumn.HeaderText = "txt_descripcion"
        Me.TxtdescripcionDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.TxtdescripcionDataGridViewTextBoxColumn.Name = "TxtdescripcionDataGridViewTextBoxColumn"
        Me.TxtdescripcionDataGridViewTextBoxColumn.Width = 125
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
        'TractoresTableAdapter
        '
        Me.TractoresTableAdapter.ClearBeforeFill = True
        '
        'cmdSalir
        '
        Me.cmdSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSalir.Image = My.Resources.Resources.Aceptar
        Me.cmdSalir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSalir.Location = New System.Drawing.Point(85, 570)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdSalir.Size = New System.Drawing.Size(110, 32)
        Me.cmdSalir.TabIndex = 8
        Me.cmdSalir.Text = "&Salir"
        Me.cmdSalir.UseVisualStyleBackColor = True
        '
        'frmListTractor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 613)
        Me.Controls.Add(Me.grbPrincipal)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.grbCabecera)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListTractor"
        Me.Text = "Tractores"
        Me.grbCabecera.ResumeLayout(False)
        Me.grbCabecera.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbTORDATRA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPrincipal.ResumeLayout(False)
        Me.grbPrincipal.PerformLayout()
        CType(Me.grdTractores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TractoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBTraccion_con_DatosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmdSalir As Button
    Friend WithEvents txtRefer As TextBox
    Friend WithEvents lblReferencia As Label
    Friend WithEvents grbCabecera As GroupBox
    Friend WithEvents lblTitulo As Label
    Friend WithEvents lblPrograma As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents pcbTORDATRA As PictureBox
    Friend WithEvents cmdBuscar As Button
    Friend WithEvents txtModelo As TextBox
    Friend WithEvents lblModelo As Label
    Friend WithEvents cmdLimpiar As Button
    Friend WithEvents grbPrincipal As GroupBox
    Friend WithEvents grdTractores As DataGridView
    Friend WithEvents DBTraccion_con_DatosDataSet As DBTraccion_con_DatosDataSet
    Friend WithEvents TractoresBindingSource As BindingSource
    Friend WithEvents TractoresTableAdapter As DBTraccion_con_DatosDataSetTableAdapters.TractoresTableAdapter
    Friend WithEvents CodreferenciaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodmodeloDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnupotenciaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuPesEjeTraDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuPesEjeDelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuPesEstTotDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuBatallaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuAltEnganDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuAbsCentMasDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents QnuRelMecaniDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TxtdescripcionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents cmdExcel As Button
    Friend WithEvents cmdEliminar As Button
    Friend WithEvents cmdModif As Button
    Friend WithEvents cmdCopiar As Button
    Friend WithEvents cmdConsul As Button
    Friend WithEvents cmdAñadir As Button
End Class
