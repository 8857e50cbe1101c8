' Event handlers that run a prediction record's edit cycle, steered by the operation kind in
' xti_TipOpera (ALTA, COPIAR, MODIFICACION, BAJA, CONSULTA). On load the form locks its fields for
' CONSULTA and BAJA. For every kind except ALTA it reads the stored record. It then saves the
' version, fills six combos and sets captions and field display. Picking a tractor, tyre or
' condition pulls that item's data into the form, and changing theory or traction redraws the
' fields. The accept, calculate, print and preview buttons each check required fields in turn and
' stop at the first one that is missing.
Option Explicit On
Option Strict On
Partial Public Class frmPrediccion
    Inherits System.Windows.Forms.Form

    Private Sub frmPrediccion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ¿Debo bloquear los campos del formulario?
        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "BAJA" Then BloqueaTextBox(Me)

        ' ¿Debo leer los datos de la base de datos?
        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "COPIAR" Or xti_TipOpera = "MODIFICACION" Or xti_TipOpera = "BAJA" Then
            ' The record is read before old_Version is captured, so the saved version is the
            ' stored one. For ALTA it is whatever the textbox holds at load.
            Select_Prediccion(Me)
        End If

        ' Evitamos que quede en blanco el número de version
        old_Version = txtVersPred.Text

        ' Each combo is filled from the list named in the first argument, in the current language
        ' m_Idioma. cmdAceptar later requires a selection in all six.
        CargarCombo("RefTractores", m_Idioma, cmbRefTractor)
        CargarCombo("RefNeumaTra", m_Idioma, cmbRefNeuTra)
        CargarCombo("RefNeumaDel", m_Idioma, cmbRefNeuDel)
        CargarCombo("RefCondicion", m_Idioma, cmbRefCondi)
        CargarCombo("TeoriaPred", m_Idioma, cmbTeoriaPred)
        CargarCombo("TraccPred", m_Idioma, cmbTraccPred)

        ' Carga de Textos del Formulario
        CargaCaption(Me)

        ' Formateamos los campos
        CargaCaptionSSTab(Me, SSTabOpciones)

        ' Presentación de los datos en el formulario
        Presentar_Campos()

        ' Si la operación es de CONSULTA debo ocultar botón cancelar y aceptar
        If xti_TipOpera = "CONSULTA" Then
            ' CONSULTA is read-only, so the save and execute buttons are hidden. Every other
            ' operation sets them visible explicitly.
            cmdCancel.Visible = False
            cmdEXEPrediccion.Visible = False
        Else
            cmdCancel.Visible = True
            cmdEXEPrediccion.Visible = True
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub txtRadRod2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRadRod2.TextChanged

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order, and the first failure exits with the form still open and
    ''' nothing written. After a write, or after the BAJA prompt whatever the answer, the form
    ''' closes.
    ''' </summary>
    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        ' Filled by LeeMensaje only on the BAJA branch, as the confirmation text.
        Dim ls_Mens As String = ""

        ' Campos obligatorios
        If Validar_Requerido(txtReferencia) = False Then Exit Sub
        If Validar_Requerido(txtVersPred) = False Then Exit Sub
        If Validar_Requerido(txtDelta) = False Then Exit Sub

        ' Campos obligatorios de Combo
        If Validar_Requerido_Combo(cmbRefTractor) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefNeuTra) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefNeuDel) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefCondi) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbTeoriaPred) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbTraccPred) = False Then Exit Sub

        ' Validamos la clave duplicada
        If (xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR") AndAlso ClaveDuplicada("Predicciones", txtReferencia.Text) Then
            ' Only new keys (ALTA, COPIAR) are checked against existing references in
            ' Predicciones. MODIFICACION and BAJA keep the reference already stored.
            PresentarMensaje("REFDUPLI")
            txtReferencia.Focus()
            Exit Sub
        End If

        ' No puedo dar un alta si no he cambiado de Versión
        If xti_TipOpera = "MODIFICACION" Then
            ' A modification must carry a new version. For example, if the record loaded with
            ' version 3 and the field still reads 3, saving is refused and focus returns to the
            ' version field.
            If (old_Version = txtVersPred.Text) Then
                PresentarMensaje("NOVERSI")
                txtVersPred.Focus()
                Exit Sub
            End If
        End If

        ' Grabamos los cambios
        If xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR" Then
            ' The insert comes first. The same UPDATE_PrediccionRestoCampos call used for
            ' modifications then writes the remaining fields.
            Insert_Prediccion(Me)
            UPDATE_PrediccionRestoCampos(Me)

            ' Actualización del registro
        ElseIf xti_TipOpera = "MODIFICACION" Then
            UPDATE_Prediccion(Me)
            UPDATE_PrediccionRestoCampos(Me)

            ' Eliminación del registro
        ElseIf xti_TipOpera = "BAJA" Then
            ' Pedimos confirmación de baja
            LeeMensaje("AVISOELIMINAR", m_Idioma, ls_Mens)

            ' ¿Está seguro?
            If vbYes = MsgBox(ls_Mens, vbYesNo) Then DELETE_Tabla("Predicciones", txtReferencia.Text)
        End If

        ' Salimos de la pantalla .......
        Me.Close()
    End Sub

    Private Sub cmbRefTractor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRefTractor.SelectedIndexChanged
        ' Changing the tractor reloads its data into the form through Select_TractorPrediccion.
        Select_TractorPrediccion(Me)
    End Sub

    Private Sub cmbRefNeuTra_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRefNeuTra.SelectedIndexChanged
        ' Both tyre combos share one routine. "Tra" or "Del" picks the set, and the combo text is
        ' the reference looked up.
        Select_NeumaticoPrediccion(Me, "Tra", cmbRefNeuTra.Text)

    End Sub

    Private Sub cmbRefNeuDel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRefNeuDel.SelectedIndexChanged
        Select_NeumaticoPrediccion(Me, "Del", cmbRefNeuDel.Text)

    End Sub

    Private Sub cmbRefCondi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRefCondi.SelectedIndexChanged
        ' Changing the condition reloads its data through Select_CondicionPrediccion.
        Select_CondicionPrediccion(Me)
    End Sub

    ''' <summary>
    ''' This needs fewer fields than saving: version and Delta are not checked. It runs
    ''' Calcular_Teoria(True) and then switches to the second tab, index 1, to show results.
    ''' </summary>
    Private Sub cmdEXEPrediccion_Click(sender As Object, e As EventArgs)

        ' Campos obligatorios
        If Validar_Requerido(txtReferencia) = False Then Exit Sub

        ' Campos obligatorios de Combo
        If Validar_Requerido_Combo(cmbRefCondi) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefTractor) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefNeuDel) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefNeuTra) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbTeoriaPred) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbTraccPred) = False Then Exit Sub

        ' Calculamos los valores teóricos
        Calcular_Teoria(True)

        ' Pasamos a la hoja de resultados
        SSTabOpciones.SelectedIndex = 1
    End Sub

    Private Sub cmbTeoriaPred_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTeoriaPred.SelectedIndexChanged
        ' Theory choice affects what Presentar_Campos shows, so the fields are redrawn on every
        ' change.
        Presentar_Campos()
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' Obtenemos mensaje del Idioma
        Dim ls_Mens As String = ""
        ' If the message id is missing in the current language, a built-in text naming the id and
        ' language is used instead, so the prompt is never blank.
        If LeeMensaje("CONFIRSALIR", m_Idioma, ls_Mens) = False Then
            ls_Mens = "'CONFIRSALIR' es un identificador de mensaje que no existe en el idioma : " + m_Idioma
        End If

        ' Requerimos confirmación
        If vbCancel = MsgBox(ls_Mens, vbOKCancel) Then Exit Sub

        ' This is reached only when the user answers OK. Cancel leaves the form open with its
        ' edits.
        Me.Close()
    End Sub

    Private Sub cmbTraccPred_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTraccPred.SelectedIndexChanged
        ' Traction choice also affects the displayed fields, so the same redraw runs here.
        Presentar_Campos()
    End Sub

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        ' Campos obligatorios
        If Validar_Requerido(txtReferencia) = False Then Exit Sub
        ' These are the same required fields as saving. ImprimirPrediccion(False) prints directly,
        ' while the preview button passes True.
        If Validar_Requerido(txtVersPred) = False Then Exit Sub
        If Validar_Requerido(txtDelta) = False Then Exit Sub

        ' Campos obligatorios de Combo
        If Validar_Requerido_Combo(cmbRefCondi) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefTractor) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefNeuDel) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefNeuTra) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbTeoriaPred) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbTraccPred) = False Then Exit Sub

        ' Imprimimos
        ImprimirPrediccion(False)
    End Sub

    Private Sub cmdVistaPrevia_Click(sender As Object, e As EventArgs) Handles cmdVistaPrevia.Click
        ' Campos obligatorios
        If Validar_Requerido(txtReferencia) = False Then Exit Sub
        ' The checks match printing, so preview and print always start from the same validated
        ' data.
        If Validar_Requerido(txtVersPred) = False Then Exit Sub
        If Validar_Requerido(txtDelta) = False Then Exit Sub

        ' Campos obligatorios de Combo
        If Validar_Requerido_Combo(cmbRefCondi) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefTractor) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefNeuDel) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbRefNeuTra) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbTeoriaPred) = False Then Exit Sub
        If Validar_Requerido_Combo(cmbTraccPred) = False Then Exit Sub

        ' Imprimimos
        ImprimirPrediccion(True)
    End Sub

    Private Sub txtReferencia_TextChanged(sender As Object, e As EventArgs) Handles txtReferencia.TextChanged

    End Sub

End Class
