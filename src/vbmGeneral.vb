''' <summary>
''' State shared by every screen: the language, the data database and its connection strings,
''' the start and the saved configuration, and the message boxes.
''' </summary>
Module vbmGeneral

    ' Jet connection string on the data database; the path follows it.
    Private Const PROVEEDOR As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="

    ' Where GetSetting and SaveSetting keep the configuration.
    Private Const APLICACION As String = "TRACTOR_PT"
    Private Const SECCION As String = "Configuracion"

    Public m_Idioma As String = "CASTELLANO"

    Public m_NameBBDD As String

    Public m_decimalSeparator As String

    Public m_ConString_Read As String

    Public m_ConString_Write As String

    ' The language, message and list tables are read from the database shipped beside the
    ' program, whatever data database is configured.
    Public m_ConString_DDFF As String

    ''' <summary>
    ''' Reads the saved language and database path and sets the connection strings. It returns
    ''' False, after BBDDERRONEA, when the database file does not exist.
    ''' </summary>
    Public Function InicioAplicacion() As Boolean

        m_Idioma = GetSetting(APLICACION, SECCION, "Idioma", "CASTELLANO")
        m_NameBBDD = GetSetting(APLICACION, SECCION, "BBDD", IO.Path.Combine(Application.StartupPath, "DBTraccion con Datos.mdb"))
        m_decimalSeparator = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        m_ConString_DDFF = My.Settings.DBTraccion_con_DatosConnectionString
        CadenasConexion()

        If Not ExisteFichero(m_NameBBDD) Then
            PresentarMensaje("BBDDERRONEA")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Saves m_Idioma and m_NameBBDD, and points the next queries at that database.
    ''' </summary>
    Public Sub GuardarConfiguracion()

        SaveSetting(APLICACION, SECCION, "Idioma", m_Idioma)
        SaveSetting(APLICACION, SECCION, "BBDD", m_NameBBDD)
        CadenasConexion()

    End Sub

    Private Sub CadenasConexion()

        m_ConString_Read = PROVEEDOR & m_NameBBDD
        m_ConString_Write = m_ConString_Read

    End Sub

    Public Function ExisteFichero(ByVal Fichero As String) As Boolean

        Return IO.File.Exists(Fichero)

    End Function

    ''' <summary>
    ''' Shows the Mensajes text of IDMensaje in the current language, or a text that names the
    ''' missing id.
    ''' </summary>
    Public Sub PresentarMensaje(ByVal IDMensaje As String)

        Dim textoMensaje As String = ""

        If Not LeeMensaje(IDMensaje, m_Idioma, textoMensaje) Then
            textoMensaje = "'" & IDMensaje & "' es un identificador de mensaje que no existe en el idioma : " & m_Idioma
        End If

        MsgBox(textoMensaje)

    End Sub

    ''' <summary>
    ''' Shows Texto with Titulo as caption, and closes it after Segundos seconds.
    ''' </summary>
    Public Sub MessageTimeOut(ByVal Texto As String, ByVal Titulo As String, ByVal Segundos As Integer)

        Dim ventana As New Form With {.Text = Titulo, .StartPosition = FormStartPosition.CenterScreen,
                                      .FormBorderStyle = FormBorderStyle.FixedDialog, .AutoSize = True,
                                      .MinimizeBox = False, .MaximizeBox = False}
        ventana.Controls.Add(New Label With {.Text = Texto, .AutoSize = True, .Padding = New Padding(20)})

        Dim reloj As New Timer With {.Interval = Segundos * 1000}
        AddHandler reloj.Tick, Sub() ventana.Close()
        reloj.Start()

        ventana.ShowDialog()
        reloj.Dispose()
        ventana.Dispose()

    End Sub

End Module
