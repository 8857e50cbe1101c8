''' <summary>
''' Drives the main MDI window from startup to exit. With the database found it shows Spanish
''' titles; with a missing file it shows BBDDERRONEA and stays hidden. frmConfiguracion switches
''' language and database and stores both, so InicioAplicacion reads them back, while a path that
''' does not exist is refused and Cancel asks CONFIRSALIR and keeps the old settings. Further tests
''' cover an unknown message id, the exit question, the bar toggles, tiling and closing child
''' windows, the About box, and the help document, opened read-only for the language or reported
''' with NOPLANTILLA when absent.
''' </summary>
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
    Public Sub SinLaBaseDatosNoArranca()
        SaveSetting("TRACTOR_PT", "Configuracion", "BBDD", IO.Path.Combine(Carpeta, "no existe.mdb"))
        Dim ventana As MDITraccion = Nothing
        Con(Sub() ventana = Principal(), Pulsar(DialogResult.OK))
        Assert.Equal({Texto("BBDDERRONEA")}, Mensajes)
        Assert.False(ventana.Visible)
    End Sub

    <Fact>
    Public Sub LaConfiguracionGuardadaCambiaIdiomaYBaseDatos()
        Dim otra = IO.Path.Combine(Carpeta, "otra.mdb")
        IO.File.Copy(BaseDatos, otra)
        Sql("ATTACH DATABASE ? AS otra; INSERT INTO otra.Tractores (cod_referencia) VALUES (?)", otra, "OTRO")
        Dim ventana = Principal()
        Dim idiomas As String() = Nothing
        Con(Sub() ventana.mnuArcCfg.PerformClick(),
            Sub(f)
                Dim configuracion = DirectCast(f, frmConfiguracion)
                idiomas = configuracion.cmbIdioma.Items.Cast(Of Object).Select(Function(i) CStr(i)).ToArray()
                Assert.Equal(BaseDatos, configuracion.txtPathBBDD.Text)
                configuracion.cmbIdioma.Text = "INGLES"
                configuracion.txtPathBBDD.Text = otra
                configuracion.cmdAceptar.PerformClick()
            End Sub)
        Assert.Equal({"CASTELLANO", "INGLES"}, idiomas.OrderBy(Function(i) i))
        Assert.Equal("&File", ventana.mnuArchivo.Text)
        Assert.Equal("Exit", ventana.toolExit.Text)
        Assert.True(ClaveDuplicada("Tractores", "OTRO"))

        m_Idioma = "CASTELLANO"
        m_NameBBDD = BaseDatos
        Assert.True(InicioAplicacion())
        Assert.Equal("INGLES", m_Idioma)
        Assert.Equal(otra, m_NameBBDD)
    End Sub

    <Fact>
    Public Sub LaConfiguracionRechazaUnFicheroQueNoExisteYCancelarPregunta()
        Dim otra = IO.Path.Combine(Carpeta, "otra.mdb")
        IO.File.Copy(BaseDatos, otra)
        Dim ventana = Principal()
        Dim buscada As String = ""
        Con(Sub() ventana.toolAccederCFG.PerformClick(),
            Sub(f)
                Dim configuracion = DirectCast(f, frmConfiguracion)
                configuracion.cmbIdioma.Text = "INGLES"
                configuracion.txtPathBBDD.Text = IO.Path.Combine(Carpeta, "no existe.mdb")
                configuracion.cmdAceptar.PerformClick()
                Assert.True(configuracion.Visible)
                configuracion.cmdBuscar.PerformClick()
                buscada = configuracion.txtPathBBDD.Text
                configuracion.cmdCancel.PerformClick()
            End Sub, Pulsar(DialogResult.OK),
            Sub(dialogo)
                ' Mono's file dialog: the empty combo takes the file name, then Open.
                dialogo.Controls.OfType(Of ComboBox).Single(Function(c) c.Text = "").Text = otra
                dialogo.Controls.OfType(Of Button).Single(Function(b) b.Text = "Open").PerformClick()
            End Sub, Pulsar(DialogResult.OK))
        Assert.Equal(otra, buscada)
        Assert.Equal({Texto("BBDDERRONEA"), Texto("CONFIRSALIR")}, Mensajes)
        Assert.Equal("CASTELLANO", m_Idioma)
        Assert.Equal(BaseDatos, m_NameBBDD)
        Assert.Equal(BaseDatos, GetSetting("TRACTOR_PT", "Configuracion", "BBDD"))
        Assert.Equal("&Archivo", ventana.mnuArchivo.Text)
    End Sub

    <Fact>
    Public Sub UnMensajeQueNoExisteSeNombra()
        Con(Sub() PresentarMensaje("NOEXISTE"), Pulsar(DialogResult.OK))
        Assert.Equal({"'NOEXISTE' es un identificador de mensaje que no existe en el idioma : CASTELLANO"}, Mensajes)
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

    <Fact>
    Public Sub VerYVentanas()
        Dim ventana = Principal()
        ventana.mnuToolBar.PerformClick()
        ventana.mnuStatusBar.PerformClick()
        Assert.False(ventana.ToolStrip.Visible)
        Assert.False(ventana.StatusStrip.Visible)
        ventana.mnuToolBar.PerformClick()
        Assert.True(ventana.ToolStrip.Visible)

        ventana.mnuFicTra.PerformClick()
        ventana.mnuConPre.PerformClick()
        Dim hijas = ventana.MdiChildren
        ventana.mnuMosaicoVertical.PerformClick()
        Assert.Equal(hijas(0).Top, hijas(1).Top)
        Assert.NotEqual(hijas(0).Left, hijas(1).Left)
        ventana.mnuMosaicoHoriz.PerformClick()
        Assert.Equal(hijas(0).Left, hijas(1).Left)
        Assert.NotEqual(hijas(0).Top, hijas(1).Top)
        ventana.mnuCascade.PerformClick()
        Assert.NotEqual(hijas(0).Left, hijas(1).Left)
        Assert.NotEqual(hijas(0).Top, hijas(1).Top)
        ventana.mnuArrangeIcons.PerformClick()
        ventana.mnuCloseAll.PerformClick()
        Assert.Empty(ventana.MdiChildren)
    End Sub

    <Fact>
    Public Sub AcercaDe()
        Dim ventana = Principal()
        Dim abierta As Form = Nothing
        Con(Sub() ventana.toolAbout.PerformClick(), Sub(f)
                                                        abierta = f
                                                        DirectCast(f, frmAcercade).cmdAceptar.PerformClick()
                                                    End Sub)
        Assert.IsType(Of frmAcercade)(abierta)
        Assert.Equal("Acerca de", abierta.Text)
    End Sub

    <Fact>
    Public Sub LaAyudaAbreElDocumentoDelIdiomaOAvisaSiFalta()
        Dim ventana = Principal()
        Dim documento = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "Plantillas", "Ayuda_CASTELLANO.doc")
        Con(Sub() ventana.mnuContenido.PerformClick(), Sub(f) DirectCast(f, frmAyuda).cmdAceptar.PerformClick())
        Assert.Contains("Word: document opened ", Salida.ToString())
        Assert.Contains("Ayuda_CASTELLANO.doc, read-only True", Salida.ToString())

        IO.File.Move(documento, documento & ".aparte")
        Try
            Con(Sub() ventana.HelpToolStripButton.PerformClick(), Pulsar(DialogResult.OK), Sub(f) f.Close())
        Finally
            IO.File.Move(documento & ".aparte", documento)
        End Try
        Assert.Equal({Texto("NOPLANTILLA")}, Mensajes)
    End Sub

End Class
