''' <summary>
''' Edits one Tractores record in the mode held in xti_TipOpera, which the caller must set before
''' Load: CONSULTA, COPIAR, MODIFICACION and BAJA load data through Select_Tractor, and CONSULTA and
''' BAJA also call BloqueaTextBox. Accept stops at the first field failing Validar_Requerido,
''' rejects a duplicate reference on ALTA or COPIAR, then inserts, updates or confirms a delete;
''' m_OK becomes True only past all of that, so a declined delete closes with it False. Weight and
''' txtBatalla edits recompute the total as the two weights' sum and txtCentMasa as txtPesEjeDel
''' times txtBatalla over the total, e.g. 3000, 2000 and 2.5 give 5000 and 1.5000.
''' </summary>
Public Class frmTractores
    Public xti_TipOpera As String, m_OK As Boolean

    Private Sub frmTractores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_OK = False

        'Bloqueo los controles para CONSULTA y BAJA
        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "BAJA" Then
            Call BloqueaTextBox(Me)
        End If

        'Cargo los datos para todo menos ALTA
        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "COPIAR" Or xti_TipOpera = "MODIFICACION" Or xti_TipOpera = "BAJA" Then
            Call Select_Tractor(Me)
        End If

        If xti_TipOpera = "CONSULTA" Then
            cmdCancel.Visible = False
        Else
            cmdCancel.Visible = True
        End If

        Call CargaCaption(Me)

    End Sub

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        Dim xapl_Resp As String = ""

        If Not Validar_Requerido(txtRefer) Then
            Exit Sub
        End If
        If Not Validar_Requerido(txtPesEjeTra) Then
            Exit Sub
        End If
        If Not Validar_Requerido(txtPesEjeDel) Then
            Exit Sub
        End If
        If Not Validar_Requerido(txtPesTot) Then
            Exit Sub
        End If
        If Not Validar_Requerido(txtBatalla) Then
            Exit Sub
        End If
        If Not Validar_Requerido(txtAltEng) Then
            Exit Sub
        End If
        If Not Validar_Requerido(txtCentMasa) Then
            Exit Sub
        End If
        If Not Validar_Requerido(txtRelMeca) Then
            Exit Sub
        End If

        If xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR" Then
            If ClaveDuplicada("Tractores", txtRefer.Text) Then
                Call PresentarMensaje("REFDUPLI")
                txtRefer.Focus()
                Exit Sub
            End If
        End If

        'Inserto
        If xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR" Then
            Call Insert_Tractor(Me)
        ElseIf xti_TipOpera = "MODIFICACION" Then
            Call UPDATE_Tractor(Me)
        ElseIf xti_TipOpera = "BAJA" Then
            Call LeeMensaje("AVISOELIMINAR", m_Idioma, xapl_Resp)

            If MsgBox(xapl_Resp, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Call DELETE_Tabla("Tractores", txtRefer.Text)
            Else
                Me.Close()
                Exit Sub
            End If
        End If

        m_OK = True

        Me.Close()

    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Dim xapl_Resp As String = ""

        'Le pregunto si realmente quiere salir teniendo en cuenta que no ha guardado
        If Not LeeMensaje("CONFIRSALIR", m_Idioma, xapl_Resp) Then
            xapl_Resp = "'CONFIRSALIR' es un identificador de mensaje que no existe en el idioma : " & m_Idioma
        End If

        If MsgBox(xapl_Resp, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Sub txtPesEjeTra_TextChanged(sender As Object, e As EventArgs) Handles txtPesEjeTra.TextChanged
        txtPesTot.Text = ""
        txtCentMasa.Text = ""

        If IsNumeric(txtPesEjeDel.Text) And IsNumeric(txtPesEjeTra.Text) Then
            txtPesTot.Text = Decimal.Parse(txtPesEjeDel.Text) + Decimal.Parse(txtPesEjeTra.Text)
        End If
        txtBatalla_TextChanged(sender, e)

    End Sub

    Private Sub txtPesEjeDel_TextChanged(sender As Object, e As EventArgs) Handles txtPesEjeDel.TextChanged
        txtPesTot.Text = ""
        txtCentMasa.Text = ""

        If IsNumeric(txtPesEjeDel.Text) And IsNumeric(txtPesEjeTra.Text) Then
            txtPesTot.Text = Decimal.Parse(txtPesEjeDel.Text) + Decimal.Parse(txtPesEjeTra.Text)
        End If

        If IsNumeric(txtPesEjeDel.Text) And IsNumeric(txtPesEjeTra.Text) And IsNumeric(txtBatalla.Text) And Val(txtPesTot.Text) <> 0 Then
            txtCentMasa.Text = FormatNumber((Decimal.Parse(txtPesEjeDel.Text) * Decimal.Parse(txtBatalla.Text) / Decimal.Parse(txtPesTot.Text)), 4)
        End If

    End Sub

    Private Sub txtBatalla_TextChanged(sender As Object, e As EventArgs) Handles txtBatalla.TextChanged
        txtCentMasa.Text = ""
        If IsNumeric(txtPesEjeDel.Text) And IsNumeric(txtPesEjeTra.Text) And IsNumeric(txtBatalla.Text) And Val(txtPesTot.Text) <> 0 Then
            txtCentMasa.Text = FormatNumber((Decimal.Parse(txtPesEjeDel.Text) * Decimal.Parse(txtBatalla.Text) / Decimal.Parse(txtPesTot.Text)), 4)
        End If
    End Sub


End Class
