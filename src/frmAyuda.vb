''' <summary>
''' The help window: it opens the help document of the current language (AbrirAyuda) and closes
''' with Aceptar.
''' </summary>
Public Class frmAyuda

    Private Sub frmAyuda_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CargaCaption(Me)

        Call AbrirAyuda()

    End Sub

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        Me.Close()
    End Sub

End Class
