' Lets the user change the database path and the interface language, starting from the shared
' values m_NameBBDD and m_Idioma. Aceptar checks that the file exists, copies both values back,
' calls GuardarConfiguracion and then closes the form. Cancel asks for confirmation in the current
' language and closes without saving anything.
Imports System.Data.OleDb
Public Class frmConfiguracion

    ''' <summary>
    ''' Set to True only after a successful Aceptar, so a caller can check it after the form closes.
    ''' </summary>
    Public m_Aceptar As Boolean

    Private Sub frmConfiguracion_Load(sender As Object, e As EventArgs) Handles Me.Load

        CargarCombo("Idioma", m_Idioma, cmbIdioma)
        txtPathBBDD.Text = m_NameBBDD
        cmbIdioma.Text = m_Idioma

        '--> insertamos los controles para su traduccion...
        CargaCaption(Me)

    End Sub

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click

        ' The check runs before any assignment, so a wrong path leaves the shared settings
        ' untouched.
        If Not ExisteFichero(txtPathBBDD.Text) Then
            PresentarMensaje("BBDDERRONEA")
            txtPathBBDD.Focus()
            Exit Sub
        End If

        m_NameBBDD = txtPathBBDD.Text
        m_Idioma = cmbIdioma.Text
        GuardarConfiguracion()
        m_Aceptar = True
        Me.Close()

    End Sub

    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click
        Dim l_dialogo As New OpenFileDialog
        Dim l_Donde As String

        l_Donde = Application.ExecutablePath
        ' The dialog opens in the folder of the current database; for example, C:\Datos\x.accdb
        ' opens it in C:\Datos.
        l_Donde = IO.Path.GetDirectoryName(m_NameBBDD)

        l_dialogo.InitialDirectory = l_Donde
        l_dialogo.Filter = "Base de datos (*.mdb,*.accdb)|*.mdb;*.accdb"
        l_dialogo.FilterIndex = 2
        l_dialogo.RestoreDirectory = True

        If l_dialogo.ShowDialog() = DialogResult.OK Then
            ' Only the box changes; Aceptar takes the path into m_NameBBDD.
            txtPathBBDD.Text = l_dialogo.FileName
        End If
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Dim l_Respuesta As String

        l_Respuesta = ""
        ' If the message is missing for the language, a fixed Spanish text is shown instead.
        If Not LeeMensaje("CONFIRSALIR", m_Idioma, l_Respuesta) Then
            l_Respuesta = "'CONFIRSALIR' es un identificador de mensaje que no existe en el idioma : " & m_Idioma
        End If

        ' Cancel in the box keeps the form open, while OK closes it without saving.
        If MsgBox(l_Respuesta, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Me.Close()

    End Sub
End Class
