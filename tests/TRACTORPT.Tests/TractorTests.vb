''' <summary>
''' Exercises the tractor list and frmTractores: Alta adds a tractor through Rellenar, then consult,
''' copy, modify and delete are checked on the grid. The form sums the axle loads into the total,
''' and its centre figure equals front load × wheelbase / total, e.g. 2000 × 2.5 / 5000 = 1, 2000 ×
''' 3 / 5000 = 1.2 and 2000 × 3 / 6000 = 1. A non-numeric load blanks both figures, and a zero total
''' blanks only the centre. Other tests cover a blank field, a repeated reference, no selected row,
''' and search by reference or model combined with OR.
''' </summary>
Public Class TractorTests
    Inherits Entorno

    Private Function AbrirLista() As frmListTractor
        Dim ventana = Principal()
        ventana.mnuFicTra.PerformClick()
        Return ventana.MdiChildren.OfType(Of frmListTractor).Single()
    End Function

    ' The answer that fills frmTractores with a tractor and accepts it.
    Private Shared Function Rellenar(referencia As String, modelo As String) As Action(Of Form)
        Return Sub(f)
                   Dim ficha = DirectCast(f, frmTractores)
                   ficha.txtRefer.Text = referencia
                   ficha.txtModelo.Text = modelo
                   ficha.txtPoten.Text = "100"
                   ficha.txtPesEjeTra.Text = "3000"
                   ficha.txtPesEjeDel.Text = "2000"
                   ficha.txtBatalla.Text = "2.5"
                   ficha.txtAltEng.Text = "0.6"
                   ficha.txtRelMeca.Text = "1.2"
                   ficha.cmdAceptar.PerformClick()
               End Sub
    End Function

    Private Function Alta(lista As frmListTractor, referencia As String, modelo As String) As frmListTractor
        Con(Sub() lista.cmdAñadir.PerformClick(), Rellenar(referencia, modelo))
        Return lista
    End Function

    <Fact>
    Public Sub AnadeConsultaCopiaModificaYElimina()
        Dim lista = Alta(AbrirLista(), "T1", "M1")
        Assert.Equal({Texto("INSERTOK")}, Mensajes)
        Assert.Equal("T1", lista.grdTractores.Rows(0).Cells(0).Value)
        Assert.Equal(5000.0, lista.grdTractores.Rows(0).Cells(5).Value)

        Dim leido As String = ""
        Con(Sub() lista.cmdConsul.PerformClick(),
            Sub(f)
                Dim ficha = DirectCast(f, frmTractores)
                leido = ficha.txtModelo.Text & " " & ficha.txtCentMasa.Text
                Assert.False(ficha.txtModelo.Enabled)
                ficha.cmdAceptar.PerformClick()
            End Sub)
        Assert.Equal("M1 1", leido)

        Con(Sub() lista.cmdCopiar.PerformClick(),
            Sub(f)
                Dim ficha = DirectCast(f, frmTractores)
                ficha.txtRefer.Text = "T2"
                ficha.cmdAceptar.PerformClick()
            End Sub)
        Assert.Equal({"T1", "T2"}, Filas(lista.grdTractores))
        Assert.Equal({1}, lista.grdTractores.SelectedCells.Cast(Of DataGridViewCell).Select(Function(c) c.RowIndex).Distinct())

        Con(Sub() lista.cmdModif.PerformClick(),
            Sub(f)
                Dim ficha = DirectCast(f, frmTractores)
                ficha.txtModelo.Text = "M2"
                ficha.cmdAceptar.PerformClick()
            End Sub)
        Assert.Equal("M2", lista.grdTractores.Rows(1).Cells(1).Value)

        Mensajes.Clear()
        Con(Sub() lista.cmdEliminar.PerformClick(), Sub(f) DirectCast(f, frmTractores).cmdAceptar.PerformClick(), Pulsar(DialogResult.Yes))
        Assert.Equal({Texto("AVISOELIMINAR"), Texto("DELETEOK")}, Mensajes)
        Assert.Equal({"T1"}, Filas(lista.grdTractores))
    End Sub

    <Fact>
    Public Sub ElPesoTotalYElCentroDeMasasSiguenALosEjes()
        Dim ficha As New frmTractores With {.xti_TipOpera = "ALTA"}
        ficha.txtPesEjeTra.Text = "3000"
        ficha.txtBatalla.Text = "2.5"
        ficha.txtPesEjeDel.Text = "2000"
        Assert.Equal("5000", ficha.txtPesTot.Text)
        Assert.Equal(FormatNumber(1, 4), ficha.txtCentMasa.Text)
        ficha.txtBatalla.Text = "3"
        Assert.Equal(FormatNumber(1.2, 4), ficha.txtCentMasa.Text)
        ficha.txtPesEjeTra.Text = "4000"
        Assert.Equal(FormatNumber(1, 4), ficha.txtCentMasa.Text)
        ficha.txtPesEjeTra.Text = "4000x"
        Assert.Equal({"", ""}, {ficha.txtPesTot.Text, ficha.txtCentMasa.Text})
        ficha.txtPesEjeTra.Text = "0"
        ficha.txtPesEjeDel.Text = "0"
        Assert.Equal({"0", ""}, {ficha.txtPesTot.Text, ficha.txtCentMasa.Text})
    End Sub

    <Fact>
    Public Sub RechazaUnCampoVacioYUnaReferenciaRepetida()
        Dim lista = Alta(AbrirLista(), "T1", "M1")
        Mensajes.Clear()
        Dim abierta As Boolean
        Con(Sub() lista.cmdAñadir.PerformClick(),
            Sub(f)
                DirectCast(f, frmTractores).cmdAceptar.PerformClick()
                Rellenar("T1", "M9")(f)
                abierta = f.Visible
                f.Close()
            End Sub, Pulsar(DialogResult.OK), Pulsar(DialogResult.OK))
        Assert.Equal({Texto("REQUERIDO"), Texto("REFDUPLI")}, Mensajes)
        Assert.True(abierta)
        Assert.Equal({"T1"}, Filas(lista.grdTractores))
    End Sub

    <Fact>
    Public Sub SinFilaSeleccionadaLoAvisa()
        Dim lista = Alta(AbrirLista(), "T1", "M1")
        Mensajes.Clear()
        lista.grdTractores.ClearSelection()
        Con(Sub() lista.cmdModif.PerformClick(), Pulsar(DialogResult.OK))
        Assert.Equal({Texto("NOROWSELECT")}, Mensajes)
    End Sub

    <Fact>
    Public Sub BuscaPorReferenciaOModeloYLimpia()
        Dim lista = Alta(Alta(Alta(AbrirLista(), "T1", "ALFA"), "T2", "BETA"), "X3", "GAMMA")
        lista.txtRefer.Text = "T1"
        lista.txtModelo.Text = "GAM"
        lista.cmdBuscar.PerformClick()
        Assert.Equal({"T1", "X3"}, Filas(lista.grdTractores))
        lista.cmdLimpiar.PerformClick()
        lista.cmdBuscar.PerformClick()
        Assert.Equal({"T1", "T2", "X3"}, Filas(lista.grdTractores))
    End Sub

End Class
