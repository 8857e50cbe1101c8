' Edits one front tyre record, with the mode set in xti_TipOpera before the form is shown. On load
' the mode decides whether the text boxes are locked, whether the stored record is loaded, and
' whether Cancel is visible. Aceptar checks the required fields and the tyre geometry, then
' inserts, updates or deletes according to the mode. It sets m_OK before closing so the caller can
' tell whether anything was saved.
Imports System.Drawing.Printing

Public Class frmNeumaDel
    Public xti_TipOpera As String    'ALTA, COPIAR, MODIFICACION, BAJA, CONSULTA
    Public m_OK As Boolean      'si se realizó el pedido

    Private Sub frmNeumaDel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reset on every load so that closing through Cancel, or through any early exit in
        ' Aceptar, reports no change.
        m_OK = False

        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "BAJA" Then
            BloqueaTextBox(Me)
        End If

        ' BAJA loads the locked record, so the user sees what will be deleted before confirming.
        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "COPIAR" Or xti_TipOpera = "MODIFICACION" Or xti_TipOpera = "BAJA" Then
            Select_NeumaticoDelantero(Me)
        End If

        ' In CONSULTA only Aceptar is left to close the form.
        If xti_TipOpera = "CONSULTA" Then
            cmdCancel.Visible = False
        Else
            cmdCancel.Visible = True
        End If

        CargaCaption(Me)


    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        Dim dblDiamSC As Double
        Dim dblRadEst As Double
        Dim dblRadRod As Double
        Dim strTextos As String = ""

        If Validar_Requerido(txtRef) = True AndAlso
            Validar_Requerido(txtBalon) = True AndAlso
            Validar_Requerido(txtDiamLl) = True AndAlso
            Validar_Requerido(txtDiamLl_Pulg) = True AndAlso
            Validar_Requerido(txtDiamSC) = True AndAlso
            Validar_Requerido(txtPesMax) = True AndAlso
            Validar_Requerido(txtRadEst) = True AndAlso
            Validar_Requerido(txtRadRod) = True Then

            dblDiamSC = DblFormatoNumero(txtDiamSC.Text)
            dblRadEst = DblFormatoNumero(txtRadEst.Text)
            dblRadRod = DblFormatoNumero(txtRadRod.Text)

            ' Both radii must fit inside the diameter. With diameter 600, a static radius of 290
            ' passes (580) but a rolling radius of 310 fails (620).
            If 2 * dblRadEst > dblDiamSC Or 2 * dblRadRod > dblDiamSC Then
                PresentarMensaje("ERRDIAMETRO")
                txtDiamSC.Focus()
                Exit Sub
            End If

            ' The static radius must be strictly smaller than the rolling radius, so equal values
            ' are rejected too.
            If dblRadEst >= dblRadRod Then
                PresentarMensaje("ERRRADIO")
                txtRadEst.Focus()
                Exit Sub
            End If

            If xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR" Then
                ' Only new records are checked for a duplicate reference; MODIFICACION keeps the
                ' existing reference.
                If ClaveDuplicada("NeumatiDel", txtRef.Text) Then
                    PresentarMensaje("REFDUPLI")
                    txtRef.Focus()
                    Exit Sub
                End If
                Insert_NeumaticoDel(Me)

            ElseIf xti_TipOpera = "MODIFICACION" Then
                UPDATE_NeumaticoDel(Me)

            ElseIf xti_TipOpera = "BAJA" Then

                ' Deletion is refused while ExisteRefer reports the reference in use under
                ' cod_RefNeuDel.
                If ExisteRefer("cod_RefNeuDel", txtRef.Text) Then
                    PresentarMensaje("REFPREDIC")
                    txtRef.Focus()
                    Exit Sub
                Else
                    LeeMensaje("AVISOELIMINAR", m_Idioma, strTextos)
                    If MsgBox(strTextos, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        DELETE_Tabla("NeumatiDel", txtRef.Text)
                    Else
                        ' Declining the deletion closes the form with m_OK still False.
                        Me.Close()
                        Exit Sub
                    End If
                End If

            End If

            ' Reached only after a branch has finished without exiting early.
            m_OK = True
            Me.Close()

        End If

    End Sub


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Dim strMsj As String = ""

        ' If the message id is missing for the current language, the dialog shows a text naming
        ' the id and language instead of an empty prompt.
        If LeeMensaje("CONFIRSALIR", m_Idioma, strMsj) = False Then
            strMsj = "'CONFIRSALIR' es un identificador de mensaje que no existe en el idioma : " & m_Idioma
        End If

        ' Cancel in the dialog keeps the form open with its edits intact.
        If MsgBox(strMsj, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Me.Close()

    End Sub

    Private Sub txtDiamLl_Pulg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiamLl_Pulg.TextChanged
        If Not IsNumeric(txtDiamLl_Pulg.Text) Then
            txtDiamLl.Text = ""
        Else
            ' Converts inches to metres at 0.0254 m per inch, rounded to 4 decimals; for example,
            ' 24 inches gives 0.6096. Clearing the inches, or a text that is not a number, clears
            ' the metres, so the required check in Aceptar fails.
            txtDiamLl.Text = FormatNumber(Decimal.Parse(txtDiamLl_Pulg.Text) * 0.0254, 4)
        End If

    End Sub

End Class
