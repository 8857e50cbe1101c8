' When the reference box gains focus during an ALTA or COPIAR operation, an empty reference is
' filled by joining six combo-box selections with hyphens.
Partial Public Class frmPrediccion
    Inherits System.Windows.Forms.Form


    Private Sub txtReferencia_GotFocus(sender As Object, e As EventArgs) Handles txtReferencia.GotFocus

        ' The reference is set only if it is empty and all six combos have text, so a typed
        ' reference is never overwritten.
        If (xti_TipOpera = "ALTA" Or xti_TipOpera = "COPIAR") And txtReferencia.Text = "" And cmbRefTractor.Text <> "" And cmbRefNeuTra.Text <> "" And cmbRefNeuDel.Text <> "" And cmbRefCondi.Text <> "" And cmbTeoriaPred.Text <> "" And cmbTraccPred.Text <> "" Then

            ' Selections in order A, B, C, D, E, F give "A-B-C-D-E-F".
            txtReferencia.Text = cmbRefTractor.Text + "-" + cmbRefNeuTra.Text + "-" + cmbRefNeuDel.Text + "-" + cmbRefCondi.Text + "-" + cmbTeoriaPred.Text + "-" + cmbTraccPred.Text

        End If

    End Sub



End Class
