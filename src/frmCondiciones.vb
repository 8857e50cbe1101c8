''' <summary>
''' A dialog for viewing, adding, copying, editing or deleting one Condiciones record, with the mode
''' set in xti_TipOpera before it is shown. On load, the mode decides whether the fields are locked,
''' loaded from the stored record, or left empty. Accept checks three required fields and then
''' inserts, updates or deletes. Before a delete it checks the reference's use and asks for
''' confirmation. The caller reads m_OK after the form closes to learn whether the action went
''' through.
''' </summary>
Public Class frmCondiciones
    ''' <summary>
    ''' Mode is one of "ALTA", "COPIAR", "MODIFICACION", "BAJA" or "CONSULTA", and must be set
    ''' before Load runs.
    ''' </summary>
    Public xti_TipOpera As String
    Public m_OK As Boolean

    Private Sub frmCondiciones_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Reset on every load so the result reflects only this showing.
        m_OK = False

        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "BAJA" Then
            BloqueaTextBox(Me)
        End If

        ' ALTA is the only mode left out, so a new record starts with empty fields.
        If xti_TipOpera = "CONSULTA" Or xti_TipOpera = "COPIAR" Or xti_TipOpera = "MODIFICACION" Or xti_TipOpera = "BAJA" Then
            Call Select_Condicion(Me)
        End If

        If xti_TipOpera = "MODIFICACION" Then
            ' COPIAR leaves the reference editable so the copy can take a new one, which Accept
            ' checks for duplicates.
            txtRef.Enabled = False
            txtRef.TabStop = False
        End If

        If xti_TipOpera = "CONSULTA" Then
            cmdCancel.Visible = False
        Else
            cmdCancel.Visible = True
        End If

        CargaCaption(Me)

    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click

        Dim l_Mensaje As String
        l_Mensaje = ""

        ' AndAlso stops at the first field that fails, so the fields after it are not checked.
        If (Validar_Requerido(txtRef) = True AndAlso _
           Validar_Requerido(txtIndCono) = True AndAlso _
           Validar_Requerido(txtFuerTracHor) = True) Then


            If xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR" Then
                If ClaveDuplicada("Condiciones", txtRef.Text) = True Then
                    Call PresentarMensaje("REFDUPLI")
                    txtRef.Focus()
                    Exit Sub
                End If
            End If

            If xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR" Then
                Call Insert_Condicion(Me)
            ElseIf xti_TipOpera = "MODIFICACION" Then
                Call UPDATE_Condicion(Me)
            ElseIf xti_TipOpera = "BAJA" Then
                ' Deletion is refused, and the form stays open, while ExisteRefer reports the
                ' reference under cod_RefCondi.
                If ExisteRefer("cod_RefCondi", txtRef.Text) Then
                    Call PresentarMensaje("REFPREDIC")
                    txtRef.Focus()
                    Exit Sub
                Else
                    Call LeeMensaje("AVISOELIMINAR", m_Idioma, l_Mensaje)
                    If MsgBox(l_Mensaje, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Call DELETE_Tabla("Condiciones", txtRef.Text)
                    Else
                        ' Declining closes the form with m_OK still False.
                        Me.Close()
                        Exit Sub
                    End If
                End If
            End If

            ' Tells the caller the dialog was accepted; it stays False when validation fails, a
            ' duplicate or in-use reference stops the save, or the user cancels or keeps the record.
            m_OK = True
            Me.Close()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Dim l_Mensaje As String
        l_Mensaje = ""

        If LeeMensaje("CONFIRSALIR", m_Idioma, l_Mensaje) = False Then
            ' Falls back to a text naming the missing identifier so the prompt still appears.
            l_Mensaje = "'CONFIRSALIR' es un identificador de mensaje que no existe en el idioma : " + m_Idioma

        End If

        ' Any answer but Cancel closes the form, leaving m_OK False.
        If (MsgBox(l_Mensaje, MsgBoxStyle.OkCancel) <> MsgBoxResult.Cancel) Then
            Me.Close()
        End If
    End Sub

    Private Sub txtDescr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescr.KeyPress
        ' Swallows the keystroke, but for Backspace, once the description holds 255 characters.
        If (Len(txtDescr.Text) = 255) And e.KeyChar <> ControlChars.Back Then
            e.KeyChar = ""
        End If
    End Sub
End Class
