''' <summary>
''' Each test works on its own copy of the built database, in a temporary folder that My.Settings'
''' |DataDirectory| and the saved configuration point at, and starts as the program does.
''' Con runs an action and answers the modal windows that it opens, as a user would.
''' </summary>
Public MustInherit Class Entorno
    Implements IDisposable

    Protected ReadOnly Carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Protected ReadOnly BaseDatos As String = IO.Path.Combine(Carpeta, "DBTraccion con Datos.mdb")

    ' The texts of the message boxes and timed messages seen, in order.
    Protected ReadOnly Mensajes As New List(Of String)

    ' The lines that the Excel and Word stand-ins wrote, and the console they are taken from.
    Protected ReadOnly Salida As New IO.StringWriter()
    Private ReadOnly Consola As IO.TextWriter = Console.Out

    Protected Sub New()
        IO.Directory.CreateDirectory(Carpeta)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DBTraccion con Datos.mdb"), BaseDatos)
        AppDomain.CurrentDomain.SetData("DataDirectory", Carpeta)
        SaveSetting("TRACTOR_PT", "Configuracion", "Idioma", "CASTELLANO")
        SaveSetting("TRACTOR_PT", "Configuracion", "BBDD", BaseDatos)
        Assert.True(InicioAplicacion())
        Console.SetOut(Salida)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each abierta As Form In Application.OpenForms.Cast(Of Form).ToList()
            abierta.Close()
            abierta.Dispose()
        Next
        Application.DoEvents()
        Console.SetOut(Consola)
        IO.Directory.Delete(Carpeta, True)
    End Sub

    ''' <summary>
    ''' Runs accion, handing each modal window that it opens to the next of respuestas. A window
    ''' left without an answer is cancelled; the self-closing ones of MessageTimeOut are only read.
    ''' </summary>
    Protected Sub Con(accion As Action, ParamArray respuestas() As Action(Of Form))
        Dim pendientes As New Queue(Of Action(Of Form))(respuestas)
        Dim vistos As New HashSet(Of Form)
        ' A window is answered on the tick after the one that first finds it, once its own loop runs.
        Dim encontrada As Form = Nothing
        Using reloj As New Timer With {.Interval = 50}
            AddHandler reloj.Tick,
                Sub()
                    Dim modal As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not vistos.Contains(f))
                    If modal Is Nothing OrElse modal IsNot encontrada Then
                        encontrada = modal
                        Return
                    End If
                    vistos.Add(modal)
                    Dim campo = modal.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If campo IsNot Nothing Then
                        Mensajes.Add(CStr(campo.GetValue(modal)))
                    ElseIf modal.GetType() Is GetType(Form) Then
                        Mensajes.Add(modal.Controls(0).Text)
                        Return
                    End If
                    If pendientes.Count = 0 Then
                        Mensajes.Add("sin respuesta: " & modal.Name)
                        modal.DialogResult = DialogResult.Cancel
                    Else
                        ' Posted, so that the timer ticks again in the windows that the answer opens.
                        Dim respuesta = pendientes.Dequeue()
                        modal.BeginInvoke(Sub() respuesta(modal))
                    End If
                End Sub
            reloj.Start()
            accion()
        End Using
        Assert.Empty(pendientes)
    End Sub

    ''' <summary>The answer that presses the button of that result.</summary>
    Protected Shared Function Pulsar(resultado As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = resultado
    End Function

    ''' <summary>The control of that name in a window.</summary>
    Protected Shared Function Campo(ventana As Control, nombre As String) As Control
        Return ventana.Controls.Find(nombre, True).Single()
    End Function

    ''' <summary>Clicks the button of that name in a window.</summary>
    Protected Shared Sub Boton(ventana As Control, nombre As String)
        DirectCast(Campo(ventana, nombre), Button).PerformClick()
    End Sub

    ''' <summary>The text of a message in the current language.</summary>
    Protected Shared Function Texto(id As String) As String
        Dim mensaje As String = ""
        Assert.True(LeeMensaje(id, m_Idioma, mensaje))
        Return mensaje
    End Function

    ''' <summary>Runs SQL on the test's database, with its ? marks bound to valores.</summary>
    Protected Sub Sql(texto As String, ParamArray valores() As Object)
        Using conexion As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & BaseDatos)
            conexion.Open()
            Dim comando = conexion.CreateCommand()
            comando.CommandText = texto
            For Each valor In valores
                comando.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = valor})
            Next
            comando.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first cells of a grid's rows bound to records.</summary>
    Protected Shared Function Filas(rejilla As DataGridView) As String()
        Return rejilla.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.DataBoundItem IsNot Nothing AndAlso Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>The main window, started and shown as My.MyApplication does.</summary>
    Protected Shared Function Principal() As MDITraccion
        Dim ventana As New MDITraccion()
        ventana.Show()
        Return ventana
    End Function

End Class
