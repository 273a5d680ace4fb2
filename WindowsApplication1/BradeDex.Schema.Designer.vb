Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BradeDex"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BradeDex.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableActivityType = New ActivityTypeDataTable()
        MyBase.Tables.Add(Me.tableActivityType)
        Me.tableCities = New CitiesDataTable()
        MyBase.Tables.Add(Me.tableCities)
        Me.tableEmployers = New EmployersDataTable()
        MyBase.Tables.Add(Me.tableEmployers)
        Me.tableEmployes = New EmployesDataTable()
        MyBase.Tables.Add(Me.tableEmployes)
        Me.tableIncomeType = New IncomeTypeDataTable()
        MyBase.Tables.Add(Me.tableIncomeType)
        Me.tableInsuranceCompany = New InsuranceCompanyDataTable()
        MyBase.Tables.Add(Me.tableInsuranceCompany)
        Me.tableMaritalStatuss = New MaritalStatussDataTable()
        MyBase.Tables.Add(Me.tableMaritalStatuss)
        Me.tableOSSZ = New OSSZDataTable()
        MyBase.Tables.Add(Me.tableOSSZ)
        Me.tablePKNP = New PKNPDataTable()
        MyBase.Tables.Add(Me.tablePKNP)
        Me.tablePKNPType = New PKNPTypeDataTable()
        MyBase.Tables.Add(Me.tablePKNPType)
        Me.tableSex = New SexDataTable()
        MyBase.Tables.Add(Me.tableSex)
        Me.tableStates = New StatesDataTable()
        MyBase.Tables.Add(Me.tableStates)
        Me.tableZippCodes = New ZippCodesDataTable()
        MyBase.Tables.Add(Me.tableZippCodes)
        Me.relationFK_Cities_States = New Global.System.Data.DataRelation("FK_Cities_States", New Global.System.Data.DataColumn() {Me.tableStates.ID_StateColumn}, New Global.System.Data.DataColumn() {Me.tableCities.ID_State_TCityColumn}, false)
        Me.Relations.Add(Me.relationFK_Cities_States)
        Me.relationFK_Cities_ZippCodes = New Global.System.Data.DataRelation("FK_Cities_ZippCodes", New Global.System.Data.DataColumn() {Me.tableZippCodes.ID_ZippCodeColumn}, New Global.System.Data.DataColumn() {Me.tableCities.ID_ZippCode_TCityColumn}, false)
        Me.Relations.Add(Me.relationFK_Cities_ZippCodes)
        Me.relationFK_Employers_ActivityType = New Global.System.Data.DataRelation("FK_Employers_ActivityType", New Global.System.Data.DataColumn() {Me.tableActivityType.ID_ActivityTypeColumn}, New Global.System.Data.DataColumn() {Me.tableEmployers.ID_ActivityTypeTEmployersColumn}, false)
        Me.Relations.Add(Me.relationFK_Employers_ActivityType)
        Me.relationFK_Employers_Cities = New Global.System.Data.DataRelation("FK_Employers_Cities", New Global.System.Data.DataColumn() {Me.tableCities.UIDColumn}, New Global.System.Data.DataColumn() {Me.tableEmployers.UID_CityTEmployersColumn}, false)
        Me.Relations.Add(Me.relationFK_Employers_Cities)
        Me.relationFK_Employers_States = New Global.System.Data.DataRelation("FK_Employers_States", New Global.System.Data.DataColumn() {Me.tableStates.ID_StateColumn}, New Global.System.Data.DataColumn() {Me.tableEmployers.ID_StateTEmployersColumn}, false)
        Me.Relations.Add(Me.relationFK_Employers_States)
        Me.relationFK_Employes_Cities = New Global.System.Data.DataRelation("FK_Employes_Cities", New Global.System.Data.DataColumn() {Me.tableCities.UIDColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.UID_CityTEmployesColumn}, false)
        Me.Relations.Add(Me.relationFK_Employes_Cities)
        Me.relationFK_Employes_Cities1 = New Global.System.Data.DataRelation("FK_Employes_Cities1", New Global.System.Data.DataColumn() {Me.tableCities.UIDColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.UID_CityBirthPlaceTEmployesColumn}, false)
        Me.Relations.Add(Me.relationFK_Employes_Cities1)
        Me.relationFK_Employes_Cities2 = New Global.System.Data.DataRelation("FK_Employes_Cities2", New Global.System.Data.DataColumn() {Me.tableCities.UIDColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.UID_City2TEmployesColumn}, false)
        Me.Relations.Add(Me.relationFK_Employes_Cities2)
        Me.relationFK_Employes_IncomeType = New Global.System.Data.DataRelation("FK_Employes_IncomeType", New Global.System.Data.DataColumn() {Me.tableIncomeType.ID_IncomeTypeColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.ID_IncomeTypeTEmployesColumn}, false)
        Me.Relations.Add(Me.relationFK_Employes_IncomeType)
        Me.relationFK_Employes_InsuranceCompany = New Global.System.Data.DataRelation("FK_Employes_InsuranceCompany", New Global.System.Data.DataColumn() {Me.tableInsuranceCompany.ID_InsuranceCompanyColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.ID_InsuranceCompanyTEmployesColumn}, false)
        Me.Relations.Add(Me.relationFK_Employes_InsuranceCompany)
        Me.relationFK_Employes_MaritalStatuss = New Global.System.Data.DataRelation("FK_Employes_MaritalStatuss", New Global.System.Data.DataColumn() {Me.tableMaritalStatuss.ID_MaritalStatusColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.ID_MaritalStatusTEmployesColumn}, false)
        Me.Relations.Add(Me.relationFK_Employes_MaritalStatuss)
        Me.relationFK_Employes_Sex = New Global.System.Data.DataRelation("FK_Employes_Sex", New Global.System.Data.DataColumn() {Me.tableSex.ID_SexColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.ID_SexTEmployesColumn}, false)
        Me.Relations.Add(Me.relationFK_Employes_Sex)
        Me.relationFK_InsuranceCompany_Cities = New Global.System.Data.DataRelation("FK_InsuranceCompany_Cities", New Global.System.Data.DataColumn() {Me.tableCities.UIDColumn}, New Global.System.Data.DataColumn() {Me.tableInsuranceCompany.UID_CityTInsurenceCompanyColumn}, false)
        Me.Relations.Add(Me.relationFK_InsuranceCompany_Cities)
        Me.relationFK_PKNP_Employers = New Global.System.Data.DataRelation("FK_PKNP_Employers", New Global.System.Data.DataColumn() {Me.tableEmployers.ID_EmployerColumn}, New Global.System.Data.DataColumn() {Me.tablePKNP.ID_EmployerTPKNPColumn}, false)
        Me.Relations.Add(Me.relationFK_PKNP_Employers)
        Me.relationFK_PKNP_Employes = New Global.System.Data.DataRelation("FK_PKNP_Employes", New Global.System.Data.DataColumn() {Me.tableEmployes.ID_EmployeColumn}, New Global.System.Data.DataColumn() {Me.tablePKNP.ID_EmployeTPKNPColumn}, false)
        Me.Relations.Add(Me.relationFK_PKNP_Employes)
        Me.relationFK_PKNP_InsuranceCompany = New Global.System.Data.DataRelation("FK_PKNP_InsuranceCompany", New Global.System.Data.DataColumn() {Me.tableInsuranceCompany.ID_InsuranceCompanyColumn}, New Global.System.Data.DataColumn() {Me.tablePKNP.ID_InsurenceCompanyTPKNPColumn}, false)
        Me.Relations.Add(Me.relationFK_PKNP_InsuranceCompany)
        Me.relationFK_PKNP_OSSZ = New Global.System.Data.DataRelation("FK_PKNP_OSSZ", New Global.System.Data.DataColumn() {Me.tableOSSZ.ID_OSSZColumn}, New Global.System.Data.DataColumn() {Me.tablePKNP.ID_OSSZTPKNPColumn}, false)
        Me.Relations.Add(Me.relationFK_PKNP_OSSZ)
        Me.relationFK_PKNP_PKNPType = New Global.System.Data.DataRelation("FK_PKNP_PKNPType", New Global.System.Data.DataColumn() {Me.tablePKNPType.ID_PKNPTypeColumn}, New Global.System.Data.DataColumn() {Me.tablePKNP.ID_PKNPTypeTPKNPColumn}, false)
        Me.Relations.Add(Me.relationFK_PKNP_PKNPType)
        Me.relationStates_Employes = New Global.System.Data.DataRelation("States_Employes", New Global.System.Data.DataColumn() {Me.tableStates.ID_StateColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.ID_StateColumn}, false)
        Me.Relations.Add(Me.relationStates_Employes)
        Me.relationStates_Employes1 = New Global.System.Data.DataRelation("States_Employes1", New Global.System.Data.DataColumn() {Me.tableStates.ID_StateColumn}, New Global.System.Data.DataColumn() {Me.tableEmployes.CitizenshipColumn}, false)
        Me.Relations.Add(Me.relationStates_Employes1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeActivityType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncomeType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInsuranceCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMaritalStatuss() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOSSZ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePKNP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePKNPType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeZippCodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As BradeDex = New BradeDex()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ActivityTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ActivityTypeRow)
        
        Private columnID_ActivityType As Global.System.Data.DataColumn
        
        Private columnActivityType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ActivityType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ActivityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ActivityType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActivityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivityType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ActivityTypeRow
            Get
                Return CType(Me.Rows(index),ActivityTypeRow)
            End Get
        End Property
        
        Public Event ActivityTypeRowChanging As ActivityTypeRowChangeEventHandler
        
        Public Event ActivityTypeRowChanged As ActivityTypeRowChangeEventHandler
        
        Public Event ActivityTypeRowDeleting As ActivityTypeRowChangeEventHandler
        
        Public Event ActivityTypeRowDeleted As ActivityTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddActivityTypeRow(ByVal row As ActivityTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddActivityTypeRow(ByVal ID_ActivityType As String, ByVal ActivityType As String) As ActivityTypeRow
            Dim rowActivityTypeRow As ActivityTypeRow = CType(Me.NewRow,ActivityTypeRow)
            Dim columnValuesArray() As Object = New Object() {ID_ActivityType, ActivityType}
            rowActivityTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowActivityTypeRow)
            Return rowActivityTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_ActivityType(ByVal ID_ActivityType As String) As ActivityTypeRow
            Return CType(Me.Rows.Find(New Object() {ID_ActivityType}),ActivityTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ActivityTypeDataTable = CType(MyBase.Clone,ActivityTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ActivityTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_ActivityType = MyBase.Columns("ID_ActivityType")
            Me.columnActivityType = MyBase.Columns("ActivityType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_ActivityType = New Global.System.Data.DataColumn("ID_ActivityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ActivityType)
            Me.columnActivityType = New Global.System.Data.DataColumn("ActivityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivityType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_ActivityType}, true))
            Me.columnID_ActivityType.AllowDBNull = false
            Me.columnID_ActivityType.Unique = true
            Me.columnID_ActivityType.MaxLength = 2
            Me.columnActivityType.AllowDBNull = false
            Me.columnActivityType.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewActivityTypeRow() As ActivityTypeRow
            Return CType(Me.NewRow,ActivityTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ActivityTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ActivityTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ActivityTypeRowChanged(Me, New ActivityTypeRowChangeEvent(CType(e.Row,ActivityTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ActivityTypeRowChanging(Me, New ActivityTypeRowChangeEvent(CType(e.Row,ActivityTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ActivityTypeRowDeleted(Me, New ActivityTypeRowChangeEvent(CType(e.Row,ActivityTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ActivityTypeRowDeleting(Me, New ActivityTypeRowChangeEvent(CType(e.Row,ActivityTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveActivityTypeRow(ByVal row As ActivityTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
