''' <summary>
''' Lists the "Condiciones" records in a grid and opens frmCondiciones as a modal dialog to add,
''' view, copy, modify or delete one. Grid loading goes through vbmBaseDatos.Buscar_BBDD, filtered
''' by the text in txtReferencia. Each per-record action reads the reference from the first cell of
''' the selected row and passes the mode to the dialog through xti_TipOpera before ShowDialog. Every
''' action except viewing reloads the grid after the dialog closes, so the list reflects any change
''' the dialog made.
''' </summary>
Public Class frmListCondi
    '****************************************************************************
    '                             VARIABLES GLOBALES
    '****************************************************************************
    Public primeraVez As Boolean = True

    '****************************************************************************
    '                             EVENTOS
    '****************************************************************************

#Region " Eventos del Formulario "
    Private Sub frmListCondi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vbmControles.CargaCaption(Me)
        vbmControles.CargaCaptionGridView(Me, Me.grdCondiciones)
        ' Initial load passes an empty reference filter and an empty final argument.
        vbmBaseDatos.Buscar_BBDD("Condiciones", "", "", "", "", "", "", "", "", grdCondiciones, "")

        ' All four row-dependent buttons are switched together; the same test is repeated after
        ' each search.
        If grdCondiciones.RowCount = -1 Then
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

        ' Sizes the form to 90% of the parent's client area, e.g. a 1000x600 parent gives 900x540.
        ' ParentForm must not be Nothing here, or reading ClientSize throws.
        Me.Width = 0.9 * Me.ParentForm.ClientSize.Width
        Me.Height = 0.9 * Me.ParentForm.ClientSize.Height
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

    Private Sub cmdAñadir_Click(sender As Object, e As EventArgs) Handles cmdAñadir.Click
        Dim MiCondiciones As New frmCondiciones()
        MiCondiciones.xti_TipOpera = "ALTA"
        MiCondiciones.ShowDialog(Me)
        ' Reloads with the current filter and passes the reference left in the dialog's txtRef as
        ' the last argument.
        vbmBaseDatos.Buscar_BBDD("Condiciones", Me.txtReferencia.Text, "", "", "", "", "", "", "", grdCondiciones, MiCondiciones.txtRef.Text)
    End Sub

    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click
        ' Unlike Load, a search uses the text in txtReferencia as the filter.
        vbmBaseDatos.Buscar_BBDD("Condiciones", Me.txtReferencia.Text, "", "", "", "", "", "", "", grdCondiciones, "")
        If grdCondiciones.RowCount = -1 Then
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

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub cmdConsul_Click(sender As Object, e As EventArgs) Handles cmdConsul.Click
        Dim Fila As Integer
        Dim s_Result As String
        ' A value of -1 or lower from getSelectedRow is treated as no selection.
        Fila = vbmControles.getSelectedRow(Me.grdCondiciones)
        If Fila > -1 Then
            Dim MiConsulta As New frmCondiciones()
            MiConsulta.xti_TipOpera = "CONSULTA"
            ' Column 0 of the grid is taken as the record's reference; the dialog is expected to
            ' load the record from it.
            MiConsulta.txtRef.Text = Me.grdCondiciones.Rows(Fila).Cells(0).Value
            ' View mode only, so the grid is not reloaded afterwards.
            MiConsulta.ShowDialog(Me)
        Else
            s_Result = ""
            ' s_Result starts empty and receives the NOROWSELECT text in the language held in
            ' m_Idioma.
            vbmBaseDatos.LeeMensaje("NOROWSELECT", vbmGeneral.m_Idioma, s_Result)
            ' The first row is selected before the message appears, so a retry has a selection;
            ' skipped when the grid is empty.
            If grdCondiciones.Rows.Count > 0 Then
                grdCondiciones.Rows(0).Selected = True
            End If
            MsgBox(s_Result)
        End If
    End Sub

    Private Sub cmdCopiar_Click(sender As Object, e As EventArgs) Handles cmdCopiar.Click
        Dim Fila As Integer
        Dim s_Result As String
        Fila = vbmControles.getSelectedRow(Me.grdCondiciones)
        If Fila > -1 Then
            Dim MiCopia As New frmCondiciones()
            MiCopia.xti_TipOpera = "COPIAR"
            MiCopia.txtRef.Text = Me.grdCondiciones.Rows(Fila).Cells(0).Value
            MiCopia.ShowDialog(Me)
            ' The copy dialog's txtRef, possibly changed to the new reference, goes to the reload
            ' as the last argument.
            vbmBaseDatos.Buscar_BBDD("Condiciones", Me.txtReferencia.Text, "", "", "", "", "", "", "", grdCondiciones, MiCopia.txtRef.Text)
        Else
            s_Result = ""
            vbmBaseDatos.LeeMensaje("NOROWSELECT", vbmGeneral.m_Idioma, s_Result)
            If grdCondiciones.Rows.Count > 0 Then
                grdCondiciones.Rows(0).Selected = True
            End If
            MsgBox(s_Result)
        End If
    End Sub

    Private Sub cmdModif_Click(sender As Object, e As EventArgs) Handles cmdModif.Click
        Dim Fila As Integer
        Dim s_Result As String
        Fila = vbmControles.getSelectedRow(Me.grdCondiciones)
        If Fila > -1 Then
            Dim MiModif As New frmCondiciones()
            MiModif.xti_TipOpera = "MODIFICACION"
            MiModif.txtRef.Text = Me.grdCondiciones.Rows(Fila).Cells(0).Value
            MiModif.ShowDialog(Me)
            ' Same refresh as after copying, with the reference from the modify dialog.
            vbmBaseDatos.Buscar_BBDD("Condiciones", Me.txtReferencia.Text, "", "", "", "", "", "", "", grdCondiciones, MiModif.txtRef.Text)
        Else
            s_Result = ""
            vbmBaseDatos.LeeMensaje("NOROWSELECT", vbmGeneral.m_Idioma, s_Result)
            If grdCondiciones.Rows.Count > 0 Then
                grdCondiciones.Rows(0).Selected = True
            End If
            MsgBox(s_Result)
        End If
    End Sub

    Private Sub cmdEliminar_Click(sender As Object, e As EventArgs) Handles cmdEliminar.Click
        Dim Fila As Integer
        Dim s_Result As String
        Fila = vbmControles.getSelectedRow(Me.grdCondiciones)
        If Fila > -1 Then
            Dim MiEliminar As New frmCondiciones()
            MiEliminar.xti_TipOpera = "BAJA"
            MiEliminar.txtRef.Text = Me.grdCondiciones.Rows(Fila).Cells(0).Value
            MiEliminar.ShowDialog(Me)
            ' After a deletion the last argument is empty, since the deleted reference is not
            ' passed on.
            vbmBaseDatos.Buscar_BBDD("Condiciones", Me.txtReferencia.Text, "", "", "", "", "", "", "", grdCondiciones, "")
        Else
            s_Result = ""
            vbmBaseDatos.LeeMensaje("NOROWSELECT", vbmGeneral.m_Idioma, s_Result)
            If grdCondiciones.Rows.Count > 0 Then
                grdCondiciones.Rows(0).Selected = True
            End If
            MsgBox(s_Result)
        End If
    End Sub

    Private Sub cmdExcel_Click(sender As Object, e As EventArgs) Handles cmdExcel.Click
        ' Exports the grid as currently loaded, so it reflects the last search filter.
        vbmControles.Exportar_Excel(grdCondiciones)

    End Sub

    Private Sub cmdLimpiar_Click(sender As Object, e As EventArgs) Handles cmdLimpiar.Click
        ' Only clears the filter text; the grid keeps its rows until the next search.
        Me.txtReferencia.Text = ""
    End Sub

    Private Sub frmListCondi_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Selects the first row only on the first activation and only if rows exist.
        If primeraVez = True AndAlso Me.grdCondiciones.Rows.Count > 0 Then
            Me.grdCondiciones.Rows(0).Selected = True
        End If
        ' Cleared even when the grid was empty, so later activations never force a selection.
        primeraVez = False
    End Sub
    ''' <summary>
    ''' Double-clicking a cell's content acts like the view button but shows no message when nothing
    ''' is selected.
    ''' </summary>
    Private Sub grdCondiciones_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdCondiciones.CellContentDoubleClick
        Dim Fila As Integer
        Fila = vbmControles.getSelectedRow(Me.grdCondiciones)
        If Fila > -1 Then
            Dim MiConsulta As New frmCondiciones()
            MiConsulta.xti_TipOpera = "CONSULTA"
            MiConsulta.txtRef.Text = Me.grdCondiciones.Rows(Fila).Cells(0).Value
            MiConsulta.ShowDialog(Me)
        End If
    End Sub
#End Region
    Private Sub frmListCondi_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Re-lays out the grid each time the form is resized, including the resize done in Load.
        vbmControles.autoDimenCondiciones(Me, Me.grdCondiciones)
    End Sub
End Class
