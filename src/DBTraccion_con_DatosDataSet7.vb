' The parts of DBTraccion_con_DatosDataSet7 that its designer file uses and does not hold.
Partial Public Class DBTraccion_con_DatosDataSet7
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Handlers of PrediccionesRowChanging receive the changing row and its DataRowAction through
    ''' PrediccionesRowChangeEvent.
    ''' </summary>
    Public Delegate Sub PrediccionesRowChangeEventHandler(ByVal sender As Object, ByVal e As PrediccionesRowChangeEvent)

    Partial Public Class PrediccionesDataTable

        ''' <summary>
        ''' This field and the 33 that follow each hold one DataColumn of the Predicciones table,
        ''' one field per column name.
        ''' </summary>
        Private columncod_referencia As Global.System.Data.DataColumn

        Private columncod_RefTrac As Global.System.Data.DataColumn

        Private columncod_RefNeuTra As Global.System.Data.DataColumn

        Private columncod_RefNeuDel As Global.System.Data.DataColumn

        Private columncod_RefCondi As Global.System.Data.DataColumn

        Private columnxti_TipTeoria As Global.System.Data.DataColumn

        Private columnxti_TipTracc As Global.System.Data.DataColumn

        Private columnqnu_NumCar_CN1 As Global.System.Data.DataColumn

        Private columnqnu_NumCar_CN2 As Global.System.Data.DataColumn

        Private columnqnu_Coefi_BN1 As Global.System.Data.DataColumn

        Private columnqnu_Coefi_BN2 As Global.System.Data.DataColumn

        Private columnqnu_Coefi_MN1 As Global.System.Data.DataColumn

        Private columnqnu_Coefi_MN2 As Global.System.Data.DataColumn

        Private columnqnu_ResiRod_RK1 As Global.System.Data.DataColumn

        Private columnqnu_ResiRod_RK2 As Global.System.Data.DataColumn

        Private columnqnu_PariRod_Mk As Global.System.Data.DataColumn

        Private columnqnu_Deslizam_D As Global.System.Data.DataColumn

        Private columnqnu_Deslizam_D2 As Global.System.Data.DataColumn

        Private columnqnu_CoefTrac_mut As Global.System.Data.DataColumn

        Private columnqnu_CoefTrac_mun As Global.System.Data.DataColumn

        Private columnqnu_Deflexion_D1 As Global.System.Data.DataColumn

        Private columnqnu_Deflexion_D2 As Global.System.Data.DataColumn

        Private columnqnu_DefleMod_Dm1 As Global.System.Data.DataColumn

        Private columnqnu_DefleMod_Dm2 As Global.System.Data.DataColumn

        Private columnqnu_CoefRod_k1 As Global.System.Data.DataColumn

        Private columnqnu_CoefRod_k2 As Global.System.Data.DataColumn

        Private columnqnu_FuerTan_Ft As Global.System.Data.DataColumn

        Private columnqnu_FuerTan2_Ft As Global.System.Data.DataColumn

        Private columnqnu_AltSecTo_h1 As Global.System.Data.DataColumn

        Private columnqnu_AltSecTo_h2 As Global.System.Data.DataColumn

        Private columnqnu_ResRodV_RK As Global.System.Data.DataColumn

        Private columnqnu_ReaVeSu_R1y As Global.System.Data.DataColumn

        Private columnqnu_ReaVeSu_R2y As Global.System.Data.DataColumn

        Private columnqnu_Version As Global.System.Data.DataColumn

        ''' <summary>
        ''' Any handler added here gets the sender and a PrediccionesRowChangeEvent, and the event's
        ''' type is the delegate declared above.
        ''' </summary>
        Public Event PrediccionesRowChanging As PrediccionesRowChangeEventHandler

        Public Sub New()
            MyBase.New()
            ' The name is set before InitClass runs, so the table is already called Predicciones
            ' when InitClass builds it and when DBTraccion_con_DatosDataSet8 adds it to its
            ' Tables.
            Me.TableName = "Predicciones"
            Me.InitClass()
        End Sub

    End Class

    Public Class PrediccionesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' DataRow has no public constructor. Rows are built from a DataRowBuilder that the table
        ''' supplies, and Friend keeps callers outside this assembly from creating rows directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class

    Public Class TractoresRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' This follows the same pattern as PrediccionesRow: a TractoresRow can only be created
        ''' from the builder of its table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class

    Public Class PrediccionesRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Row and Action are read-only auto-properties, so the constructor is the only place that
        ''' sets them.
        ''' </summary>
        Public ReadOnly Property Row As PrediccionesRow

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The constructor stores the arguments exactly as given and performs no null check on row.
        ''' </summary>
        Public Sub New(ByVal row As PrediccionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.Row = row
            Me.Action = action
        End Sub

    End Class

End Class
