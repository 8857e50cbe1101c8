''' <summary>
''' Lists the records of the NeumatiTra table in a grid, filtered by reference, model, type and
''' brand, and acts as the launcher for the detail form frmNeumaTra. Each action button reads the
''' reference in the first cell of the selected row, opens frmNeumaTra modally in a mode given by
''' xti_TipOpera (ALTA, CONSULTA, COPIAR, MODIFICACION or BAJA), and then, except for consultation,
''' refills the grid with the current filter boxes. Buscar_BBDD fills the grid directly.
''' </summary>
Public Class frmListNeuTra
    Public primeraVez As Boolean = True
    Private Sub frmListNeuTra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The first load searches with every filter slot empty, whatever the text boxes hold.
        Buscar_BBDD("NeumatiTra", "", "", "", "", "", "", "", "", grdNeumaTra, "")

        ' The consult, delete, modify and copy buttons are enabled or disabled together from the
        ' grid's row count, and the search button repeats this check.
        If (grdNeumaTra.RowCount = -1) Then
            cmdConsul.Enabled = False
            cmdEliminar.Enabled = False
            cmdModif.Enabled = False
            cmdCopiar.Enabled = False
        Else
            cmdConsul.Enabled = True
            cmdEliminar.Enabled = True
            cmdModif.Enabled = True
            cmdCopiar.Enabled = True
        End If

        CargaCaption(Me)
        CargaCaptionGridView(Me, grdNeumaTra)

        ' The form takes 90% of the parent's client area, so a 1000x800 parent area gives a
        ' 900x720 form.
        Me.Width = 0.9 * Me.ParentForm.ClientSize.Width
        Me.Height = 0.9 * Me.ParentForm.ClientSize.Height
        Me.StartPosition = FormStartPosition.CenterParent

    End Sub

    Private Sub cmdAñadir_Click(sender As Object, e As EventArgs) Handles cmdAñadir.Click
        Dim f As New frmNeumaTra()

        ' A new record starts with no reference, and ShowDialog blocks until the detail form
        ' closes, so the refill that follows passes the reference left in its txtRef box as the
        ' final argument.
        f.xti_TipOpera = "ALTA"
        f.ShowDialog(Me)
        'Rellena el grid
        Buscar_BBDD("NeumatiTra", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaTra, f.txtRef.Text)

    End Sub

    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click

        ' The four filters go in the order reference, model, type, brand, and the other four
        ' filter slots stay empty.
        Buscar_BBDD("NeumatiTra", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaTra, "")

        If (grdNeumaTra.RowCount = -1) Then
            cmdConsul.Enabled = False
            cmdEliminar.Enabled = False
            cmdModif.Enabled = False
            cmdCopiar.Enabled = False
        Else
            cmdConsul.Enabled = True
            cmdEliminar.Enabled = True
            cmdModif.Enabled = True
            cmdCopiar.Enabled = True
        End If

    End Sub

    Private Sub cmdConsul_Click(sender As Object, e As EventArgs) Handles cmdConsul.Click
        Dim f As frmNeumaTra
        Dim mensaje As String = ""
        Dim numLinea As Integer

        ' Only an index above -1 counts as a selection, and column 0 of that row supplies the
        ' reference handed to the detail form.
        numLinea = getSelectedRow(grdNeumaTra)
        If (numLinea > -1) Then
            f = New frmNeumaTra()
            f.xti_TipOpera = "CONSULTA"
            f.txtRef.Text = grdNeumaTra.Rows(numLinea).Cells(0).Value
            f.ShowDialog(Me)
        Else
            ' The message text is looked up by key in the current language m_Idioma and returned
            ' through mensaje. The first row is selected before the message box so that the next
            ' click has a row.
            LeeMensaje("NOROWSELECT", m_Idioma, mensaje)
            If (grdNeumaTra.Rows.Count > 0) Then
                grdNeumaTra.Rows(0).Selected = True
            End If
            MsgBox(mensaje)
        End If

    End Sub

    Private Sub cmdCopiar_Click(sender As Object, e As EventArgs) Handles cmdCopiar.Click
        Dim f As frmNeumaTra
        Dim mensaje As String = ""
        Dim numLinea As Integer

        numLinea = getSelectedRow(grdNeumaTra)
        If (numLinea > -1) Then
            f = New frmNeumaTra()
            f.xti_TipOpera = "COPIAR"
            f.txtRef.Text = grdNeumaTra.Rows(numLinea).Cells(0).Value
            f.ShowDialog(Me)
            'Rellena el grid
            Buscar_BBDD("NeumatiTra", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaTra, f.txtRef.Text)

        Else
            LeeMensaje("NOROWSELECT", m_Idioma, mensaje)
            If (grdNeumaTra.Rows.Count > 0) Then
                grdNeumaTra.Rows(0).Selected = True
            End If
            MsgBox(mensaje)
        End If
    End Sub

    Private Sub cmdModif_Click(sender As Object, e As EventArgs) Handles cmdModif.Click
        Dim f As frmNeumaTra
        Dim mensaje As String = ""
        Dim numLinea As Integer

        numLinea = getSelectedRow(grdNeumaTra)
        If (numLinea > -1) Then
            f = New frmNeumaTra()
            f.xti_TipOpera = "MODIFICACION"
            f.txtRef.Text = grdNeumaTra.Rows(numLinea).Cells(0).Value
            f.ShowDialog(Me)
            'Rellena el grid
            Buscar_BBDD("NeumatiTra", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaTra, f.txtRef.Text)

        Else
            LeeMensaje("NOROWSELECT", m_Idioma, mensaje)
            If (grdNeumaTra.Rows.Count > 0) Then
                grdNeumaTra.Rows(0).Selected = True
            End If
            MsgBox(mensaje)
        End If
    End Sub

    Private Sub cmdEliminar_Click(sender As Object, e As EventArgs) Handles cmdEliminar.Click
        Dim f As frmNeumaTra
        Dim mensaje As String = ""
        Dim numLinea As Integer
        numLinea = getSelectedRow(grdNeumaTra)
        If (numLinea > -1) Then
            f = New frmNeumaTra()
            f.xti_TipOpera = "BAJA"
            f.txtRef.Text = grdNeumaTra.Rows(numLinea).Cells(0).Value
            ' The refresh after a delete passes an empty final argument, unlike after add, copy or
            ' modify.
            f.ShowDialog(Me)
            'Rellena el grid
            Buscar_BBDD("NeumatiTra", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaTra, "")
        Else
            LeeMensaje("NOROWSELECT", m_Idioma, mensaje)
            If (grdNeumaTra.Rows.Count > 0) Then
                grdNeumaTra.Rows(0).Selected = True
            End If
            MsgBox(mensaje)
        End If

    End Sub

    Private Sub cmdExcel_Click(sender As Object, e As EventArgs) Handles cmdExcel.Click
        ' The grid is passed as it stands, so the export holds the rows of the last search.
        Exportar_Excel(grdNeumaTra)
    End Sub

    Private Sub cmdLimpiar_Click(sender As Object, e As EventArgs) Handles cmdLimpiar.Click
        ' Only the filter boxes are cleared, and the grid keeps its rows until the next search.
        txtMarca.Text = ""
        txtModelo.Text = ""
        txtReferencia.Text = ""
        txtTipo.Text = ""
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub frmListNeuTra_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The primeraVez flag makes the first-row selection happen only on the first activation,
        ' not each time focus returns after a modal dialog closes.
        If primeraVez = True Then
            Me.grdNeumaTra.Rows(0).Selected = True
            primeraVez = False
        End If
    End Sub

    Private Sub grdNeumaTra_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdNeumaTra.CellContentDoubleClick
        Dim f As frmNeumaTra
        ' This handler opens the detail form in consultation mode like the consult button, but
        ' with no selection it does nothing and shows no message.
        Dim numLinea As Integer = getSelectedRow(grdNeumaTra)
        If (numLinea > -1) Then
            f = New frmNeumaTra()
            f.xti_TipOpera = "CONSULTA"
            f.txtRef.Text = grdNeumaTra.Rows(numLinea).Cells(0).Value
            f.ShowDialog(Me)
        End If
    End Sub

    Private Sub frmListNeuTra_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The grid is re-laid out on every resize of the form, including the resize done during
        ' load.
        autoDimenNeumaTra(Me, grdNeumaTra)
    End Sub
End Class
