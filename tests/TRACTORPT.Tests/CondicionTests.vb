Public Class CondicionTests
    Inherits Entorno

    Private Function AbrirLista() As frmListCondi
        Dim ventana = Principal()
        ventana.toolFichCondiciones.PerformClick()
        ' Single fails the test unless exactly one conditions list is among the MDI children.
        Return ventana.MdiChildren.OfType(Of frmListCondi).Single()
    End Function

    Private Shared Function Rellenar(referencia As String) As Action(Of Form)
        Return Sub(f)
                   Dim ficha = DirectCast(f, frmCondiciones)
                   ficha.txtRef.Text = referencia
                   ficha.txtIndCono.Text = "800"
                   ficha.txtFuerTracHor.Text = "1500"
                   ficha.cmdAceptar.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub AnadeConsultaCopiaModificaYElimina()
        Dim lista = AbrirLista()
        Con(Sub() lista.cmdAñadir.PerformClick(), Rellenar("C1"))
        Assert.Equal({"C1"}, Filas(lista.grdCondiciones))

        Dim leido As String = ""
        Con(Sub() lista.cmdConsul.PerformClick(), Sub(f)
                                                      leido = DirectCast(f, frmCondiciones).txtIndCono.Text
                                                      DirectCast(f, frmCondiciones).cmdAceptar.PerformClick()
                                                  End Sub)
        Assert.Equal("800", leido)

        Con(Sub() lista.cmdCopiar.PerformClick(), Sub(f)
                                                       DirectCast(f, frmCondiciones).txtRef.Text = "C2"
                                                       DirectCast(f, frmCondiciones).cmdAceptar.PerformClick()
                                                   End Sub)
        Assert.Equal({"C1", "C2"}, Filas(lista.grdCondiciones))

        Con(Sub() lista.cmdModif.PerformClick(), Sub(f)
                                                     DirectCast(f, frmCondiciones).txtFuerTracHor.Text = "2000"
                                                     DirectCast(f, frmCondiciones).cmdAceptar.PerformClick()
                                                 End Sub)
        ' The change lands on the second row, C2, so Modify acts on the row that is current after
        ' the copy; the column reads back as the Double 2000.0.
        Assert.Equal(2000.0, CType(lista.grdCondiciones.DataSource, DataTable).Rows(1)("qnu_TracHor"))

        ' The delete first shows the card, which is accepted, then asks for a confirmation,
        ' answered Yes.
        Con(Sub() lista.cmdEliminar.PerformClick(), Sub(f) DirectCast(f, frmCondiciones).cmdAceptar.PerformClick(), Pulsar(DialogResult.Yes))
        Assert.Equal({"C1"}, Filas(lista.grdCondiciones))
    End Sub

    <Fact>
    Public Sub NoEliminaUnaCondicionQueUsaUnaPrediccionNiRepiteReferencia()
        Dim lista = AbrirLista()
        Con(Sub() lista.cmdAñadir.PerformClick(), Rellenar("C1"))
        ' Written straight to the database, this prediction points at C1 through cod_RefCondi,
        ' which is what makes the delete below refuse.
        Sql("INSERT INTO Predicciones (cod_referencia, cod_RefCondi) VALUES (?, ?)", "P1", "C1")
        ' Emptied here so that only the two refusal messages below are compared.
        Mensajes.Clear()
        Con(Sub() lista.cmdEliminar.PerformClick(), Sub(f)
                                                        DirectCast(f, frmCondiciones).cmdAceptar.PerformClick()
                                                        f.Close()
                                                    End Sub, Pulsar(DialogResult.OK))
        Con(Sub() lista.cmdAñadir.PerformClick(), Sub(f)
                                                      Rellenar("C1")(f)
                                                      f.Close()
                                                  End Sub, Pulsar(DialogResult.OK))
        Assert.Equal({Texto("REFPREDIC"), Texto("REFDUPLI")}, Mensajes)
        Assert.Equal({"C1"}, Filas(lista.grdCondiciones))
    End Sub

    <Fact>
    Public Sub ExportaLaListaAExcel()
        Dim lista = AbrirLista()
        ' C2 has only a reference, so its other columns are empty, and the export must still write
        ' its row with an empty description.
        Sql("INSERT INTO Condiciones (cod_referencia) VALUES (?)", "C2")
        Con(Sub() lista.cmdAñadir.PerformClick(), Rellenar("C1"))
        Con(Sub() lista.cmdExcel.PerformClick())
        Dim libro = Salida.ToString()
        Assert.Contains("Excel: workbook added from template ", libro)
        Assert.Contains("Exportar.xlt", libro)
        ' C1 lands on row 2 and C2 on row 3 even though C2 was inserted first; row 1 holds the
        ' column names.
        For Each celda In {"(1, 1) = cod_referencia", "(1, 2) = qnu_IndCono", "(1, 4) = txt_descripcion", "(2, 1) = C1", "(2, 2) = 800", "(2, 3) = 1500", "(3, 1) = C2", "(3, 4) = "}
            ' The trailing NewLine makes "(3, 4) = " match only an empty value and "(2, 2) = 800"
            ' not match a longer number.
            Assert.Contains("Excel: cell " & celda & Environment.NewLine, libro)
        Next
        ' No cell in row 4 shows that only the two records are exported, not the grid's empty
        ' new-row line.
        Assert.DoesNotContain("(4, 1)", libro)
    End Sub

End Class
