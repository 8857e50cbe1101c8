Public Class frmListNeuDel
    ''' <summary>
    ''' The grid is loaded with every filter empty, the same arguments that Buscar sends after
    ''' Limpiar.
    ''' </summary>
    Private Sub frmListNeuDel_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Cargamos los datos en el grid
        Call Buscar_BBDD("NeumatiDel", "", "", "", "", "", "", "", "", grdNeumaDel, "")

        If grdNeumaDel.RowCount = -1 Then  'Si el grid esta vacio --> table vacio --> sin registros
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

        Call CargaCaption(Me)
        Call CargaCaptionGridView(Me, grdNeumaDel)

        ' The form is sized to 90% of its parent's client area, so ParentForm must be set before
        ' Load runs. For example, a client width of 1000 gives a width of 900.
        Me.Width = 0.9 * Me.ParentForm.ClientSize.Width
        Me.Height = 0.9 * Me.ParentForm.ClientSize.Height

        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

    Private Sub cmdAñadir_Click(sender As Object, e As EventArgs) Handles cmdAñadir.Click
        'abrimos el formulario frmNeumaDel con tipo de operativa
        Dim fietcn As New frmNeumaDel
        fietcn.xti_TipOpera = "ALTA"
        ' ShowDialog blocks until the detail form closes, so the grid refresh below sees its
        ' changes. A form closed after ShowDialog is not disposed, so its txtRef can still be read
        ' for the refresh.
        fietcn.ShowDialog(Me)

        'Cargamos los datos en el grid 
        Call Buscar_BBDD("NeumatiDel", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaDel, fietcn.txtRef.Text)
    End Sub

    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click

        Call Buscar_BBDD("NeumatiDel", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaDel, "")

        If grdNeumaDel.RowCount = -1 Then  'Si el grid esta vacio --> table vacio --> sin registros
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
        Dim li_row As Integer
        Dim ls_mensaje As String = ""

        'Obtenemos el registro seleccionado en el grid
        li_row = getSelectedRow(grdNeumaDel)
        If li_row > -1 Then
            'abrimos el formulario frmNeumaDel con tipo de operativa
            Dim fietcn As New frmNeumaDel
            fietcn.xti_TipOpera = "CONSULTA"
            ' Cells(0) is the cod_referencia column, the first one added to the grid. The detail
            ' form receives the tyre through this reference, so it must stay the first column.
            fietcn.txtRef.Text = grdNeumaDel.Rows(li_row).Cells(0).Value
            fietcn.ShowDialog(Me)
        Else
            'Sacamos mensaje de información -> no hay ningún registro seleccionado
            Call LeeMensaje("NOROWSELECT", m_Idioma, ls_mensaje)
            ' When no row is selected, the first row is selected so that the next click finds a
            ' record. The Count check keeps an empty grid from being indexed.
            If grdNeumaDel.Rows.Count > 0 Then
                grdNeumaDel.Rows(0).Selected = True
            End If
            MsgBox(ls_mensaje)
        End If
    End Sub

    Private Sub cmdCopiar_Click(sender As Object, e As EventArgs) Handles cmdCopiar.Click
        Dim li_row As Integer
        Dim ls_mensaje As String = ""

        'Obtenemos el registro seleccionado en el grid
        li_row = getSelectedRow(grdNeumaDel)
        If li_row > -1 Then
            'abrimos el formulario frmNeumaDel con tipo de operativa
            Dim fietcn As New frmNeumaDel
            fietcn.xti_TipOpera = "COPIAR"
            fietcn.txtRef.Text = grdNeumaDel.Rows(li_row).Cells(0).Value
            fietcn.ShowDialog(Me)

            'Cargamos los datos en el grid
            Call Buscar_BBDD("NeumatiDel", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaDel, fietcn.txtRef.Text)
        Else
            'Sacamos mensaje de información -> no hay ningún registro seleccionado
            Call LeeMensaje("NOROWSELECT", m_Idioma, ls_mensaje)
            If grdNeumaDel.Rows.Count > 0 Then
                grdNeumaDel.Rows(0).Selected = True
            End If
            MsgBox(ls_mensaje)
        End If
    End Sub

    Private Sub cmdModif_Click(sender As Object, e As EventArgs) Handles cmdModif.Click
        Dim li_row As Integer
        Dim ls_mensaje As String = ""

        'Obtenemos el registro seleccionado en el grid
        li_row = getSelectedRow(grdNeumaDel)
        If li_row > -1 Then
            'abrimos el formulario frmNeumaDel con tipo de operativa
            Dim fietcn As New frmNeumaDel
            fietcn.xti_TipOpera = "MODIFICACION"
            fietcn.txtRef.Text = grdNeumaDel.Rows(li_row).Cells(0).Value
            fietcn.ShowDialog(Me)

            'Cargamos los datos en el grid
            Call Buscar_BBDD("NeumatiDel", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaDel, fietcn.txtRef.Text)
        Else
            'Sacamos mensaje de información -> no hay ningún registro seleccionado
            Call LeeMensaje("NOROWSELECT", m_Idioma, ls_mensaje)
            If grdNeumaDel.Rows.Count > 0 Then
                grdNeumaDel.Rows(0).Selected = True
            End If
            MsgBox(ls_mensaje)
        End If
    End Sub

    Private Sub cmdEliminar_Click(sender As Object, e As EventArgs) Handles cmdEliminar.Click
        Dim li_row As Integer
        Dim ls_mensaje As String = ""

        'Obtenemos el registro seleccionado en el grid
        li_row = getSelectedRow(grdNeumaDel)
        If li_row > -1 Then
            'abrimos el formulario frmNeumaDel con tipo de operativa
            Dim fietcn As New frmNeumaDel
            ' Unlike the other operations, the refresh after a delete passes an empty last
            ' argument instead of the detail form's reference.
            fietcn.xti_TipOpera = "BAJA"
            fietcn.txtRef.Text = grdNeumaDel.Rows(li_row).Cells(0).Value
            fietcn.ShowDialog(Me)

            'Cargamos los datos en el grid 
            Call Buscar_BBDD("NeumatiDel", txtReferencia.Text, txtModelo.Text, txtTipo.Text, txtMarca.Text, "", "", "", "", grdNeumaDel, "")
        Else
            'Sacamos mensaje de información -> no hay ningún registro seleccionado
            Call LeeMensaje("NOROWSELECT", m_Idioma, ls_mensaje)
            If grdNeumaDel.Rows.Count > 0 Then
                grdNeumaDel.Rows(0).Selected = True
            End If
            MsgBox(ls_mensaje)
        End If
    End Sub
    Private Sub cmdExcel_Click(sender As Object, e As EventArgs) Handles cmdExcel.Click

        'Llamamos a la funcion para exportar el listado al Osheet 
        Call Exportar_Excel(grdNeumaDel)
    End Sub

    Private Sub cmdLimpiar_Click(sender As Object, e As EventArgs) Handles cmdLimpiar.Click
        ' Only the filters are cleared here. The grid keeps its rows until Buscar is pressed
        ' again.
        txtMarca.Text = ""
        txtModelo.Text = ""
        txtReferencia.Text = ""
        txtTipo.Text = ""
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Public primeraVez As Boolean = True
    ''' <summary>
    ''' Activated fires every time the form regains focus, including after each detail dialog
    ''' closes. The flag limits the automatic selection of the first row to the first activation, so
    ''' later activations keep the user's selection.
    ''' </summary>
    Private Sub frmListNeuDel_Activated(sender As Object, e As EventArgs) Handles MyClass.Activated

        If primeraVez Then
            'Marcamos la primera fila
            grdNeumaDel.Rows(0).Selected = True
        End If

        primeraVez = False
    End Sub

    ' Gestión del botón de doble click del mouse
    Private Sub grdNeumaDel_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdNeumaDel.CellContentDoubleClick
        Dim li_row As Integer

        'Obtenemos el registro seleccionado en el grid
        li_row = getSelectedRow(grdNeumaDel)
        ' A double-click opens the same read-only view as Consultar, but it shows no message when
        ' no row is selected.
        If li_row > -1 Then
            'abrimos el formulario frmNeumaDel con tipo de operativa
            Dim fietcn As New frmNeumaDel
            fietcn.xti_TipOpera = "CONSULTA"
            fietcn.txtRef.Text = grdNeumaDel.Rows(li_row).Cells(0).Value
            fietcn.ShowDialog(Me)
        End If
    End Sub

    Private Sub frmListNeuDel_Resize(sender As Object, e As EventArgs) Handles MyClass.Resize
        ' This runs on every resize, including the one that Load causes when it sets Width and
        ' Height.
        autoDimenNeumaDel(Me, grdNeumaDel)
    End Sub
End Class
