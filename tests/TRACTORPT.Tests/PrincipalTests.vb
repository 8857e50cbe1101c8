Public Class PrincipalTests
    Inherits Entorno

    <Fact>
    Public Sub ArrancaConLaBaseDatosYPoneLosTitulos()
        Dim ventana = Principal()
        Assert.True(ventana.Visible)
        Assert.Equal("&Archivo", ventana.mnuArchivo.Text)
        Assert.Equal("Salir", ventana.toolExit.Text)
        Assert.Equal("Preparado", ventana.ToolStripStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub SalirPreguntaYCancelarLaMantiene()
        Dim ventana = Principal()
        Con(Sub() ventana.mnuArcSal.PerformClick(), Pulsar(DialogResult.Cancel))
        Assert.Equal({Texto("CONFIRSALIR")}, Mensajes)
        Assert.True(ventana.Visible)
        Con(Sub() ventana.toolExit.PerformClick(), Pulsar(DialogResult.OK))
        Assert.False(ventana.Visible)
    End Sub

End Class
