<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGenFile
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
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.cmdNewDir = New System.Windows.Forms.Button()
        Me.cmdDelDir = New System.Windows.Forms.Button()
        Me.txtExt = New System.Windows.Forms.TextBox()
        Me.lstFile = New System.Windows.Forms.ListBox()
        Me.Dir = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(71, 49)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(318, 22)
        Me.txtFileName.TabIndex = 0
        '
        'cmdNewDir
        '
        Me.cmdNewDir.Location = New System.Drawing.Point(494, 51)
        Me.cmdNewDir.Name = "cmdNewDir"
        Me.cmdNewDir.Size = New System.Drawing.Size(153, 38)
        Me.cmdNewDir.TabIndex = 1
        Me.cmdNewDir.Text = "&Nuevo Directorio"
        Me.cmdNewDir.UseVisualStyleBackColor = True
        '
        'cmdDelDir
        '
        Me.cmdDelDir.Location = New System.Drawing.Point(494, 112)
        Me.cmdDelDir.Name = "cmdDelDir"
        Me.cmdDelDir.Size = New System.Drawing.Size(153, 38)
        Me.cmdDelDir.TabIndex = 2
        Me.cmdDelDir.Text = "&Borrar Directorio"
        Me.cmdDelDir.UseVisualStyleBackColor = True
        '
        'txtExt
        '
        Me.txtExt.Location = New System.Drawing.Point(78, 108)
        Me.txtExt.Name = "txtExt"
        Me.txtExt.Size = New System.Drawing.Size(96, 22)
        Me.txtExt.TabIndex = 3
        '
        'lstFile
        '
        Me.lstFile.FormattingEnabled = True
        Me.lstFile.ItemHeight = 16
        Me.lstFile.Location = New System.Drawing.Point(85, 180)
        Me.lstFile.Name = "lstFile"
        Me.lstFile.Size = New System.Drawing.Size(213, 84)
        Me.lstFile.TabIndex = 4
        '
        'Dir
        '
        Me.Dir.FileName = "OpenFileDialog1"
        '
        'frmGenFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.lstFile)
        Me.Controls.Add(Me.txtExt)
        Me.Controls.Add(Me.cmdDelDir)
        Me.Controls.Add(Me.cmdNewDir)
        Me.Controls.Add(Me.txtFileName)
        Me.Name = "frmGenFile"
        Me.Text = "frmGenFile"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtFileName As TextBox
    Friend WithEvents cmdNewDir As Button
    Friend WithEvents cmdDelDir As Button
    Friend WithEvents txtExt As TextBox
    Friend WithEvents lstFile As ListBox
    Friend WithEvents Dir As OpenFileDialog
End Class
