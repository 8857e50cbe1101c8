Public Class BaseDatosTests
    Inherits Entorno

    <Fact>
    Public Sub LasListasDeTeoriasYTraccionesSeTraducenEnAmbosSentidos()
        Assert.Equal(2, OrdenTeoria("CN modificado", "CASTELLANO"))
        Assert.Equal(2, OrdenTeoria("Modified CN", "INGLES"))
        Assert.Equal(-1, OrdenTeoria("Modified CN", "CASTELLANO"))
        Assert.Equal(2, OrdenTipoTraccion("Double", "INGLES"))
        Assert.Equal("CNMOD", ReferenciaTeoria("Modified CN", "INGLES"))
        Assert.Equal("CN modificado", TituloTeoria("CNMOD", "CASTELLANO"))
        Assert.Equal("DOBLE", ReferenciaTraccion("Doble", "CASTELLANO"))
        Assert.Equal("Double", TituloTraccion("DOBLE", "INGLES"))
        Dim teorias As New ComboBox()
        CargarCombo("TeoriaPred", "INGLES", teorias)
        Assert.Equal({"BN", "MN", "Modified CN", "Original CN"}, teorias.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Dim titulo = "sin cambiar"
        Assert.False(RegIdioma("MDITraccion", "mnuArchivo", 1, "mnu", "INGLES", titulo))
        Assert.Equal("sin cambiar", titulo)
    End Sub

    <Fact>
    Public Sub UnErrorDeLaBaseDatosLlegaASuMensaje()
        m_ConString_Read = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BaseDatos & "x"
        Dim repetida As Boolean = True
        Con(Sub() repetida = ClaveDuplicada("Tractores", "T1"), Pulsar(DialogResult.OK))
        Assert.False(repetida)
        Assert.Single(Mensajes)
        Assert.NotEqual(Texto("REFDUPLI"), Mensajes(0))
    End Sub

End Class
