Option Strict Off
Option Explicit On

Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployersDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployersRow( _
                    ByVal ID_Employer As Integer,  _
                    ByVal Name As String,  _
                    ByVal Streat As String,  _
                    ByVal HouseNo As String,  _
                    ByVal parentCitiesRowByFK_Employers_Cities As CitiesRow,  _
                    ByVal parentActivityTypeRowByFK_Employers_ActivityType As ActivityTypeRow,  _
                    ByVal parentStatesRowByFK_Employers_States As StatesRow,  _
                    ByVal AnticipatedGroosIncome As Integer,  _
                    ByVal WorkLoad As String,  _
                    ByVal IdentificationNo As String,  _
                    ByVal VariableSymbol As String,  _
                    ByVal StartDate As String,  _
                    ByVal StopDate As String) As EmployersRow
            Dim rowEmployersRow As EmployersRow = CType(Me.NewRow,EmployersRow)
            Dim columnValuesArray() As Object = New Object() {ID_Employer, Name, Streat, HouseNo, Nothing, Nothing, Nothing, AnticipatedGroosIncome, WorkLoad, IdentificationNo, VariableSymbol, StartDate, StopDate}
            If (Not (parentCitiesRowByFK_Employers_Cities) Is Nothing) Then
                columnValuesArray(4) = parentCitiesRowByFK_Employers_Cities(0)
            End If
            If (Not (parentActivityTypeRowByFK_Employers_ActivityType) Is Nothing) Then
                columnValuesArray(5) = parentActivityTypeRowByFK_Employers_ActivityType(0)
            End If
            If (Not (parentStatesRowByFK_Employers_States) Is Nothing) Then
                columnValuesArray(6) = parentStatesRowByFK_Employers_States(0)
            End If
            rowEmployersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployersRow)
            Return rowEmployersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_EmployerIdentificationNo(ByVal ID_Employer As Integer, ByVal IdentificationNo As String) As EmployersRow
            Return CType(Me.Rows.Find(New Object() {ID_Employer, IdentificationNo}),EmployersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployersDataTable = CType(MyBase.Clone,EmployersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Employer = MyBase.Columns("ID_Employer")
            Me.columnName = MyBase.Columns("Name")
            Me.columnStreat = MyBase.Columns("Streat")
            Me.columnHouseNo = MyBase.Columns("HouseNo")
            Me.columnUID_CityTEmployers = MyBase.Columns("UID_CityTEmployers")
            Me.columnID_ActivityTypeTEmployers = MyBase.Columns("ID_ActivityTypeTEmployers")
            Me.columnID_StateTEmployers = MyBase.Columns("ID_StateTEmployers")
            Me.columnAnticipatedGroosIncome = MyBase.Columns("AnticipatedGroosIncome")
            Me.columnWorkLoad = MyBase.Columns("WorkLoad")
            Me.columnIdentificationNo = MyBase.Columns("IdentificationNo")
            Me.columnVariableSymbol = MyBase.Columns("VariableSymbol")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnStopDate = MyBase.Columns("StopDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Employer = New Global.System.Data.DataColumn("ID_Employer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Employer)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnStreat = New Global.System.Data.DataColumn("Streat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreat)
            Me.columnHouseNo = New Global.System.Data.DataColumn("HouseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseNo)
            Me.columnUID_CityTEmployers = New Global.System.Data.DataColumn("UID_CityTEmployers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID_CityTEmployers)
            Me.columnID_ActivityTypeTEmployers = New Global.System.Data.DataColumn("ID_ActivityTypeTEmployers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ActivityTypeTEmployers)
            Me.columnID_StateTEmployers = New Global.System.Data.DataColumn("ID_StateTEmployers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_StateTEmployers)
            Me.columnAnticipatedGroosIncome = New Global.System.Data.DataColumn("AnticipatedGroosIncome", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnticipatedGroosIncome)
            Me.columnWorkLoad = New Global.System.Data.DataColumn("WorkLoad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkLoad)
            Me.columnIdentificationNo = New Global.System.Data.DataColumn("IdentificationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificationNo)
            Me.columnVariableSymbol = New Global.System.Data.DataColumn("VariableSymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariableSymbol)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnStopDate = New Global.System.Data.DataColumn("StopDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Employer, Me.columnIdentificationNo}, true))
            Me.columnID_Employer.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 250
            Me.columnStreat.AllowDBNull = false
            Me.columnStreat.MaxLength = 100
            Me.columnHouseNo.AllowDBNull = false
            Me.columnHouseNo.MaxLength = 50
            Me.columnUID_CityTEmployers.AllowDBNull = false
            Me.columnID_ActivityTypeTEmployers.AllowDBNull = false
            Me.columnID_ActivityTypeTEmployers.MaxLength = 2
            Me.columnID_StateTEmployers.AllowDBNull = false
            Me.columnAnticipatedGroosIncome.AllowDBNull = false
            Me.columnWorkLoad.AllowDBNull = false
            Me.columnWorkLoad.MaxLength = 20
            Me.columnIdentificationNo.AllowDBNull = false
            Me.columnIdentificationNo.MaxLength = 35
            Me.columnVariableSymbol.MaxLength = 8
            Me.columnStartDate.AllowDBNull = false
            Me.columnStartDate.MaxLength = 15
            Me.columnStopDate.AllowDBNull = false
            Me.columnStopDate.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmployersRow() As EmployersRow
            Return CType(Me.NewRow,EmployersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmployersRowChangedEvent) Is Nothing) Then
                RaiseEvent EmployersRowChanged(Me, New EmployersRowChangeEvent(CType(e.Row,EmployersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmployersRowChangingEvent) Is Nothing) Then
                RaiseEvent EmployersRowChanging(Me, New EmployersRowChangeEvent(CType(e.Row,EmployersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmployersRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmployersRowDeleted(Me, New EmployersRowChangeEvent(CType(e.Row,EmployersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmployersRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmployersRowDeleting(Me, New EmployersRowChangeEvent(CType(e.Row,EmployersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployersRow(ByVal row As EmployersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BradeDex = New BradeDex()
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
            attribute2.FixedValue = "EmployersDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EmployesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployesRow)
        
        Private columnID_Employe As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnTitular As Global.System.Data.DataColumn
        
        Private columnDateOfBirth As Global.System.Data.DataColumn
        
        Private columnPIN As Global.System.Data.DataColumn
        
        Private columnStreat As Global.System.Data.DataColumn
        
        Private columnHouseNo As Global.System.Data.DataColumn
        
        Private columnUID_CityTEmployes As Global.System.Data.DataColumn
        
        Private columnID_SexTEmployes As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnID_MaritalStatusTEmployes As Global.System.Data.DataColumn
        
        Private columnUID_CityBirthPlaceTEmployes As Global.System.Data.DataColumn
        
        Private columnChildrenCount As Global.System.Data.DataColumn
        
        Private columnCitizenship As Global.System.Data.DataColumn
        
        Private columnOtherLastName As Global.System.Data.DataColumn
        
        Private columnStreet2 As Global.System.Data.DataColumn
        
        Private columnHouseNo2 As Global.System.Data.DataColumn
        
        Private columnUID_City2TEmployes As Global.System.Data.DataColumn
        
        Private columnID_IncomeTypeTEmployes As Global.System.Data.DataColumn
        
        Private columnStartDateIncome As Global.System.Data.DataColumn
        
        Private columnID_InsuranceCompanyTEmployes As Global.System.Data.DataColumn
        
        Private columnInsurenceNo As Global.System.Data.DataColumn
        
        Private columnID_State As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Employes"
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
        Public ReadOnly Property ID_EmployeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Employe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StreatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HouseNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouseNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UID_CityTEmployesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUID_CityTEmployes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_SexTEmployesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_SexTEmployes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_MaritalStatusTEmployesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_MaritalStatusTEmployes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UID_CityBirthPlaceTEmployesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUID_CityBirthPlaceTEmployes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChildrenCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildrenCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CitizenshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitizenship
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Street2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HouseNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouseNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UID_City2TEmployesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUID_City2TEmployes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_IncomeTypeTEmployesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_IncomeTypeTEmployes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_InsuranceCompanyTEmployesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_InsuranceCompanyTEmployes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsurenceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsurenceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_State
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployesRow
            Get
                Return CType(Me.Rows(index),EmployesRow)
            End Get
        End Property
        
        Public Event EmployesRowChanging As EmployesRowChangeEventHandler
        
        Public Event EmployesRowChanged As EmployesRowChangeEventHandler
        
        Public Event EmployesRowDeleting As EmployesRowChangeEventHandler
        
        Public Event EmployesRowDeleted As EmployesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployesRow(ByVal row As EmployesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployesRow( _
                    ByVal ID_Employe As Integer,  _
                    ByVal LastName As String,  _
                    ByVal FirstName As String,  _
                    ByVal Titular As String,  _
                    ByVal DateOfBirth As String,  _
                    ByVal PIN As String,  _
                    ByVal Streat As String,  _
                    ByVal HouseNo As String,  _
                    ByVal parentCitiesRowByFK_Employes_Cities As CitiesRow,  _
                    ByVal parentSexRowByFK_Employes_Sex As SexRow,  _
                    ByVal Surname As String,  _
                    ByVal parentMaritalStatussRowByFK_Employes_MaritalStatuss As MaritalStatussRow,  _
                    ByVal parentCitiesRowByFK_Employes_Cities1 As CitiesRow,  _
                    ByVal ChildrenCount As Integer,  _
                    ByVal parentStatesRowByStates_Employes1 As StatesRow,  _
                    ByVal OtherLastName As String,  _
                    ByVal Street2 As String,  _
                    ByVal HouseNo2 As String,  _
                    ByVal parentCitiesRowByFK_Employes_Cities2 As CitiesRow,  _
                    ByVal parentIncomeTypeRowByFK_Employes_IncomeType As IncomeTypeRow,  _
                    ByVal StartDateIncome As String,  _
                    ByVal parentInsuranceCompanyRowByFK_Employes_InsuranceCompany As InsuranceCompanyRow,  _
                    ByVal InsurenceNo As String,  _
                    ByVal parentStatesRowByStates_Employes As StatesRow) As EmployesRow
            Dim rowEmployesRow As EmployesRow = CType(Me.NewRow,EmployesRow)
            Dim columnValuesArray() As Object = New Object() {ID_Employe, LastName, FirstName, Titular, DateOfBirth, PIN, Streat, HouseNo, Nothing, Nothing, Surname, Nothing, Nothing, ChildrenCount, Nothing, OtherLastName, Street2, HouseNo2, Nothing, Nothing, StartDateIncome, Nothing, InsurenceNo, Nothing}
            If (Not (parentCitiesRowByFK_Employes_Cities) Is Nothing) Then
                columnValuesArray(8) = parentCitiesRowByFK_Employes_Cities(0)
            End If
            If (Not (parentSexRowByFK_Employes_Sex) Is Nothing) Then
                columnValuesArray(9) = parentSexRowByFK_Employes_Sex(0)
            End If
            If (Not (parentMaritalStatussRowByFK_Employes_MaritalStatuss) Is Nothing) Then
                columnValuesArray(11) = parentMaritalStatussRowByFK_Employes_MaritalStatuss(0)
            End If
            If (Not (parentCitiesRowByFK_Employes_Cities1) Is Nothing) Then
                columnValuesArray(12) = parentCitiesRowByFK_Employes_Cities1(0)
            End If
            If (Not (parentStatesRowByStates_Employes1) Is Nothing) Then
                columnValuesArray(14) = parentStatesRowByStates_Employes1(0)
            End If
            If (Not (parentCitiesRowByFK_Employes_Cities2) Is Nothing) Then
                columnValuesArray(18) = parentCitiesRowByFK_Employes_Cities2(0)
            End If
            If (Not (parentIncomeTypeRowByFK_Employes_IncomeType) Is Nothing) Then
                columnValuesArray(19) = parentIncomeTypeRowByFK_Employes_IncomeType(0)
            End If
            If (Not (parentInsuranceCompanyRowByFK_Employes_InsuranceCompany) Is Nothing) Then
                columnValuesArray(21) = parentInsuranceCompanyRowByFK_Employes_InsuranceCompany(0)
            End If
            If (Not (parentStatesRowByStates_Employes) Is Nothing) Then
                columnValuesArray(23) = parentStatesRowByStates_Employes(0)
            End If
            rowEmployesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployesRow)
            Return rowEmployesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Employe(ByVal ID_Employe As Integer) As EmployesRow
            Return CType(Me.Rows.Find(New Object() {ID_Employe}),EmployesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployesDataTable = CType(MyBase.Clone,EmployesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployesDataTable()
        End Function
        
    End Class
    
End Class
