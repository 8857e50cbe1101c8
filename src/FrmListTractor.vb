''' <summary>
''' A list window for tractor records: on load it fills grdTractores through Buscar_BBDD, enables
''' the action buttons, applies captions and sizes itself to the parent form. The add, copy, modify
''' and delete buttons each open frmTractores modally with a mode string in xti_TipOpera. Except for
''' the add button, they also pass the reference from the selected row's first column. After the
''' dialog closes, the grid is reloaded with the current reference and model filters. Consult and
''' double-click only open the dialog without reloading. Every action that needs a selection first
''' asks getSelectedRow and treats any value above -1 as a usable row index.
''' </summary>
Public Class frmListTractor

    Private Sub frmListTractor_Load(sender As Object, e As EventArgs) Handles Me.Load

        grdTractores.Columns(0).HeaderText = "Referencia"
        'CARGA DE LOS DATOS EN EL "Data Grid Vies"
        Buscar_BBDD("Tractores", "", "", "", "", "", "", "", "", Me.grdTractores, "")
        If grdTractores.RowCount = -1 Then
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
        CargaCaptionGridView(Me, Me.grdTractores)

        ' Takes 90% of the parent form's client area, e.g. a 1000 by 700 client area gives a 900
        ' by 630 window.
        Me.Width = CInt(0.9 * (Me.ParentForm.ClientSize.Width))
        Me.Height = CInt(0.9 * (Me.ParentForm.ClientSize.Height))
        Me.StartPosition = FormStartPosition.CenterParent

    End Sub

    Private Sub cmdAñadir_Click(sender As Object, e As EventArgs) Handles cmdAñadir.Click

        Dim frm As New frmTractores() With {.xti_TipOpera = "ALTA"}

        ' ShowDialog blocks, so the reload below runs only after frmTractores has closed.
        frm.ShowDialog(Me)
        ' The reference left in the dialog's txtRefer box goes in as the last argument of the
        ' reload.
        Buscar_BBDD("Tractores", txtRefer.Text, txtModelo.Text, "", "", "", "", "", "", Me.grdTractores, frm.txtRefer.Text)

    End Sub

    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click

        Buscar_BBDD("Tractores", txtRefer.Text, txtModelo.Text, "", "", "", "", "", "", Me.grdTractores, "")
        If grdTractores.RowCount = -1 Then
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
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click

        Me.Close()

    End Sub

    Private Sub cmdConsul_Click(sender As Object, e As EventArgs) Handles cmdConsul.Click

        Dim n As Integer
        Dim txt_msj As String = ""
        n = getSelectedRow(Me.grdTractores)
        If n > -1 Then
            Dim frm As New frmTractores() With {.xti_TipOpera = "CONSULTA"}
            ' The first grid column holds the reference, and it is copied into the dialog before
            ' it is shown.
            frm.txtRefer.Text = Me.grdTractores.Rows(n).Cells(0).Value

            frm.ShowDialog(Me)
        Else
            LeeMensaje("NOROWSELECT", m_Idioma, txt_msj)
            ' When nothing is selected, the first row is selected before the message appears, so a
            ' second click has a row to act on.
            If grdTractores.Rows.Count > 0 Then
                Me.grdTractores.Rows(0).Selected = True
            End If
            MsgBox(txt_msj)
        End If

    End Sub

    Private Sub cmdCopiar_Click(sender As Object, e As EventArgs) Handles cmdCopiar.Click

        Dim n As Integer
        Dim txt_msj As String = ""
        n = getSelectedRow(Me.grdTractores)
        If n > -1 Then
            Dim frm As New frmTractores()
            frm.xti_TipOpera = "COPIAR"

            frm.txtRefer.Text = Me.grdTractores.Rows(n).Cells(0).Value
            frm.ShowDialog(Me)
            ' The reload reads the dialog's reference box after it closes, so any value left there
            ' is what gets passed.
            Buscar_BBDD("Tractores", txtRefer.Text, txtModelo.Text, "", "", "", "", "", "", Me.grdTractores, frm.txtRefer.Text)
        Else
            LeeMensaje("NOROWSELECT", m_Idioma, txt_msj)
            If grdTractores.Rows.Count > 0 Then
                Me.grdTractores.Rows(0).Selected = True
            End If
            MsgBox(txt_msj)
        End If
    End Sub

    Private Sub cmdModif_Click(sender As Object, e As EventArgs) Handles cmdModif.Click
        Dim n As Integer
        Dim txt_msj As String = ""
        n = getSelectedRow(Me.grdTractores)
        If n > -1 Then
            Dim frm As New frmTractores()
            frm.xti_TipOpera = "MODIFICACION"
            frm.txtRefer.Text = Me.grdTractores.Rows(n).Cells(0).Value
            frm.ShowDialog(Me)
            Buscar_BBDD("Tractores", txtRefer.Text, txtModelo.Text, "", "", "", "", "", "", Me.grdTractores, frm.txtRefer.Text)
        Else
            LeeMensaje("NOROWSELECT", m_Idioma, txt_msj)
            If grdTractores.Rows.Count > 0 Then
                Me.grdTractores.Rows(0).Selected = True
            End If
            MsgBox(txt_msj)
        End If
    End Sub

    Private Sub cmdEliminar_Click(sender As Object, e As EventArgs) Handles cmdEliminar.Click

        Dim n As Integer
        Dim txt_msj As String = ""
        n = getSelectedRow(Me.grdTractores)
        If n > -1 Then
            Dim frm As New frmTractores()
            frm.xti_TipOpera = "BAJA"
            frm.txtRefer.Text = Me.grdTractores.Rows(n).Cells(0).Value
            frm.ShowDialog(Me)
            ' Unlike the add, copy and modify reloads, this one passes an empty last argument.
            Buscar_BBDD("Tractores", txtRefer.Text, txtModelo.Text, "", "", "", "", "", "", Me.grdTractores, "")
        Else
            LeeMensaje("NOROWSELECT", m_Idioma, txt_msj)
            If grdTractores.Rows.Count > 0 Then
                Me.grdTractores.Rows(0).Selected = True
            End If
            MsgBox(txt_msj)
        End If

    End Sub

    Private Sub cmdExcel_Click(sender As Object, e As EventArgs) Handles cmdExcel.Click

        Exportar_Excel(Me.grdTractores)

    End Sub

    Private Sub cmdLimpiar_Click(sender As Object, e As EventArgs) Handles cmdLimpiar.Click

        ' Only the filter boxes are cleared; the grid keeps its rows until the search button runs
        ' Buscar_BBDD again.
        txtModelo.Text = ""
        txtRefer.Text = ""

    End Sub
    ''' <summary>
    ''' Public, so other code can set it back to True and make the next activation select the first
    ''' row again.
    ''' </summary>
    Public primeraVez As Boolean = True
    Private Sub frmListTractor_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If primeraVez = True Then
            Me.grdTractores.Rows(0).Selected = True
        End If
        ' Cleared on every activation, so when the form comes back into focus, for example after a
        ' dialog closes, the user's current selection is kept.
        primeraVez = False

    End Sub

    Private Sub grdTractores_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdTractores.CellContentDoubleClick
        Dim n As Integer
        ' This does the same as the consult button, but when there is no selection it shows no
        ' message and selects no row.
        n = getSelectedRow(Me.grdTractores)
        If n > -1 Then
            Dim frm As New frmTractores() With {.xti_TipOpera = "CONSULTA"}
            frm.txtRefer.Text = Me.grdTractores.Rows(n).Cells(0).Value

            frm.ShowDialog(Me)
        End If
    End Sub

    Private Sub frmListTractor_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Runs on every resize, including the size change made during Load.
        autoDimenTractor(Me, Me.grdTractores)
    End Sub
End Class
