''' <summary>
''' The rear and front tyre jobs, each through its own list and record form as MDITraccion opens
''' them; the two forms have the same controls and are driven by their names.
''' </summary>
Public MustInherit Class NeumaticoTests
    Inherits Entorno

    ' The menu item that opens the list, and the prediction column that holds the tyre.
    Protected MustOverride Function Menu(ventana As MDITraccion) As ToolStripMenuItem
    ''' <summary>
    ''' Prediction-table column that stores this tyre's reference.
    ''' NoEliminaUnNeumaticoQueUsaUnaPrediccion writes N1 into it to tie a prediction to the tyre.
    ''' </summary>
    Protected MustOverride ReadOnly Property CampoPrediccion As String
    ''' <summary>
    ''' Returns a new record form that is not opened from the list, so its inch-to-metre conversion
    ''' can be driven on its own.
    ''' </summary>
    Protected MustOverride Function Ficha() As Form

    ''' <summary>
    ''' Opens the main window and clicks the subclass's menu item. Single throws unless that click
    ''' left exactly one MDI child, so a second list window would fail every test here.
    ''' </summary>
    Private Function AbrirLista() As Form
        Dim ventana = Principal()
        Menu(ventana).PerformClick()
        Return ventana.MdiChildren.Single()
    End Function

    ''' <summary>
    ''' The two lists name their grid differently, so the name is picked from the list's type:
    ''' frmListNeuTra gives grdNeumaTra, and any other list gives grdNeumaDel.
    ''' </summary>
    Private Shared Function RejillaDe(lista As Form) As DataGridView
        Return DirectCast(Campo(lista, If(TypeOf lista Is frmListNeuTra, "grdNeumaTra", "grdNeumaDel")), DataGridView)
    End Function

    ' Fills the tyre form and accepts it.
    Friend Shared Function Rellenar(referencia As String, Optional modelo As String = "M", Optional radioEstatico As String = "0.7") As Action(Of Form)
        ' Every field gets a value the form accepts, and only reference, model and static radius
        ' vary, so the rejection test can push one bad value at a time. The 38-inch rim is what
        ' the consult step reads back as 0.9652 m.
        Return Sub(f As Form)
                   Campo(f, "txtRef").Text = referencia
                   Campo(f, "txtTipo").Text = "RADIAL"
                   Campo(f, "txtMarca").Text = "MARCA"
                   Campo(f, "txtModelo").Text = modelo
                   Campo(f, "txtBalon").Text = "0.5"
                   Campo(f, "txtDiamLl_Pulg").Text = "38"
                   Campo(f, "txtDiamSC").Text = "1.8"
                   Campo(f, "txtPresInf").Text = "1.6"
                   Campo(f, "txtRadEst").Text = radioEstatico
                   Campo(f, "txtRadRod").Text = "0.8"
                   Campo(f, "txtPesMax").Text = "3000"
                   Boton(f, "cmdAceptar")
               End Sub
    End Function

    <Fact>
    Public Sub AnadeConsultaCopiaModificaYElimina()
        Dim lista As Form = AbrirLista()
        Con(Sub() Boton(lista, "cmdAñadir"), Rellenar("N1"))
        Dim rejilla = RejillaDe(lista)
        Assert.Equal({"N1"}, Filas(rejilla))

        Dim leido As String = ""
        Con(Sub() Boton(lista, "cmdConsul"), Sub(f As Form)
                                                      leido = Campo(f, "txtModelo").Text & " " & Campo(f, "txtDiamLl").Text
                                                      Boton(f, "cmdAceptar")
                                                  End Sub)
        ' The metre rim diameter is derived from the inches: 38 × 0.0254 = 0.9652, and the model
        ' is still the default M.
        Assert.Equal("M 0.9652", leido)

        ' Copy starts from N1, so only the reference changes and N2 keeps model M and the other
        ' values.
        Con(Sub() Boton(lista, "cmdCopiar"), Sub(f As Form)
                                                       Campo(f, "txtRef").Text = "N2"
                                                       Boton(f, "cmdAceptar")
                                                   End Sub)
        Assert.Equal({"N1", "N2"}, Filas(rejilla))

        Con(Sub() Boton(lista, "cmdModif"), Sub(f As Form)
                                                     Campo(f, "txtModelo").Text = "M2"
                                                     Boton(f, "cmdAceptar")
                                                 End Sub)
        ' Row 1 is N2, the copy, so Modify edited the copied row and left N1 as it was.
        Assert.Equal("M2", CType(rejilla.DataSource, DataTable).Rows(1)("cod_modelo"))

        Mensajes.Clear()
        ' Deleting first opens the record. Its Accept raises the AVISOELIMINAR question, Yes
        ' answers it, and DELETEOK follows.
        Con(Sub() Boton(lista, "cmdEliminar"), Sub(f As Form) Boton(f, "cmdAceptar"), Pulsar(DialogResult.Yes))
        Assert.Equal({Texto("AVISOELIMINAR"), Texto("DELETEOK")}, Mensajes)
        Assert.Equal({"N1"}, Filas(rejilla))
    End Sub

    <Fact>
    Public Sub RechazaDiametroRadioReferenciaRepetidaYCampoVacio()
        Dim lista As Form = AbrirLista()
        Con(Sub() Boton(lista, "cmdAñadir"), Rellenar("N1"))
        Mensajes.Clear()
        Con(Sub() Boton(lista, "cmdAñadir"),
            Sub(f As Form)
                ' Four saves on one form, each refused so the form stays open. A static radius of
                ' 0.95 is more than half the 1.8 m unloaded diameter. A radius of 0.85 is under
                ' that but above the 0.8 rolling radius. N1 repeats a stored reference, and an
                ' empty maximum weight leaves a field blank. Each gives its own message, answered
                ' by one Pulsar(OK).
                Rellenar("N2", radioEstatico:="0.95")(f)
                Rellenar("N2", radioEstatico:="0.85")(f)
                Rellenar("N1")(f)
                Campo(f, "txtPesMax").Text = ""
                Boton(f, "cmdAceptar")
                ' No save was accepted, so the form is still open and the test closes it itself.
                f.Close()
            End Sub, Pulsar(DialogResult.OK), Pulsar(DialogResult.OK), Pulsar(DialogResult.OK), Pulsar(DialogResult.OK))
        Assert.Equal({Texto("ERRDIAMETRO"), Texto("ERRRADIO"), Texto("REFDUPLI"), Texto("REQUERIDO")}, Mensajes)
        Assert.Equal({"N1"}, Filas(RejillaDe(lista)))
    End Sub

    <Fact>
    Public Sub LasPulgadasQueNoSonUnNumeroVacianLosMetros()
        Dim neumatico = Ficha()
        Campo(neumatico, "txtDiamLl_Pulg").Text = "24"
        ' 24 inches × 0.0254 = 0.6096 m, shown with the four decimals FormatNumber gives in the
        ' current culture.
        Assert.Equal(FormatNumber(0.6096, 4), Campo(neumatico, "txtDiamLl").Text)
        Campo(neumatico, "txtDiamLl_Pulg").Text = "-"
        ' A non-numeric entry blanks the metre field instead of leaving the previous 0.6096.
        Assert.Equal("", Campo(neumatico, "txtDiamLl").Text)
    End Sub

    <Fact>
    Public Sub NoEliminaUnNeumaticoQueUsaUnaPrediccion()
        Dim lista As Form = AbrirLista()
        Con(Sub() Boton(lista, "cmdAñadir"), Rellenar("N1"))
        ' A single prediction row that points at N1 through the subclass's column is enough to
        ' block the delete.
        Sql("INSERT INTO Predicciones (cod_referencia, " & CampoPrediccion & ") VALUES (?, ?)", "P1", "N1")
        Mensajes.Clear()
        Con(Sub() Boton(lista, "cmdEliminar"), Sub(f As Form)
                                                        Boton(f, "cmdAceptar")
                                                        f.Close()
                                                    End Sub, Pulsar(DialogResult.OK))
        ' Only REFPREDIC appears: the delete is refused before any AVISOELIMINAR question is
        ' asked.
        Assert.Equal({Texto("REFPREDIC")}, Mensajes)
        Assert.Equal({"N1"}, Filas(RejillaDe(lista)))
    End Sub

    <Fact>
    Public Sub BuscaPorCualquierFiltroYLimpia()
        Dim lista As Form = AbrirLista()
        Con(Sub() Boton(lista, "cmdAñadir"), Rellenar("N1", "ALFA"))
        Con(Sub() Boton(lista, "cmdAñadir"), Rellenar("N2", "BETA"))
        Con(Sub() Boton(lista, "cmdAñadir"), Rellenar("N3", "GAMMA"))
        Campo(lista, "txtReferencia").Text = "N1"
        Campo(lista, "txtModelo").Text = "GAM"
        Boton(lista, "cmdBuscar")
        ' Filters combine with OR, and the model matches part of a name: reference N1 finds N1 and
        ' GAM finds GAMMA.
        Assert.Equal({"N1", "N3"}, Filas(RejillaDe(lista)))
        Boton(lista, "cmdLimpiar")
        ' After Limpiar only the brand is set, and every tyre has brand MARCA, so ZZZ matches
        ' none.
        Campo(lista, "txtMarca").Text = "ZZZ"
        Boton(lista, "cmdBuscar")
        Assert.Empty(Filas(RejillaDe(lista)))
    End Sub

End Class

''' <summary>
''' Runs every base test against the rear-tyre menu item, form and prediction column.
''' </summary>
Public Class NeumaticoTraseroTests
    Inherits NeumaticoTests

    Protected Overrides Function Menu(ventana As MDITraccion) As ToolStripMenuItem
        Return ventana.mnuFicNeT
    End Function

    Protected Overrides ReadOnly Property CampoPrediccion As String = "cod_RefNeuTra"

    Protected Overrides Function Ficha() As Form
        Return New frmNeumaTra()
    End Function

End Class

''' <summary>
''' Runs every base test against the front-tyre menu item, form and prediction column.
''' </summary>
Public Class NeumaticoDelanteroTests
    Inherits NeumaticoTests

    Protected Overrides Function Menu(ventana As MDITraccion) As ToolStripMenuItem
        Return ventana.mnuFicNeD
    End Function

    Protected Overrides ReadOnly Property CampoPrediccion As String = "cod_RefNeuDel"

    Protected Overrides Function Ficha() As Form
        Return New frmNeumaDel()
    End Function

End Class
