Option Strict Off
Option Explicit On

Partial Public Class DBTraccion_con_DatosDataSet7
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PrediccionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrediccionesRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PrediccionesRowChanged As PrediccionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PrediccionesRowDeleting As PrediccionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PrediccionesRowDeleted As PrediccionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Overloads Public Sub AddPrediccionesRow(ByVal row As PrediccionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Overloads Public Function AddPrediccionesRow( _
                    ByVal cod_referencia As String,  _
                    ByVal cod_RefTrac As String,  _
                    ByVal cod_RefNeuTra As String,  _
                    ByVal cod_RefNeuDel As String,  _
                    ByVal cod_RefCondi As String,  _
                    ByVal xti_TipTeoria As String,  _
                    ByVal xti_TipTracc As String,  _
                    ByVal qnu_NumCar_CN1 As Double,  _
                    ByVal qnu_NumCar_CN2 As Double,  _
                    ByVal qnu_Coefi_BN1 As Double,  _
                    ByVal qnu_Coefi_BN2 As Double,  _
                    ByVal qnu_Coefi_MN1 As Double,  _
                    ByVal qnu_Coefi_MN2 As Double,  _
                    ByVal qnu_ResiRod_RK1 As Double,  _
                    ByVal qnu_ResiRod_RK2 As Double,  _
                    ByVal qnu_PariRod_Mk As Double,  _
                    ByVal qnu_Deslizam_D As Double,  _
                    ByVal qnu_Deslizam_D2 As Double,  _
                    ByVal qnu_CoefTrac_mut As Double,  _
                    ByVal qnu_CoefTrac_mun As Double,  _
                    ByVal qnu_Deflexion_D1 As Double,  _
                    ByVal qnu_Deflexion_D2 As Double,  _
                    ByVal qnu_DefleMod_Dm1 As Double,  _
                    ByVal qnu_DefleMod_Dm2 As Double,  _
                    ByVal qnu_CoefRod_k1 As Double,  _
                    ByVal qnu_CoefRod_k2 As Double,  _
                    ByVal qnu_FuerTan_Ft As Double,  _
                    ByVal qnu_FuerTan2_Ft As Double,  _
                    ByVal qnu_AltSecTo_h1 As Double,  _
                    ByVal qnu_AltSecTo_h2 As Double,  _
                    ByVal qnu_ResRodV_RK As Double,  _
                    ByVal qnu_ReaVeSu_R1y As Double,  _
                    ByVal qnu_ReaVeSu_R2y As Double,  _
                    ByVal qnu_Version As Integer) As PrediccionesRow
            Dim rowPrediccionesRow As PrediccionesRow = CType(Me.NewRow,PrediccionesRow)
            Dim columnValuesArray() As Object = New Object() {cod_referencia, cod_RefTrac, cod_RefNeuTra, cod_RefNeuDel, cod_RefCondi, xti_TipTeoria, xti_TipTracc, qnu_NumCar_CN1, qnu_NumCar_CN2, qnu_Coefi_BN1, qnu_Coefi_BN2, qnu_Coefi_MN1, qnu_Coefi_MN2, qnu_ResiRod_RK1, qnu_ResiRod_RK2, qnu_PariRod_Mk, qnu_Deslizam_D, qnu_Deslizam_D2, qnu_CoefTrac_mut, qnu_CoefTrac_mun, qnu_Deflexion_D1, qnu_Deflexion_D2, qnu_DefleMod_Dm1, qnu_DefleMod_Dm2, qnu_CoefRod_k1, qnu_CoefRod_k2, qnu_FuerTan_Ft, qnu_FuerTan2_Ft, qnu_AltSecTo_h1, qnu_AltSecTo_h2, qnu_ResRodV_RK, qnu_ReaVeSu_R1y, qnu_ReaVeSu_R2y, qnu_Version}
            rowPrediccionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrediccionesRow)
            Return rowPrediccionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBycod_referencia(ByVal cod_referencia As String) As PrediccionesRow
            Return CType(Me.Rows.Find(New Object() {cod_referencia}),PrediccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrediccionesDataTable = CType(MyBase.Clone,PrediccionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrediccionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncod_referencia = MyBase.Columns("cod_referencia")
            Me.columncod_RefTrac = MyBase.Columns("cod_RefTrac")
            Me.columncod_RefNeuTra = MyBase.Columns("cod_RefNeuTra")
            Me.columncod_RefNeuDel = MyBase.Columns("cod_RefNeuDel")
            Me.columncod_RefCondi = MyBase.Columns("cod_RefCondi")
            Me.columnxti_TipTeoria = MyBase.Columns("xti_TipTeoria")
            Me.columnxti_TipTracc = MyBase.Columns("xti_TipTracc")
            Me.columnqnu_NumCar_CN1 = MyBase.Columns("qnu_NumCar_CN1")
            Me.columnqnu_NumCar_CN2 = MyBase.Columns("qnu_NumCar_CN2")
            Me.columnqnu_Coefi_BN1 = MyBase.Columns("qnu_Coefi_BN1")
            Me.columnqnu_Coefi_BN2 = MyBase.Columns("qnu_Coefi_BN2")
            Me.columnqnu_Coefi_MN1 = MyBase.Columns("qnu_Coefi_MN1")
            Me.columnqnu_Coefi_MN2 = MyBase.Columns("qnu_Coefi_MN2")
            Me.columnqnu_ResiRod_RK1 = MyBase.Columns("qnu_ResiRod_RK1")
            Me.columnqnu_ResiRod_RK2 = MyBase.Columns("qnu_ResiRod_RK2")
            Me.columnqnu_PariRod_Mk = MyBase.Columns("qnu_PariRod_Mk")
            Me.columnqnu_Deslizam_D = MyBase.Columns("qnu_Deslizam_D")
            Me.columnqnu_Deslizam_D2 = MyBase.Columns("qnu_Deslizam_D2")
            Me.columnqnu_CoefTrac_mut = MyBase.Columns("qnu_CoefTrac_mut")
            Me.columnqnu_CoefTrac_mun = MyBase.Columns("qnu_CoefTrac_mun")
            Me.columnqnu_Deflexion_D1 = MyBase.Columns("qnu_Deflexion_D1")
            Me.columnqnu_Deflexion_D2 = MyBase.Columns("qnu_Deflexion_D2")
            Me.columnqnu_DefleMod_Dm1 = MyBase.Columns("qnu_DefleMod_Dm1")
            Me.columnqnu_DefleMod_Dm2 = MyBase.Columns("qnu_DefleMod_Dm2")
            Me.columnqnu_CoefRod_k1 = MyBase.Columns("qnu_CoefRod_k1")
            Me.columnqnu_CoefRod_k2 = MyBase.Columns("qnu_CoefRod_k2")
            Me.columnqnu_FuerTan_Ft = MyBase.Columns("qnu_FuerTan_Ft")
            Me.columnqnu_FuerTan2_Ft = MyBase.Columns("qnu_FuerTan2_Ft")
            Me.columnqnu_AltSecTo_h1 = MyBase.Columns("qnu_AltSecTo_h1")
            Me.columnqnu_AltSecTo_h2 = MyBase.Columns("qnu_AltSecTo_h2")
            Me.columnqnu_ResRodV_RK = MyBase.Columns("qnu_ResRodV_RK")
            Me.columnqnu_ReaVeSu_R1y = MyBase.Columns("qnu_ReaVeSu_R1y")
            Me.columnqnu_ReaVeSu_R2y = MyBase.Columns("qnu_ReaVeSu_R2y")
            Me.columnqnu_Version = MyBase.Columns("qnu_Version")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columncod_referencia = New Global.System.Data.DataColumn("cod_referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_referencia)
            Me.columncod_RefTrac = New Global.System.Data.DataColumn("cod_RefTrac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_RefTrac)
            Me.columncod_RefNeuTra = New Global.System.Data.DataColumn("cod_RefNeuTra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_RefNeuTra)
            Me.columncod_RefNeuDel = New Global.System.Data.DataColumn("cod_RefNeuDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_RefNeuDel)
            Me.columncod_RefCondi = New Global.System.Data.DataColumn("cod_RefCondi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_RefCondi)
            Me.columnxti_TipTeoria = New Global.System.Data.DataColumn("xti_TipTeoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxti_TipTeoria)
            Me.columnxti_TipTracc = New Global.System.Data.DataColumn("xti_TipTracc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxti_TipTracc)
            Me.columnqnu_NumCar_CN1 = New Global.System.Data.DataColumn("qnu_NumCar_CN1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_NumCar_CN1)
            Me.columnqnu_NumCar_CN2 = New Global.System.Data.DataColumn("qnu_NumCar_CN2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_NumCar_CN2)
            Me.columnqnu_Coefi_BN1 = New Global.System.Data.DataColumn("qnu_Coefi_BN1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Coefi_BN1)
            Me.columnqnu_Coefi_BN2 = New Global.System.Data.DataColumn("qnu_Coefi_BN2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Coefi_BN2)
            Me.columnqnu_Coefi_MN1 = New Global.System.Data.DataColumn("qnu_Coefi_MN1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Coefi_MN1)
            Me.columnqnu_Coefi_MN2 = New Global.System.Data.DataColumn("qnu_Coefi_MN2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Coefi_MN2)
            Me.columnqnu_ResiRod_RK1 = New Global.System.Data.DataColumn("qnu_ResiRod_RK1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_ResiRod_RK1)
            Me.columnqnu_ResiRod_RK2 = New Global.System.Data.DataColumn("qnu_ResiRod_RK2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_ResiRod_RK2)
            Me.columnqnu_PariRod_Mk = New Global.System.Data.DataColumn("qnu_PariRod_Mk", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_PariRod_Mk)
            Me.columnqnu_Deslizam_D = New Global.System.Data.DataColumn("qnu_Deslizam_D", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Deslizam_D)
            Me.columnqnu_Deslizam_D2 = New Global.System.Data.DataColumn("qnu_Deslizam_D2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Deslizam_D2)
            Me.columnqnu_CoefTrac_mut = New Global.System.Data.DataColumn("qnu_CoefTrac_mut", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_CoefTrac_mut)
            Me.columnqnu_CoefTrac_mun = New Global.System.Data.DataColumn("qnu_CoefTrac_mun", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_CoefTrac_mun)
            Me.columnqnu_Deflexion_D1 = New Global.System.Data.DataColumn("qnu_Deflexion_D1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Deflexion_D1)
            Me.columnqnu_Deflexion_D2 = New Global.System.Data.DataColumn("qnu_Deflexion_D2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Deflexion_D2)
            Me.columnqnu_DefleMod_Dm1 = New Global.System.Data.DataColumn("qnu_DefleMod_Dm1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_DefleMod_Dm1)
            Me.columnqnu_DefleMod_Dm2 = New Global.System.Data.DataColumn("qnu_DefleMod_Dm2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_DefleMod_Dm2)
            Me.columnqnu_CoefRod_k1 = New Global.System.Data.DataColumn("qnu_CoefRod_k1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_CoefRod_k1)
            Me.columnqnu_CoefRod_k2 = New Global.System.Data.DataColumn("qnu_CoefRod_k2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_CoefRod_k2)
            Me.columnqnu_FuerTan_Ft = New Global.System.Data.DataColumn("qnu_FuerTan_Ft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_FuerTan_Ft)
            Me.columnqnu_FuerTan2_Ft = New Global.System.Data.DataColumn("qnu_FuerTan2_Ft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_FuerTan2_Ft)
            Me.columnqnu_AltSecTo_h1 = New Global.System.Data.DataColumn("qnu_AltSecTo_h1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_AltSecTo_h1)
            Me.columnqnu_AltSecTo_h2 = New Global.System.Data.DataColumn("qnu_AltSecTo_h2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_AltSecTo_h2)
            Me.columnqnu_ResRodV_RK = New Global.System.Data.DataColumn("qnu_ResRodV_RK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_ResRodV_RK)
            Me.columnqnu_ReaVeSu_R1y = New Global.System.Data.DataColumn("qnu_ReaVeSu_R1y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_ReaVeSu_R1y)
            Me.columnqnu_ReaVeSu_R2y = New Global.System.Data.DataColumn("qnu_ReaVeSu_R2y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_ReaVeSu_R2y)
            Me.columnqnu_Version = New Global.System.Data.DataColumn("qnu_Version", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqnu_Version)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncod_referencia}, true))
            Me.columncod_referencia.AllowDBNull = false
            Me.columncod_referencia.Unique = true
            Me.columncod_referencia.MaxLength = 50
            Me.columncod_RefTrac.MaxLength = 50
            Me.columncod_RefNeuTra.MaxLength = 50
            Me.columncod_RefNeuDel.MaxLength = 50
            Me.columncod_RefCondi.MaxLength = 50
            Me.columnxti_TipTeoria.MaxLength = 50
            Me.columnxti_TipTracc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPrediccionesRow() As PrediccionesRow
            Return CType(Me.NewRow,PrediccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrediccionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrediccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrediccionesRowChangedEvent) Is Nothing) Then
                RaiseEvent PrediccionesRowChanged(Me, New PrediccionesRowChangeEvent(CType(e.Row,PrediccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrediccionesRowChangingEvent) Is Nothing) Then
                RaiseEvent PrediccionesRowChanging(Me, New PrediccionesRowChangeEvent(CType(e.Row,PrediccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrediccionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrediccionesRowDeleted(Me, New PrediccionesRowChangeEvent(CType(e.Row,PrediccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrediccionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrediccionesRowDeleting(Me, New PrediccionesRowChangeEvent(CType(e.Row,PrediccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePrediccionesRow(ByVal row As PrediccionesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DBTraccion_con_DatosDataSet7 = New DBTraccion_con_DatosDataSet7()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PrediccionesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TractoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of TractoresRow)
        
        Private columncod_referencia As Global.System.Data.DataColumn
        
        Private columncod_modelo As Global.System.Data.DataColumn
        
        Private columnqnu_potencia As Global.System.Data.DataColumn
        
        Private columnqnu_PesEjeTra As Global.System.Data.DataColumn
        
        Private columnqnu_PesEjeDel As Global.System.Data.DataColumn
        
        Private columnqnu_PesEstTot As Global.System.Data.DataColumn
        
        Private columnqnu_Batalla As Global.System.Data.DataColumn
        
        Private columnqnu_AltEngan As Global.System.Data.DataColumn
        
        Private columnqnu_AbsCentMas As Global.System.Data.DataColumn
        
        Private columnqnu_RelMecani As Global.System.Data.DataColumn
        
        Private columntxt_descripcion As Global.System.Data.DataColumn
        
    End Class
    
End Class
