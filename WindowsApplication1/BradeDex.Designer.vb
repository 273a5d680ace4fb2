'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BradeDex"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    Private tableActivityType As ActivityTypeDataTable
    
    Private tableCities As CitiesDataTable
    
    Private tableEmployers As EmployersDataTable
    
    Private tableEmployes As EmployesDataTable
    
    Private tableIncomeType As IncomeTypeDataTable
    
    Private tableInsuranceCompany As InsuranceCompanyDataTable
    
    Private tableMaritalStatuss As MaritalStatussDataTable
    
    Private tableOSSZ As OSSZDataTable
    
    Private tablePKNP As PKNPDataTable
    
    Private tablePKNPType As PKNPTypeDataTable
    
    Private tableSex As SexDataTable
    
    Private tableStates As StatesDataTable
    
    Private tableZippCodes As ZippCodesDataTable
    
    Private relationFK_Cities_States As Global.System.Data.DataRelation
    
    Private relationFK_Cities_ZippCodes As Global.System.Data.DataRelation
    
    Private relationFK_Employers_ActivityType As Global.System.Data.DataRelation
    
    Private relationFK_Employers_Cities As Global.System.Data.DataRelation
    
    Private relationFK_Employers_States As Global.System.Data.DataRelation
    
    Private relationFK_Employes_Cities As Global.System.Data.DataRelation
    
    Private relationFK_Employes_Cities1 As Global.System.Data.DataRelation
    
    Private relationFK_Employes_Cities2 As Global.System.Data.DataRelation
    
    Private relationFK_Employes_IncomeType As Global.System.Data.DataRelation
    
    Private relationFK_Employes_InsuranceCompany As Global.System.Data.DataRelation
    
    Private relationFK_Employes_MaritalStatuss As Global.System.Data.DataRelation
    
    Private relationFK_Employes_Sex As Global.System.Data.DataRelation
    
    Private relationFK_InsuranceCompany_Cities As Global.System.Data.DataRelation
    
    Private relationFK_PKNP_Employers As Global.System.Data.DataRelation
    
    Private relationFK_PKNP_Employes As Global.System.Data.DataRelation
    
    Private relationFK_PKNP_InsuranceCompany As Global.System.Data.DataRelation
    
    Private relationFK_PKNP_OSSZ As Global.System.Data.DataRelation
    
    Private relationFK_PKNP_PKNPType As Global.System.Data.DataRelation
    
    Private relationStates_Employes As Global.System.Data.DataRelation
    
    Private relationStates_Employes1 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ActivityType")) Is Nothing) Then
                MyBase.Tables.Add(New ActivityTypeDataTable(ds.Tables("ActivityType")))
            End If
            If (Not (ds.Tables("Cities")) Is Nothing) Then
                MyBase.Tables.Add(New CitiesDataTable(ds.Tables("Cities")))
            End If
            If (Not (ds.Tables("Employers")) Is Nothing) Then
                MyBase.Tables.Add(New EmployersDataTable(ds.Tables("Employers")))
            End If
            If (Not (ds.Tables("Employes")) Is Nothing) Then
                MyBase.Tables.Add(New EmployesDataTable(ds.Tables("Employes")))
            End If
            If (Not (ds.Tables("IncomeType")) Is Nothing) Then
                MyBase.Tables.Add(New IncomeTypeDataTable(ds.Tables("IncomeType")))
            End If
            If (Not (ds.Tables("InsuranceCompany")) Is Nothing) Then
                MyBase.Tables.Add(New InsuranceCompanyDataTable(ds.Tables("InsuranceCompany")))
            End If
            If (Not (ds.Tables("MaritalStatuss")) Is Nothing) Then
                MyBase.Tables.Add(New MaritalStatussDataTable(ds.Tables("MaritalStatuss")))
            End If
            If (Not (ds.Tables("OSSZ")) Is Nothing) Then
                MyBase.Tables.Add(New OSSZDataTable(ds.Tables("OSSZ")))
            End If
            If (Not (ds.Tables("PKNP")) Is Nothing) Then
                MyBase.Tables.Add(New PKNPDataTable(ds.Tables("PKNP")))
            End If
            If (Not (ds.Tables("PKNPType")) Is Nothing) Then
                MyBase.Tables.Add(New PKNPTypeDataTable(ds.Tables("PKNPType")))
            End If
            If (Not (ds.Tables("Sex")) Is Nothing) Then
                MyBase.Tables.Add(New SexDataTable(ds.Tables("Sex")))
            End If
            If (Not (ds.Tables("States")) Is Nothing) Then
                MyBase.Tables.Add(New StatesDataTable(ds.Tables("States")))
            End If
            If (Not (ds.Tables("ZippCodes")) Is Nothing) Then
                MyBase.Tables.Add(New ZippCodesDataTable(ds.Tables("ZippCodes")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ActivityType() As ActivityTypeDataTable
        Get
            Return Me.tableActivityType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cities() As CitiesDataTable
        Get
            Return Me.tableCities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employers() As EmployersDataTable
        Get
            Return Me.tableEmployers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employes() As EmployesDataTable
        Get
            Return Me.tableEmployes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IncomeType() As IncomeTypeDataTable
        Get
            Return Me.tableIncomeType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InsuranceCompany() As InsuranceCompanyDataTable
        Get
            Return Me.tableInsuranceCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MaritalStatuss() As MaritalStatussDataTable
        Get
            Return Me.tableMaritalStatuss
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OSSZ() As OSSZDataTable
        Get
            Return Me.tableOSSZ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PKNP() As PKNPDataTable
        Get
            Return Me.tablePKNP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PKNPType() As PKNPTypeDataTable
        Get
            Return Me.tablePKNPType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sex() As SexDataTable
        Get
            Return Me.tableSex
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property States() As StatesDataTable
        Get
            Return Me.tableStates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ZippCodes() As ZippCodesDataTable
        Get
            Return Me.tableZippCodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As BradeDex = CType(MyBase.Clone,BradeDex)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ActivityType")) Is Nothing) Then
                MyBase.Tables.Add(New ActivityTypeDataTable(ds.Tables("ActivityType")))
            End If
            If (Not (ds.Tables("Cities")) Is Nothing) Then
                MyBase.Tables.Add(New CitiesDataTable(ds.Tables("Cities")))
            End If
            If (Not (ds.Tables("Employers")) Is Nothing) Then
                MyBase.Tables.Add(New EmployersDataTable(ds.Tables("Employers")))
            End If
            If (Not (ds.Tables("Employes")) Is Nothing) Then
                MyBase.Tables.Add(New EmployesDataTable(ds.Tables("Employes")))
            End If
            If (Not (ds.Tables("IncomeType")) Is Nothing) Then
                MyBase.Tables.Add(New IncomeTypeDataTable(ds.Tables("IncomeType")))
            End If
            If (Not (ds.Tables("InsuranceCompany")) Is Nothing) Then
                MyBase.Tables.Add(New InsuranceCompanyDataTable(ds.Tables("InsuranceCompany")))
            End If
            If (Not (ds.Tables("MaritalStatuss")) Is Nothing) Then
                MyBase.Tables.Add(New MaritalStatussDataTable(ds.Tables("MaritalStatuss")))
            End If
            If (Not (ds.Tables("OSSZ")) Is Nothing) Then
                MyBase.Tables.Add(New OSSZDataTable(ds.Tables("OSSZ")))
            End If
            If (Not (ds.Tables("PKNP")) Is Nothing) Then
                MyBase.Tables.Add(New PKNPDataTable(ds.Tables("PKNP")))
            End If
            If (Not (ds.Tables("PKNPType")) Is Nothing) Then
                MyBase.Tables.Add(New PKNPTypeDataTable(ds.Tables("PKNPType")))
            End If
            If (Not (ds.Tables("Sex")) Is Nothing) Then
                MyBase.Tables.Add(New SexDataTable(ds.Tables("Sex")))
            End If
            If (Not (ds.Tables("States")) Is Nothing) Then
                MyBase.Tables.Add(New StatesDataTable(ds.Tables("States")))
            End If
            If (Not (ds.Tables("ZippCodes")) Is Nothing) Then
                MyBase.Tables.Add(New ZippCodesDataTable(ds.Tables("ZippCodes")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableActivityType = CType(MyBase.Tables("ActivityType"),ActivityTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableActivityType) Is Nothing) Then
                Me.tableActivityType.InitVars
            End If
        End If
        Me.tableCities = CType(MyBase.Tables("Cities"),CitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCities) Is Nothing) Then
                Me.tableCities.InitVars
            End If
        End If
        Me.tableEmployers = CType(MyBase.Tables("Employers"),EmployersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployers) Is Nothing) Then
                Me.tableEmployers.InitVars
            End If
        End If
        Me.tableEmployes = CType(MyBase.Tables("Employes"),EmployesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployes) Is Nothing) Then
                Me.tableEmployes.InitVars
            End If
        End If
        Me.tableIncomeType = CType(MyBase.Tables("IncomeType"),IncomeTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncomeType) Is Nothing) Then
                Me.tableIncomeType.InitVars
            End If
        End If
        Me.tableInsuranceCompany = CType(MyBase.Tables("InsuranceCompany"),InsuranceCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInsuranceCompany) Is Nothing) Then
                Me.tableInsuranceCompany.InitVars
            End If
        End If
        Me.tableMaritalStatuss = CType(MyBase.Tables("MaritalStatuss"),MaritalStatussDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaritalStatuss) Is Nothing) Then
                Me.tableMaritalStatuss.InitVars
            End If
        End If
        Me.tableOSSZ = CType(MyBase.Tables("OSSZ"),OSSZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOSSZ) Is Nothing) Then
                Me.tableOSSZ.InitVars
            End If
        End If
        Me.tablePKNP = CType(MyBase.Tables("PKNP"),PKNPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePKNP) Is Nothing) Then
                Me.tablePKNP.InitVars
            End If
        End If
        Me.tablePKNPType = CType(MyBase.Tables("PKNPType"),PKNPTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePKNPType) Is Nothing) Then
                Me.tablePKNPType.InitVars
            End If
        End If
        Me.tableSex = CType(MyBase.Tables("Sex"),SexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSex) Is Nothing) Then
                Me.tableSex.InitVars
            End If
        End If
        Me.tableStates = CType(MyBase.Tables("States"),StatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStates) Is Nothing) Then
                Me.tableStates.InitVars
            End If
        End If
        Me.tableZippCodes = CType(MyBase.Tables("ZippCodes"),ZippCodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZippCodes) Is Nothing) Then
                Me.tableZippCodes.InitVars
            End If
        End If
        Me.relationFK_Cities_States = Me.Relations("FK_Cities_States")
        Me.relationFK_Cities_ZippCodes = Me.Relations("FK_Cities_ZippCodes")
        Me.relationFK_Employers_ActivityType = Me.Relations("FK_Employers_ActivityType")
        Me.relationFK_Employers_Cities = Me.Relations("FK_Employers_Cities")
        Me.relationFK_Employers_States = Me.Relations("FK_Employers_States")
        Me.relationFK_Employes_Cities = Me.Relations("FK_Employes_Cities")
        Me.relationFK_Employes_Cities1 = Me.Relations("FK_Employes_Cities1")
        Me.relationFK_Employes_Cities2 = Me.Relations("FK_Employes_Cities2")
        Me.relationFK_Employes_IncomeType = Me.Relations("FK_Employes_IncomeType")
        Me.relationFK_Employes_InsuranceCompany = Me.Relations("FK_Employes_InsuranceCompany")
        Me.relationFK_Employes_MaritalStatuss = Me.Relations("FK_Employes_MaritalStatuss")
        Me.relationFK_Employes_Sex = Me.Relations("FK_Employes_Sex")
        Me.relationFK_InsuranceCompany_Cities = Me.Relations("FK_InsuranceCompany_Cities")
        Me.relationFK_PKNP_Employers = Me.Relations("FK_PKNP_Employers")
        Me.relationFK_PKNP_Employes = Me.Relations("FK_PKNP_Employes")
        Me.relationFK_PKNP_InsuranceCompany = Me.Relations("FK_PKNP_InsuranceCompany")
        Me.relationFK_PKNP_OSSZ = Me.Relations("FK_PKNP_OSSZ")
        Me.relationFK_PKNP_PKNPType = Me.Relations("FK_PKNP_PKNPType")
        Me.relationStates_Employes = Me.Relations("States_Employes")
        Me.relationStates_Employes1 = Me.Relations("States_Employes1")
    End Sub
    
End Class
