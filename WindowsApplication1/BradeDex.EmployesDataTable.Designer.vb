Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Employe = MyBase.Columns("ID_Employe")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnTitular = MyBase.Columns("Titular")
            Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
            Me.columnPIN = MyBase.Columns("PIN")
            Me.columnStreat = MyBase.Columns("Streat")
            Me.columnHouseNo = MyBase.Columns("HouseNo")
            Me.columnUID_CityTEmployes = MyBase.Columns("UID_CityTEmployes")
            Me.columnID_SexTEmployes = MyBase.Columns("ID_SexTEmployes")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnID_MaritalStatusTEmployes = MyBase.Columns("ID_MaritalStatusTEmployes")
            Me.columnUID_CityBirthPlaceTEmployes = MyBase.Columns("UID_CityBirthPlaceTEmployes")
            Me.columnChildrenCount = MyBase.Columns("ChildrenCount")
            Me.columnCitizenship = MyBase.Columns("Citizenship")
            Me.columnOtherLastName = MyBase.Columns("OtherLastName")
            Me.columnStreet2 = MyBase.Columns("Street2")
            Me.columnHouseNo2 = MyBase.Columns("HouseNo2")
            Me.columnUID_City2TEmployes = MyBase.Columns("UID_City2TEmployes")
            Me.columnID_IncomeTypeTEmployes = MyBase.Columns("ID_IncomeTypeTEmployes")
            Me.columnStartDateIncome = MyBase.Columns("StartDateIncome")
            Me.columnID_InsuranceCompanyTEmployes = MyBase.Columns("ID_InsuranceCompanyTEmployes")
            Me.columnInsurenceNo = MyBase.Columns("InsurenceNo")
            Me.columnID_State = MyBase.Columns("ID_State")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Employe = New Global.System.Data.DataColumn("ID_Employe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Employe)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnTitular = New Global.System.Data.DataColumn("Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnPIN = New Global.System.Data.DataColumn("PIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIN)
            Me.columnStreat = New Global.System.Data.DataColumn("Streat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreat)
            Me.columnHouseNo = New Global.System.Data.DataColumn("HouseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseNo)
            Me.columnUID_CityTEmployes = New Global.System.Data.DataColumn("UID_CityTEmployes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID_CityTEmployes)
            Me.columnID_SexTEmployes = New Global.System.Data.DataColumn("ID_SexTEmployes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SexTEmployes)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnID_MaritalStatusTEmployes = New Global.System.Data.DataColumn("ID_MaritalStatusTEmployes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_MaritalStatusTEmployes)
            Me.columnUID_CityBirthPlaceTEmployes = New Global.System.Data.DataColumn("UID_CityBirthPlaceTEmployes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID_CityBirthPlaceTEmployes)
            Me.columnChildrenCount = New Global.System.Data.DataColumn("ChildrenCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildrenCount)
            Me.columnCitizenship = New Global.System.Data.DataColumn("Citizenship", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitizenship)
            Me.columnOtherLastName = New Global.System.Data.DataColumn("OtherLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherLastName)
            Me.columnStreet2 = New Global.System.Data.DataColumn("Street2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreet2)
            Me.columnHouseNo2 = New Global.System.Data.DataColumn("HouseNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseNo2)
            Me.columnUID_City2TEmployes = New Global.System.Data.DataColumn("UID_City2TEmployes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID_City2TEmployes)
            Me.columnID_IncomeTypeTEmployes = New Global.System.Data.DataColumn("ID_IncomeTypeTEmployes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_IncomeTypeTEmployes)
            Me.columnStartDateIncome = New Global.System.Data.DataColumn("StartDateIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateIncome)
            Me.columnID_InsuranceCompanyTEmployes = New Global.System.Data.DataColumn("ID_InsuranceCompanyTEmployes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_InsuranceCompanyTEmployes)
            Me.columnInsurenceNo = New Global.System.Data.DataColumn("InsurenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsurenceNo)
            Me.columnID_State = New Global.System.Data.DataColumn("ID_State", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_State)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Employe}, true))
            Me.columnID_Employe.AllowDBNull = false
            Me.columnID_Employe.Unique = true
            Me.columnLastName.AllowDBNull = false
            Me.columnLastName.MaxLength = 35
            Me.columnFirstName.AllowDBNull = false
            Me.columnFirstName.MaxLength = 24
            Me.columnTitular.MaxLength = 10
            Me.columnDateOfBirth.AllowDBNull = false
            Me.columnDateOfBirth.MaxLength = 10
            Me.columnPIN.AllowDBNull = false
            Me.columnPIN.MaxLength = 10
            Me.columnStreat.AllowDBNull = false
            Me.columnStreat.MaxLength = 48
            Me.columnHouseNo.AllowDBNull = false
            Me.columnHouseNo.MaxLength = 8
            Me.columnUID_CityTEmployes.AllowDBNull = false
            Me.columnID_SexTEmployes.AllowDBNull = false
            Me.columnID_SexTEmployes.MaxLength = 1
            Me.columnSurname.MaxLength = 35
            Me.columnID_MaritalStatusTEmployes.AllowDBNull = false
            Me.columnUID_CityBirthPlaceTEmployes.AllowDBNull = false
            Me.columnCitizenship.AllowDBNull = false
            Me.columnOtherLastName.MaxLength = 100
            Me.columnStreet2.MaxLength = 48
            Me.columnHouseNo2.MaxLength = 8
            Me.columnID_IncomeTypeTEmployes.AllowDBNull = false
            Me.columnID_IncomeTypeTEmployes.MaxLength = 2
            Me.columnStartDateIncome.MaxLength = 12
            Me.columnInsurenceNo.MaxLength = 25
            Me.columnID_State.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmployesRow() As EmployesRow
            Return CType(Me.NewRow,EmployesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmployesRowChanged(Me, New EmployesRowChangeEvent(CType(e.Row,EmployesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmployesRowChanging(Me, New EmployesRowChangeEvent(CType(e.Row,EmployesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmployesRowDeleted(Me, New EmployesRowChangeEvent(CType(e.Row,EmployesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmployesRowDeleting(Me, New EmployesRowChangeEvent(CType(e.Row,EmployesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployesRow(ByVal row As EmployesRow)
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
            attribute2.FixedValue = "EmployesDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IncomeTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of IncomeTypeRow)
        
        Private columnID_IncomeType As Global.System.Data.DataColumn
        
        Private columnIncomeType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IncomeType"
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
        Public ReadOnly Property ID_IncomeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_IncomeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncomeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeType
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IncomeTypeRow
            Get
                Return CType(Me.Rows(index),IncomeTypeRow)
            End Get
        End Property
        
        Public Event IncomeTypeRowChanging As IncomeTypeRowChangeEventHandler
        
        Public Event IncomeTypeRowChanged As IncomeTypeRowChangeEventHandler
        
        Public Event IncomeTypeRowDeleting As IncomeTypeRowChangeEventHandler
        
        Public Event IncomeTypeRowDeleted As IncomeTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIncomeTypeRow(ByVal row As IncomeTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIncomeTypeRow(ByVal ID_IncomeType As String, ByVal IncomeType As String) As IncomeTypeRow
            Dim rowIncomeTypeRow As IncomeTypeRow = CType(Me.NewRow,IncomeTypeRow)
            Dim columnValuesArray() As Object = New Object() {ID_IncomeType, IncomeType}
            rowIncomeTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIncomeTypeRow)
            Return rowIncomeTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_IncomeType(ByVal ID_IncomeType As String) As IncomeTypeRow
            Return CType(Me.Rows.Find(New Object() {ID_IncomeType}),IncomeTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IncomeTypeDataTable = CType(MyBase.Clone,IncomeTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IncomeTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_IncomeType = MyBase.Columns("ID_IncomeType")
            Me.columnIncomeType = MyBase.Columns("IncomeType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_IncomeType = New Global.System.Data.DataColumn("ID_IncomeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_IncomeType)
            Me.columnIncomeType = New Global.System.Data.DataColumn("IncomeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_IncomeType}, true))
            Me.columnID_IncomeType.AllowDBNull = false
            Me.columnID_IncomeType.Unique = true
            Me.columnID_IncomeType.MaxLength = 2
            Me.columnIncomeType.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIncomeTypeRow() As IncomeTypeRow
            Return CType(Me.NewRow,IncomeTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IncomeTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IncomeTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IncomeTypeRowChanged(Me, New IncomeTypeRowChangeEvent(CType(e.Row,IncomeTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IncomeTypeRowChanging(Me, New IncomeTypeRowChangeEvent(CType(e.Row,IncomeTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IncomeTypeRowDeleted(Me, New IncomeTypeRowChangeEvent(CType(e.Row,IncomeTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IncomeTypeRowDeleting(Me, New IncomeTypeRowChangeEvent(CType(e.Row,IncomeTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIncomeTypeRow(ByVal row As IncomeTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
