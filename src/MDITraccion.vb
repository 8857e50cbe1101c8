''' <summary>
''' MDI container for the list windows. The Ventanas menu is the MdiWindowListItem, so open children
''' are listed under it automatically.
''' </summary>
Public Class MDITraccion

    ''' <summary>
    ''' Holds the result of vbmGeneral.InicioAplicacion from Load.
    ''' </summary>
    Dim m_ret_Init As Boolean
    Private m_ChildFormNumber As Integer

    'Visualizamos un nuevo formulario
    Private Sub mnuArcCfg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuArcCfg.Click, toolAccederCFG.Click

        ' The language is read before the dialog opens because ShowDialog blocks until it closes,
        ' so the check below sees whether frmConfiguracion changed it.
        Dim idiomaAnterior As String = vbmGeneral.m_Idioma

        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmConfiguracion()
        ' Show the form.
        ChildForm.ShowDialog(Me)

        'Si es idioma ha cambiado cargamos los nuevos Caption
        If idiomaAnterior <> vbmGeneral.m_Idioma Then
            'Carga los Caption en nuestro idioma
            vbmControles.CargaCaption(Me)
            'Carga los Caption de los toolbar
            vbmControles.CargaCaptionToolBar(Me)
            'Carga Caption del menu
            vbmControles.CargaCaptionMenus(Me)
        End If

    End Sub

    'Salimos
    Private Sub mnuArcSal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuArcSal.Click
        Dim iv_MarcaMensaje As String = ""
        ' When the message id is missing for the current language, a fallback text naming the id
        ' and language is shown, so the exit prompt still has text.
        If Not vbmBaseDatos.LeeMensaje("CONFIRSALIR", vbmGeneral.m_Idioma, iv_MarcaMensaje) Then
            iv_MarcaMensaje = "'CONFIRSALIR' es un identificador de mensaje que no existe en el idioma : " & vbmGeneral.m_Idioma
        End If

        ' Only Cancel keeps the window open. Pressing Esc on an OK/Cancel box also returns Cancel.
        If MsgBox(iv_MarcaMensaje, vbOKCancel) <> vbCancel Then
            Me.Close()
        End If
    End Sub

    Private Sub mnuFicNeD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFicNeD.Click

        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListNeuDel()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ' Each click opens a new, non-modal instance. Existing list windows are not reused.
        ChildForm.Show()

    End Sub

    Private Sub mnuFicCon_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFicCon.Click

        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListCondi()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()

    End Sub

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolBar.Click
        ' With CheckOnClick the Checked state flips before Click is raised, so it already holds
        ' the new value.
        ToolStrip.Visible = mnuToolBar.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuStatusBar.Click
        ' Same pattern as the toolbar toggle above.
        StatusStrip.Visible = mnuStatusBar.Checked
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCascade.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuMosaicoVertical.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuMosaicoHoriz.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuArrangeIcons.Click
        ' This only rearranges minimised child windows.
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCloseAll.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ' MdiChildren returns an array built at the time of the call, so closing children
            ' inside the loop does not disturb the iteration.
            ChildForm.Close()
        Next

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        Dim iv_y As Integer = 0.9 * (Screen.PrimaryScreen.WorkingArea.Height)
        ' The window takes 90% of the working-area height (line above) and 80% of its width,
        ' rounded to Integer. A 1920 x 1040 area gives 1536 x 936.
        Dim iv_x As Integer = 0.8 * (Screen.PrimaryScreen.WorkingArea.Width)
        ' This overrides the 1020 x 701 designer size, so the size follows the screen.
        Me.ClientSize() = New Size(iv_x, iv_y)
        ' This must be set before the form is shown, or the centring is not applied.
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub

    Private Sub mnuFicTra_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFicTra.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListTractor()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()
    End Sub

    Private Sub mnuFicNeT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFicNeT.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListNeuTra()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()
    End Sub

    Private Sub FichaTractorButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolFichaTractor.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListTractor()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()

    End Sub

    Private Sub FichNeumaticoDelanButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolFichNeumaticoDelan.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListNeuDel()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()

    End Sub

    Private Sub FichaNeumaticoTraseroButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolFichaNeumaticoTrasero.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListNeuTra()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()

    End Sub

    Private Sub mnuConPre_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuConPre.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListPredic()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()
    End Sub

    Private Sub mnuAltPre_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAltPre.Click
        ' Modal rather than an MDI child, because an MDI child cannot be shown with ShowDialog.
        ' Keep this in step with the toolbar handler below.
        Dim prediccion As New frmPrediccion
        prediccion.xti_TipOpera = "ALTA"
        prediccion.ShowDialog(Me)

    End Sub

    Private Sub MDITraccion_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        m_ret_Init = vbmGeneral.InicioAplicacion()

        'Si la rutaBD no existe salimos de la aplicación
        If Not m_ret_Init Then
            ' A failed InicioAplicacion hides and closes this window. Close does not leave this
            ' handler, so the caption loading below still runs.
            Me.Hide()
            Me.Close()
        End If

        'Carga los Caption en nuestro idioma
        vbmControles.CargaCaption(Me)

        'Carga los Caption de los toolbar
        vbmControles.CargaCaptionToolBar(Me)

        'Carga Caption del menu
        vbmControles.CargaCaptionMenus(Me)

    End Sub

    Private Sub toolCrearPrediccion_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolCrearPrediccion.Click
        ' Same as the Crear Predicción menu item. Keep the two in step.
        Dim prediccion As New frmPrediccion
        prediccion.xti_TipOpera = "ALTA"
        prediccion.ShowDialog(Me)
    End Sub


    Private Sub mnuAcercade_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAcercade.Click

        Dim Acercade As New frmAcercade
        Acercade.ShowDialog(Me)

    End Sub

    Private Sub mnuContenido_Click(sender As Object, e As EventArgs) Handles mnuContenido.Click
        'Mostramos el formulario de ayuda
        Dim ayuda As New frmAyuda
        ayuda.ShowDialog(Me)
    End Sub

    Private Sub toolFichCondiciones_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolFichCondiciones.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListCondi()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpToolStripButton.Click
        'Mostramos el formulario de ayuda
        Dim ayuda As New frmAyuda
        ayuda.ShowDialog(Me)
    End Sub

    Private Sub toolListaPrediccion_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolListaPrediccion.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New frmListPredic()
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ChildForm.Show()
    End Sub


    Private Sub toolAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolAbout.Click
        Dim Acercade As New frmAcercade
        Acercade.ShowDialog(Me)
    End Sub

    Private Sub toolExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolExit.Click
        ' Same confirmation as the Salir menu item. Keep both copies in step.
        Dim iv_MarcaMensaje As String = ""
        If Not vbmBaseDatos.LeeMensaje("CONFIRSALIR", vbmGeneral.m_Idioma, iv_MarcaMensaje) Then
            iv_MarcaMensaje = "'CONFIRSALIR' es un identificador de mensaje que no existe en el idioma : " & vbmGeneral.m_Idioma
        End If

        If MsgBox(iv_MarcaMensaje, vbOKCancel) <> vbCancel Then
            Me.Close()
        End If
    End Sub


End Class
