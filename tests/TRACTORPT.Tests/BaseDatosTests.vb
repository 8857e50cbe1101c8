''' <summary>
''' Checks the database helpers against the copied database. It covers the translation between list
''' titles, references and positions in each language, and the filling of named lists from
''' IdioControl rows. It also covers whole numbers formatted under a dot and a comma culture, and
''' the message shown when a query cannot reach its database.
''' </summary>
Public Class BaseDatosTests
    Inherits Entorno

    <Fact>
    Public Sub LasListasDeTeoriasYTraccionesSeTraducenEnAmbosSentidos()
        Assert.Equal(2, OrdenTeoria("CN modificado", "CASTELLANO"))
        Assert.Equal(2, OrdenTeoria("Modified CN", "INGLES"))
        ' The title is looked up only in the language given, so the English title asked in
        ' CASTELLANO finds nothing and gives -1.
        Assert.Equal(-1, OrdenTeoria("Modified CN", "CASTELLANO"))
        Assert.Equal(2, OrdenTipoTraccion("Double", "INGLES"))
        Assert.Equal("CNMOD", ReferenciaTeoria("Modified CN", "INGLES"))
        Assert.Equal("CN modificado", TituloTeoria("CNMOD", "CASTELLANO"))
        Assert.Equal("DOBLE", ReferenciaTraccion("Doble", "CASTELLANO"))
        Assert.Equal("Double", TituloTraccion("DOBLE", "INGLES"))
        Dim teorias As New ComboBox()
        CargarCombo("TeoriaPred", "INGLES", teorias)
        ' Assert.Equal compares the sequences item by item, so the combo must hold exactly these
        ' four English titles in this order.
        Assert.Equal({"BN", "MN", "Modified CN", "Original CN"}, teorias.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Dim titulo = "sin cambiar"
        Assert.False(RegIdioma("MDITraccion", "mnuArchivo", 1, "mnu", "INGLES", titulo))
        ' A False result must leave the ByRef title as it was, which the sentinel text shows.
        Assert.Equal("sin cambiar", titulo)
    End Sub

    <Fact>
    Public Sub LosTitulosDeUnaListaVanASusElementos()
        ' One row for lisDentro and two for lisFuera (indexes 0 and 1), so the load must reach a
        ' list nested inside a GroupBox and must add every row of a list in index order.
        Sql("INSERT INTO IdioControl (cod_formulario, cod_control, num_indice, cod_TipControl, cod_idioma, des_titulo) VALUES (?,?,0,'lis','CASTELLANO',?), (?,?,0,'lis','CASTELLANO',?), (?,?,1,'lis','CASTELLANO',?)",
            "frmPrueba", "lisDentro", "Uno", "frmPrueba", "lisFuera", "Dos", "frmPrueba", "lisFuera", "Tres")
        Dim dentro As New ListBox With {.Name = "lisDentro"}
        Dim fuera As New ListBox With {.Name = "lisFuera"}
        Dim grupo As New GroupBox With {.Name = "GroupListas"}
        grupo.Controls.Add(dentro)
        Dim ventana As New Form With {.Name = "frmPrueba"}
        ventana.Controls.AddRange({grupo, fuera})
        CargaCaption(ventana)
        Assert.Equal({"Uno"}, dentro.Items.Cast(Of String))
        Assert.Equal({"Dos", "Tres"}, fuera.Items.Cast(Of String))
        ' Two modal windows are answered with OK, and the lists already filled above must still
        ' hold the same items afterwards, not a second copy of them.
        Con(Sub() CargaCaptionTraza(ventana), Pulsar(DialogResult.OK), Pulsar(DialogResult.OK))
        Assert.Equal({"Uno"}, dentro.Items.Cast(Of String))
        Assert.Equal({"Dos", "Tres"}, fuera.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub LosEnterosSeFormateanSinUnCeroDeMas()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Try
            For Each nombre In {"en-US", "es-ES"}
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(nombre)
                Assert.Equal("12", FormatoPtoDec("12"))
                ' Both cultures must give "12" with no decimal part, whether their separator is a
                ' dot or a comma.
                Assert.Equal("12", FormatoNumero(12, 0))
            Next
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Public Sub UnErrorDeLaBaseDatosLlegaASuMensaje()
        ' The extra "x" names a file that does not exist, and the connection opens with
        ' FailIfMissing, so the query fails instead of creating an empty database.
        m_ConString_Read = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BaseDatos & "x"
        Dim repetida As Boolean = True
        ' repetida starts True, so the False assertion shows that ClaveDuplicada itself returned
        ' False after the failure.
        Con(Sub() repetida = ClaveDuplicada("Tractores", "T1"), Pulsar(DialogResult.OK))
        Assert.False(repetida)
        Assert.Single(Mensajes)
        ' The one message must differ from the duplicate-key text, so the failure shows its own
        ' message instead of the duplicate warning.
        Assert.NotEqual(Texto("REFDUPLI"), Mensajes(0))
    End Sub

End Class
