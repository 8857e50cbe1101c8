''' <summary>
''' Form for viewing, creating, copying, editing or deleting a rear tyre record, its behaviour
''' chosen by the operation text in xti_TipOpera, which the caller must set before the form loads.
''' On load it locks the fields for CONSULTA and BAJA and calls Select_NeumaticoTrasero for every
''' mode except ALTA. On accept it checks the required fields and the tyre geometry, then inserts,
''' updates or deletes. m_OK tells the caller whether the accept path finished; it stays False on
''' cancel or a declined delete.
''' </summary>
Public Class frmNeumaTra

    Public xti_TipOpera As String
    Public m_OK As Boolean

    Private Sub frmNeumaTra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset here so that any close other than a completed accept reports failure to the
        ' caller.
        m_OK = False
        ' Traer datos del Neumatico
        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "BAJA" Then
            BloqueaTextBox(Me)
        End If
        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "COPIAR" Or xti_TipOpera = "MODIFICACION" Or _
        xti_TipOpera = "BAJA" Then
            Select_NeumaticoTrasero(Me)
        End If
        If xti_TipOpera = "CONSULTA" Then
            cmdCancel.Visible = False
        Else
            cmdCancel.Visible = True
        End If

        CargaCaption(Me)

    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        Dim l_dblDiaSC As Double
        Dim l_dblRadEst As Double
        Dim l_dblRadRod As Double
        Dim l_strMensaje As String
        ' Validar campos obligatorios
        If Not Validar_Requerido(txtRef) Then Exit Sub
        If Not Validar_Requerido(txtBalon) Then Exit Sub
        If Not Validar_Requerido(txtDiamLl) Then Exit Sub
        If Not Validar_Requerido(txtDiamLl_Pulg) Then Exit Sub
        If Not Validar_Requerido(txtDiamSC) Then Exit Sub
        If Not Validar_Requerido(txtPesMax) Then Exit Sub
        If Not Validar_Requerido(txtRadEst) Then Exit Sub
        If Not Validar_Requerido(txtRadRod) Then Exit Sub
        ' Validar que d >= 2 * Rc y d >= 2 * Rr
        l_dblDiaSC = DblFormatoNumero(txtDiamSC.Text)
        l_dblRadEst = DblFormatoNumero(txtRadEst.Text)
        l_dblRadRod = DblFormatoNumero(txtRadRod.Text)

        ' Neither radius may exceed half the diameter: diameter 1.0 with rolling radius 0.52 gives
        ' 1.04 > 1.0 and is rejected.
        If 2 * l_dblRadEst > l_dblDiaSC Or 2 * l_dblRadRod > l_dblDiaSC Then
            PresentarMensaje("ERRDIAMETRO")
            txtDiamSC.Focus()
            Exit Sub
        End If
        ' Validar que Rc < Rr
        If Not l_dblRadEst < l_dblRadRod Then
            PresentarMensaje("ERRRADIO")
            txtRadEst.Focus()
            Exit Sub
        End If

        ' Only new records (ALTA, COPIAR) are checked for a duplicate reference, since
        ' MODIFICACION keeps its own reference.
        If (xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR") AndAlso ClaveDuplicada("NeumatiTra", txtRef.Text) Then
            PresentarMensaje("REFDUPLI")
            txtRef.Focus()
            Exit Sub
        End If
        If xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR" Then
            Insert_NeumaticoTra(Me)
        ElseIf xti_TipOpera = "MODIFICACION" Then
            UPDATE_NeumaticoTra(Me)
        ElseIf xti_TipOpera = "BAJA" Then
            'COMPROBAR QUE LA REFER NO ESTE PREDICION
            If ExisteRefer("cod_RefNeuTra", txtRef.Text) Then
                PresentarMensaje("REFPREDIC")
                txtRef.Focus()
                Exit Sub
            End If
            LeeMensaje("AVISOELIMINAR", m_Idioma, l_strMensaje)
            If MsgBox(l_strMensaje, vbYesNo) = vbYes Then
                DELETE_Tabla("NeumatiTra", txtRef.Text)
            Else
                ' Declining the deletion closes the form with m_OK still False.
                Me.Close()
                Exit Sub
            End If
        End If
        m_OK = True
        Me.Close()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Dim l_mensaje As String = ""
        ' If the message lookup fails, an explanatory text is shown instead, so the confirmation
        ' still appears.
        If Not LeeMensaje("CONFIRSALIR", m_Idioma, l_mensaje) Then l_mensaje = "'CONFIRSALIR' es un identificador de mensaje que no existe en el idioma : " & m_Idioma
        If MsgBox(l_mensaje, vbOKCancel) = vbCancel Then Exit Sub
        Me.Close()
    End Sub

    Private Sub txtDiamLl_Pulg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiamLl_Pulg.TextChanged

        If Not IsNumeric(txtDiamLl_Pulg.Text) Then
            txtDiamLl.Text = ""
        Else
            ' Converts inches to metres: 22.5 × 0.0254 gives 0.5715, shown with 4 decimals;
            ' non-numeric input clears the metre field.
            txtDiamLl.Text = FormatNumber(Decimal.Parse(txtDiamLl_Pulg.Text) * 0.0254, 4)
        End If

    End Sub
End Class
