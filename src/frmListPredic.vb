''' <summary>
''' Lists prediction records in a grid, filters them by reference, tractor, tyre and condition
''' boxes, and opens a modal frmPrediccion dialog to add, view, copy, modify or delete one. Every
''' action that can change data calls Buscar_BBDD again once the dialog closes, using the current
''' filter boxes, so the grid reflects the change. Row actions read the reference from the first
''' cell of the selected row, and warn with a localized message when no row is selected.
''' </summary>
Public Class frmListPredic
    ''' <summary>
    ''' Stays True until the first Activated event, so the forced selection of the first row happens
    ''' only once.
    ''' </summary>
    Public primeraVez As Boolean = True

    Private Sub frmListPredic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the Predicciones table of the typed dataset, then Buscar_BBDD loads the grid with
        ' every filter argument empty.
        Me.PrediccionesTableAdapter1.Fill(Me.DBTraccion_con_DatosDataSet8.Predicciones)
        Buscar_BBDD("Predicciones", "", "", "", "", "", "", "", "", Me.grdPrediccion, "")

        If Me.grdPrediccion.RowCount = -1 Then
            Me.cmdConsul.Enabled = False
            Me.cmdEliminar.Enabled = False
            Me.cmdModif.Enabled = False
            Me.cmdCopiar.Enabled = False
        Else
            Me.cmdConsul.Enabled = True
            Me.cmdEliminar.Enabled = True
            Me.cmdModif.Enabled = True
            Me.cmdCopiar.Enabled = True
        End If

        CargaCaption(Me)
        CargaCaptionGridView(Me, Me.grdPrediccion)

        ' The form is sized to 90% of its parent's client area, for example 1000 by 800 becomes
        ' 900 by 720. This needs a parent form to exist when the form loads.
        Me.Width = CInt(0.9 * Me.ParentForm.ClientSize.Width)
        Me.Height = CInt(0.9 * Me.ParentForm.ClientSize.Height)
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

    Private Sub cmdAñadir_Click(sender As Object, e As EventArgs) Handles cmdAñadir.Click
        Dim frmPrediccion_Alta As New frmPrediccion

        ' The operation is chosen by the string in xti_TipOpera. ShowDialog blocks, so the refresh
        ' below runs only after the dialog closes.
        frmPrediccion_Alta.xti_TipOpera = "ALTA"
        frmPrediccion_Alta.ShowDialog(Me)

        ' Reapplies the current filters. The last argument is the reference left in the dialog's
        ' text box, where Load and the plain search pass an empty string.
        Buscar_BBDD("Predicciones", Me.txtReferencia.Text, "", "", "", Me.txtRefTractor.Text, Me.txtRefNeuTra.Text, Me.txtRefNeuDel.Text, Me.txtRefCondi.Text, Me.grdPrediccion, frmPrediccion_Alta.txtReferencia.Text)
    End Sub

    ''' <summary>
    ''' Only the filter boxes are cleared. The grid keeps its rows until Buscar is pressed.
    ''' </summary>
    Private Sub cmdLimpiar_Click(sender As Object, e As EventArgs) Handles cmdLimpiar.Click
        Me.txtRefNeuTra.Text = ""
        Me.txtRefNeuDel.Text = ""
        Me.txtReferencia.Text = ""
        Me.txtRefTractor.Text = ""
        Me.txtRefCondi.Text = ""
    End Sub

    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click
        ' The three empty strings fill argument slots that this form has no filter boxes for.
        Buscar_BBDD("Predicciones", Me.txtReferencia.Text, "", "", "", Me.txtRefTractor.Text, Me.txtRefNeuTra.Text, Me.txtRefNeuDel.Text, Me.txtRefCondi.Text, Me.grdPrediccion, "")

        If Me.grdPrediccion.RowCount = -1 Then
            Me.cmdConsul.Enabled = False
            Me.cmdEliminar.Enabled = False
            Me.cmdModif.Enabled = False
            Me.cmdCopiar.Enabled = False
        Else
            Me.cmdConsul.Enabled = True
            Me.cmdEliminar.Enabled = True
            Me.cmdModif.Enabled = True
            Me.cmdCopiar.Enabled = True
        End If
    End Sub

    Private Sub cmdConsul_Click(sender As Object, e As EventArgs) Handles cmdConsul.Click
        ' getSelectedRow gives the row index. The check below treats -1 as no selection.
        Dim intIndiceSelectedRows As Integer = getSelectedRow(Me.grdPrediccion)
        Dim mensaje As String = ""

        If intIndiceSelectedRows > -1 Then
            Dim frmPrediccion_Consulta As New frmPrediccion

            frmPrediccion_Consulta.xti_TipOpera = "CONSULTA"
            ' The first cell holds the reference the dialog uses to identify the record.
            frmPrediccion_Consulta.txtReferencia.Text = Me.grdPrediccion.Rows(intIndiceSelectedRows).Cells(0).Value
            frmPrediccion_Consulta.ShowDialog(Me)
        Else
            ' Reads the NOROWSELECT text in the current language into mensaje. The first row is
            ' then selected so that a retry has a target.
            LeeMensaje("NOROWSELECT", m_Idioma, mensaje)
            If Me.grdPrediccion.Rows.Count > 0 Then
                Me.grdPrediccion.Rows(0).Selected = True
            End If

            MsgBox(mensaje)
        End If
    End Sub

    Private Sub cmdCopiar_Click(sender As Object, e As EventArgs) Handles cmdCopiar.Click
        Dim intIndiceSelectedRows As Integer = getSelectedRow(Me.grdPrediccion)
        Dim mensaje As String = ""

        If intIndiceSelectedRows > -1 Then
            Dim frmPrediccion_Copiar As New frmPrediccion

            frmPrediccion_Copiar.xti_TipOpera = "COPIAR"
            ' The copy dialog starts from the selected reference. Whatever reference its box holds
            ' on close is passed to the refresh.
            frmPrediccion_Copiar.txtReferencia.Text = Me.grdPrediccion.Rows(intIndiceSelectedRows).Cells(0).Value
            frmPrediccion_Copiar.ShowDialog(Me)

            Buscar_BBDD("Predicciones", Me.txtReferencia.Text, "", "", "", Me.txtRefTractor.Text, Me.txtRefNeuTra.Text, Me.txtRefNeuDel.Text, Me.txtRefCondi.Text, Me.grdPrediccion, frmPrediccion_Copiar.txtReferencia.Text)
        Else
            LeeMensaje("NOROWSELECT", m_Idioma, mensaje)
            If Me.grdPrediccion.Rows.Count > 0 Then
                Me.grdPrediccion.Rows(0).Selected = True
            End If

            MsgBox(mensaje)
        End If
    End Sub

    Private Sub cmdModif_Click(sender As Object, e As EventArgs) Handles cmdModif.Click
        Dim intIndiceSelectedRows As Integer = getSelectedRow(Me.grdPrediccion)
        Dim mensaje As String = ""

        If intIndiceSelectedRows > -1 Then
            Dim frmPrediccion_Modif As New frmPrediccion

            frmPrediccion_Modif.xti_TipOpera = "MODIFICACION"
            frmPrediccion_Modif.txtReferencia.Text = Me.grdPrediccion.Rows(intIndiceSelectedRows).Cells(0).Value
            frmPrediccion_Modif.ShowDialog(Me)

            Buscar_BBDD("Predicciones", Me.txtReferencia.Text, "", "", "", Me.txtRefTractor.Text, Me.txtRefNeuTra.Text, Me.txtRefNeuDel.Text, Me.txtRefCondi.Text, Me.grdPrediccion, frmPrediccion_Modif.txtReferencia.Text)
        Else
            LeeMensaje("NOROWSELECT", m_Idioma, mensaje)
            If Me.grdPrediccion.Rows.Count > 0 Then
                Me.grdPrediccion.Rows(0).Selected = True
            End If

            MsgBox(mensaje)
        End If
    End Sub

    Private Sub cmdEliminar_Click(sender As Object, e As EventArgs) Handles cmdEliminar.Click
        Dim intIndiceSelectedRows As Integer = getSelectedRow(Me.grdPrediccion)
        Dim mensaje As String = ""

        If intIndiceSelectedRows > -1 Then
            Dim frmPrediccion_Baja As New frmPrediccion

            frmPrediccion_Baja.xti_TipOpera = "BAJA"
            frmPrediccion_Baja.txtReferencia.Text = Me.grdPrediccion.Rows(intIndiceSelectedRows).Cells(0).Value
            frmPrediccion_Baja.ShowDialog(Me)

            ' Unlike add, copy and modify, the refresh after a delete passes an empty last
            ' argument.
            Buscar_BBDD("Predicciones", Me.txtReferencia.Text, "", "", "", Me.txtRefTractor.Text, Me.txtRefNeuTra.Text, Me.txtRefNeuDel.Text, Me.txtRefCondi.Text, Me.grdPrediccion, "")
        Else
            LeeMensaje("NOROWSELECT", m_Idioma, mensaje)
            If Me.grdPrediccion.Rows.Count > 0 Then
                Me.grdPrediccion.Rows(0).Selected = True
            End If

            MsgBox(mensaje)
        End If
    End Sub

    Private Sub cmdExcel_Click(sender As Object, e As EventArgs) Handles cmdExcel.Click
        ' Passes the grid itself, not the filled dataset table.
        Exportar_Excel(Me.grdPrediccion)
    End Sub

    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub

    Private Sub frmListPredic_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus. The flag limits the forced selection
        ' to the first time.
        If primeraVez = True Then
            'Forzar la selección! da un resaltado!
            grdPrediccion.Rows(0).Selected = True
        End If
        primeraVez = False
    End Sub

    Private Sub grdPrediccion_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdPrediccion.CellContentDoubleClick
        ' Uses the selected row rather than e.RowIndex, the same way cmdConsul does. When nothing
        ' is selected it does nothing and shows no message. Viewing changes no data, so no refresh
        ' follows.
        Dim intIndiceSelectedRows As Integer = getSelectedRow(Me.grdPrediccion)

        If intIndiceSelectedRows > -1 Then
            Dim frmPrediccion_Consulta As New frmPrediccion

            frmPrediccion_Consulta.xti_TipOpera = "CONSULTA"
            frmPrediccion_Consulta.txtReferencia.Text = Me.grdPrediccion.Rows(intIndiceSelectedRows).Cells(0).Value
            frmPrediccion_Consulta.ShowDialog(Me)
        End If
    End Sub

    Private Sub frmListPredic_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Also runs when Load sets Width and Height, so the grid layout follows the initial
        ' sizing.
        autoDimenPrediccion(Me, Me.grdPrediccion)
    End Sub
End Class
