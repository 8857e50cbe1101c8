<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcercade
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAcercade))
        Me.frmEquipoDYD = New System.Windows.Forms.GroupBox()
        Me.lblProf3 = New System.Windows.Forms.TextBox()
        Me.lblProf2 = New System.Windows.Forms.TextBox()
        Me.lblProf1 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.frmOrgani = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblOrgani_1 = New System.Windows.Forms.Label()
        Me.lblRefNeuDel = New System.Windows.Forms.Label()
        Me.lblTelefono = New System.Windows.Forms.Label()
        Me.lblWeb = New System.Windows.Forms.Label()
        Me.lblDirecc = New System.Windows.Forms.Label()
        Me.lblOrgani = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdAceptar = New System.Windows.Forms.Button()
        Me.frmEquipoDYD.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmOrgani.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmEquipoDYD
        '
        Me.frmEquipoDYD.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.frmEquipoDYD.Controls.Add(Me.lblProf3)
        Me.frmEquipoDYD.Controls.Add(Me.lblProf2)
        Me.frmEquipoDYD.Controls.Add(Me.lblProf1)
        Me.frmEquipoDYD.Controls.Add(Me.PictureBox2)
        Me.frmEquipoDYD.Location = New System.Drawing.Point(21, 25)
        Me.frmEquipoDYD.Name = "frmEquipoDYD"
        Me.frmEquipoDYD.Size = New System.Drawing.Size(826, 166)
        Me.frmEquipoDYD.TabIndex = 14
        Me.frmEquipoDYD.TabStop = False
        Me.frmEquipoDYD.Text = "Equipo de Desarrollo"
        '
        'lblProf3
        '
        Me.lblProf3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblProf3.Location = New System.Drawing.Point(96, 118)
        Me.lblProf3.Multiline = True
        Me.lblProf3.Name = "lblProf3"
        Me.lblProf3.Size = New System.Drawing.Size(708, 42)
        Me.lblProf3.TabIndex = 4
        '
        'lblProf2
        '
        Me.lblProf2.Location = New System.Drawing.Point(96, 70)
        Me.lblProf2.Multiline = True
        Me.lblProf2.Name = "lblProf2"
        Me.lblProf2.Size = New System.Drawing.Size(708, 42)
        Me.lblProf2.TabIndex = 3
        '
        'lblProf1
        '
        Me.lblProf1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblProf1.Location = New System.Drawing.Point(96, 22)
        Me.lblProf1.Multiline = True
        Me.lblProf1.Name = "lblProf1"
        Me.lblProf1.Size = New System.Drawing.Size(708, 42)
        Me.lblProf1.TabIndex = 2
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 96)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'frmOrgani
        '
        Me.frmOrgani.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.frmOrgani.Controls.Add(Me.Label6)
        Me.frmOrgani.Controls.Add(Me.Label5)
        Me.frmOrgani.Controls.Add(Me.lblOrgani_1)
        Me.frmOrgani.Controls.Add(Me.lblRefNeuDel)
        Me.frmOrgani.Controls.Add(Me.lblTelefono)
        Me.frmOrgani.Controls.Add(Me.lblWeb)
        Me.frmOrgani.Controls.Add(Me.lblDirecc)
        Me.frmOrgani.Controls.Add(Me.lblOrgani)
        Me.frmOrgani.Controls.Add(Me.PictureBox1)
        Me.frmOrgani.Location = New System.Drawing.Point(21, 217)
        Me.frmOrgani.Name = "frmOrgani"
        Me.frmOrgani.Size = New System.Drawing.Size(826, 122)
        Me.frmOrgani.TabIndex = 15
        Me.frmOrgani.TabStop = False
        Me.frmOrgani.Text = "Organización"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(634, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 29)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "0000-000.000.000"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(235, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 29)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "http://www.centro-ejemplo.example/"
        '
        'lblOrgani_1
        '
        Me.lblOrgani_1.AutoSize = True
        Me.lblOrgani_1.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrgani_1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblOrgani_1.Location = New System.Drawing.Point(235, 50)
        Me.lblOrgani_1.Name = "lblOrgani_1"
        Me.lblOrgani_1.Size = New System.Drawing.Size(391, 29)
        Me.lblOrgani_1.TabIndex = 6
        Me.lblOrgani_1.Text = "Calle Ficticia, 1. 00000, Ciudad Ficticia"
        '
        'lblRefNeuDel
        '
        Me.lblRefNeuDel.AutoSize = True
        Me.lblRefNeuDel.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRefNeuDel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRefNeuDel.Location = New System.Drawing.Point(235, 21)
        Me.lblRefNeuDel.Name = "lblRefNeuDel"
        Me.lblRefNeuDel.Size = New System.Drawing.Size(256, 29)
        Me.lblRefNeuDel.TabIndex = 5
        Me.lblRefNeuDel.Text = "Centro Tecnológico Ejemplo"
        '
        'lblTelefono
        '
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelefono.ForeColor = System.Drawing.Color.Green
        Me.lblTelefono.Location = New System.Drawing.Point(484, 82)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(76, 29)
        Me.lblTelefono.TabIndex = 4
        Me.lblTelefono.Text = "Teléfono"
        '
        'lblWeb
        '
        Me.lblWeb.AutoSize = True
        Me.lblWeb.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeb.ForeColor = System.Drawing.Color.Green
        Me.lblWeb.Location = New System.Drawing.Point(119, 82)
        Me.lblWeb.Name = "lblWeb"
        Me.lblWeb.Size = New System.Drawing.Size(83, 29)
        Me.lblWeb.TabIndex = 3
        Me.lblWeb.Text = "Sitio Web"
        '
        'lblDirecc
        '
        Me.lblDirecc.AutoSize = True
        Me.lblDirecc.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirecc.ForeColor = System.Drawing.Color.Green
        Me.lblDirecc.Location = New System.Drawing.Point(119, 50)
        Me.lblDirecc.Name = "lblDirecc"
        Me.lblDirecc.Size = New System.Drawing.Size(82, 29)
        Me.lblDirecc.TabIndex = 2
        Me.lblDirecc.Text = "Dirección"
        '
        'lblOrgani
        '
        Me.lblOrgani.AutoSize = True
        Me.lblOrgani.Font = New System.Drawing.Font("Dubai", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrgani.ForeColor = System.Drawing.Color.Green
        Me.lblOrgani.Location = New System.Drawing.Point(119, 21)
        Me.lblOrgani.Name = "lblOrgani"
        Me.lblOrgani.Size = New System.Drawing.Size(98, 29)
        Me.lblOrgani.TabIndex = 1
        Me.lblOrgani.Text = "Universidad"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(94, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'cmdAceptar
        '
        Me.cmdAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAceptar.Image = My.Resources.Resources.Aceptar
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAceptar.Location = New System.Drawing.Point(21, 365)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdAceptar.Size = New System.Drawing.Size(110, 32)
        Me.cmdAceptar.TabIndex = 16
        Me.cmdAceptar.Text = "&Aceptar"
        Me.cmdAceptar.UseVisualStyleBackColor = True
        '
        'frmAcercade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 417)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Controls.Add(Me.frmOrgani)
        Me.Controls.Add(Me.frmEquipoDYD)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAcercade"
        Me.Padding = New System.Windows.Forms.Padding(12, 11, 12, 11)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acerca de"
        Me.frmEquipoDYD.ResumeLayout(False)
        Me.frmEquipoDYD.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmOrgani.ResumeLayout(False)
        Me.frmOrgani.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents frmEquipoDYD As GroupBox
    Friend WithEvents lblProf3 As TextBox
    Friend WithEvents lblProf2 As TextBox
    Friend WithEvents lblProf1 As TextBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents frmOrgani As GroupBox
    Friend WithEvents cmdAceptar As Button
    Friend WithEvents lblTelefono As Label
    Friend WithEvents lblWeb As Label
    Friend WithEvents lblDirecc As Label
    Friend WithEvents lblOrgani As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblOrgani_1 As Label
    Friend WithEvents lblRefNeuDel As Label
End Class
