''' <summary>
''' The typed DataSets that the forms' BindingSources name, each holding the table of its
''' DataMember, and their TableAdapters. The lists fill their grids through Buscar_BBDD; only the
''' predictions list fills DBTraccion_con_DatosDataSet8 through its TableAdapter.
''' </summary>
Public Class DBTraccion_con_DatosDataSet
    Inherits DataSet

    ''' <summary>
    ''' The table is added by name only, so it starts with no columns and no rows, and it can be
    ''' found as Tables("Tractores").
    ''' </summary>
    Public Sub New()
        Me.Tables.Add("Tractores")
    End Sub

End Class

''' <summary>
''' No table is added here, so an instance's Tables collection stays empty.
''' </summary>
Public Class DBTraccion_con_DatosDataSet1
    Inherits DataSet
End Class

Public Class DBTraccion_con_DatosDataSet2
    Inherits DataSet

    Public Sub New()
        Me.Tables.Add("NeumatiTra")
    End Sub

End Class

Public Class DBTraccion_con_DatosDataSet3
    Inherits DataSet

    Public Sub New()
        Me.Tables.Add("NeumatiDel")
    End Sub

End Class

Public Class DBTraccion_con_DatosDataSet4
    Inherits DataSet

    Public Sub New()
        Me.Tables.Add("Condiciones")
    End Sub

End Class

Public Class DBTraccion_con_DatosDataSet5
    Inherits DataSet

    Public Sub New()
        Me.Tables.Add("Predicciones")
    End Sub

End Class

Public Class DBTraccion_con_DatosDataSet8
    Inherits DataSet

    ''' <summary>
    ''' The initializer runs before the constructor body, so the table already exists, named
    ''' Predicciones by its own constructor, when New adds it to Tables.
    ''' </summary>
    Public ReadOnly Property Predicciones As New DBTraccion_con_DatosDataSet7.PrediccionesDataTable()

    Public Sub New()
        ' Tables("Predicciones") and this property then refer to the same table object, so rows
        ' that Fill loads into the property appear through either path.
        Me.Tables.Add(Me.Predicciones)
    End Sub

End Class

Namespace DBTraccion_con_DatosDataSetTableAdapters
    Public Class TractoresTableAdapter
        Inherits ComponentModel.Component
        ''' <summary>
        ''' Nothing in this class reads the flag, and like every Boolean property it starts as
        ''' False.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean
    End Class
End Namespace

Namespace DBTraccion_con_DatosDataSet2TableAdapters
    Public Class NeumatiTraTableAdapter
        Inherits ComponentModel.Component
        Public Property ClearBeforeFill As Boolean
    End Class
End Namespace

Namespace DBTraccion_con_DatosDataSet3TableAdapters
    Public Class NeumatiDelTableAdapter
        Inherits ComponentModel.Component
        Public Property ClearBeforeFill As Boolean
    End Class
End Namespace

Namespace DBTraccion_con_DatosDataSet4TableAdapters
    Public Class CondicionesTableAdapter
        Inherits ComponentModel.Component
        Public Property ClearBeforeFill As Boolean
    End Class
End Namespace

Namespace DBTraccion_con_DatosDataSet5TableAdapters
    Public Class PrediccionesTableAdapter
        Inherits ComponentModel.Component
        Public Property ClearBeforeFill As Boolean
    End Class
End Namespace

Namespace DBTraccion_con_DatosDataSet8TableAdapters
    Public Class PrediccionesTableAdapter
        Inherits ComponentModel.Component
        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' Fills the table with every prediction of the database that My.Settings names.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DBTraccion_con_DatosDataSet7.PrediccionesDataTable) As Integer
            ' When the flag is False, the rows already in the table stay, and
            ' OleDbDataAdapter.Fill adds the new rows to them, or refreshes rows with the same
            ' primary key if the table defines one.
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim db_con As New OleDb.OleDbConnection(My.Settings.DBTraccion_con_DatosConnectionString)
            ' The select command is created from this connection, so it runs on the connection
            ' that is opened and closed below.
            Dim db_Adap As New OleDb.OleDbDataAdapter() With {.SelectCommand = db_con.CreateCommand()}
            db_Adap.SelectCommand.CommandText = "SELECT * FROM Predicciones"
            Try
                db_con.Open()
                ' The return value is the count that OleDbDataAdapter.Fill reports for the rows
                ' added or refreshed.
                Return db_Adap.Fill(dataTable)
            Finally
                ' Finally closes the connection even when Open or Fill throws, and the exception
                ' still reaches the caller.
                db_con.Close()
            End Try
        End Function
    End Class
End Namespace
