Option Strict Off
Option Explicit On

Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZippCodesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZippCodesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As BradeDex = New BradeDex
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ZippCodesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ActivityTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableActivityType As ActivityTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableActivityType = CType(Me.Table,ActivityTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_ActivityType() As String
            Get
                Return CType(Me(Me.tableActivityType.ID_ActivityTypeColumn),String)
            End Get
            Set
                Me(Me.tableActivityType.ID_ActivityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActivityType() As String
            Get
                Return CType(Me(Me.tableActivityType.ActivityTypeColumn),String)
            End Get
            Set
                Me(Me.tableActivityType.ActivityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployersRows() As EmployersRow()
            If (Me.Table.ChildRelations("FK_Employers_ActivityType") Is Nothing) Then
                Return New EmployersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employers_ActivityType")),EmployersRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CitiesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCities As CitiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCities = CType(Me.Table,CitiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UID() As Integer
            Get
                Return CType(Me(Me.tableCities.UIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCities.UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_ZippCode_TCity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCities.ID_ZippCode_TCityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ZippCode_TCity' in table 'Cities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCities.ID_ZippCode_TCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableCities.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Cities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCities.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_State_TCity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCities.ID_State_TCityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_State_TCity' in table 'Cities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCities.ID_State_TCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatesRow() As StatesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Cities_States")),StatesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Cities_States"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZippCodesRow() As ZippCodesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Cities_ZippCodes")),ZippCodesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Cities_ZippCodes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_ZippCode_TCityNull() As Boolean
            Return Me.IsNull(Me.tableCities.ID_ZippCode_TCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_ZippCode_TCityNull()
            Me(Me.tableCities.ID_ZippCode_TCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableCities.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableCities.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_State_TCityNull() As Boolean
            Return Me.IsNull(Me.tableCities.ID_State_TCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_State_TCityNull()
            Me(Me.tableCities.ID_State_TCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployersRows() As EmployersRow()
            If (Me.Table.ChildRelations("FK_Employers_Cities") Is Nothing) Then
                Return New EmployersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employers_Cities")),EmployersRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRowsByFK_Employes_Cities() As EmployesRow()
            If (Me.Table.ChildRelations("FK_Employes_Cities") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employes_Cities")),EmployesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRowsByFK_Employes_Cities1() As EmployesRow()
            If (Me.Table.ChildRelations("FK_Employes_Cities1") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employes_Cities1")),EmployesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRowsByFK_Employes_Cities2() As EmployesRow()
            If (Me.Table.ChildRelations("FK_Employes_Cities2") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employes_Cities2")),EmployesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInsuranceCompanyRows() As InsuranceCompanyRow()
            If (Me.Table.ChildRelations("FK_InsuranceCompany_Cities") Is Nothing) Then
                Return New InsuranceCompanyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_InsuranceCompany_Cities")),InsuranceCompanyRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmployersRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployers As EmployersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployers = CType(Me.Table,EmployersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Employer() As Integer
            Get
                Return CType(Me(Me.tableEmployers.ID_EmployerColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployers.ID_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableEmployers.NameColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Streat() As String
            Get
                Return CType(Me(Me.tableEmployers.StreatColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.StreatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HouseNo() As String
            Get
                Return CType(Me(Me.tableEmployers.HouseNoColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.HouseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UID_CityTEmployers() As Integer
            Get
                Return CType(Me(Me.tableEmployers.UID_CityTEmployersColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployers.UID_CityTEmployersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_ActivityTypeTEmployers() As String
            Get
                Return CType(Me(Me.tableEmployers.ID_ActivityTypeTEmployersColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.ID_ActivityTypeTEmployersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_StateTEmployers() As Integer
            Get
                Return CType(Me(Me.tableEmployers.ID_StateTEmployersColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployers.ID_StateTEmployersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnticipatedGroosIncome() As Integer
            Get
                Return CType(Me(Me.tableEmployers.AnticipatedGroosIncomeColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployers.AnticipatedGroosIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkLoad() As String
            Get
                Return CType(Me(Me.tableEmployers.WorkLoadColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.WorkLoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentificationNo() As String
            Get
                Return CType(Me(Me.tableEmployers.IdentificationNoColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.IdentificationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VariableSymbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployers.VariableSymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VariableSymbol' in table 'Employers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployers.VariableSymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As String
            Get
                Return CType(Me(Me.tableEmployers.StartDateColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StopDate() As String
            Get
                Return CType(Me(Me.tableEmployers.StopDateColumn),String)
            End Get
            Set
                Me(Me.tableEmployers.StopDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActivityTypeRow() As ActivityTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employers_ActivityType")),ActivityTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employers_ActivityType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CitiesRow() As CitiesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employers_Cities")),CitiesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employers_Cities"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatesRow() As StatesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employers_States")),StatesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employers_States"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariableSymbolNull() As Boolean
            Return Me.IsNull(Me.tableEmployers.VariableSymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariableSymbolNull()
            Me(Me.tableEmployers.VariableSymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPKNPRows() As PKNPRow()
            If (Me.Table.ChildRelations("FK_PKNP_Employers") Is Nothing) Then
                Return New PKNPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PKNP_Employers")),PKNPRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EmployesRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployes As EmployesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployes = CType(Me.Table,EmployesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Employe() As Integer
            Get
                Return CType(Me(Me.tableEmployes.ID_EmployeColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployes.ID_EmployeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tableEmployes.LastNameColumn),String)
            End Get
            Set
                Me(Me.tableEmployes.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Return CType(Me(Me.tableEmployes.FirstNameColumn),String)
            End Get
            Set
                Me(Me.tableEmployes.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titular() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.TitularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titular' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.TitularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOfBirth() As String
            Get
                Return CType(Me(Me.tableEmployes.DateOfBirthColumn),String)
            End Get
            Set
                Me(Me.tableEmployes.DateOfBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIN() As String
            Get
                Return CType(Me(Me.tableEmployes.PINColumn),String)
            End Get
            Set
                Me(Me.tableEmployes.PINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Streat() As String
            Get
                Return CType(Me(Me.tableEmployes.StreatColumn),String)
            End Get
            Set
                Me(Me.tableEmployes.StreatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HouseNo() As String
            Get
                Return CType(Me(Me.tableEmployes.HouseNoColumn),String)
            End Get
            Set
                Me(Me.tableEmployes.HouseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UID_CityTEmployes() As Integer
            Get
                Return CType(Me(Me.tableEmployes.UID_CityTEmployesColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployes.UID_CityTEmployesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_SexTEmployes() As String
            Get
                Return CType(Me(Me.tableEmployes.ID_SexTEmployesColumn),String)
            End Get
            Set
                Me(Me.tableEmployes.ID_SexTEmployesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Surname() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.SurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_MaritalStatusTEmployes() As Integer
            Get
                Return CType(Me(Me.tableEmployes.ID_MaritalStatusTEmployesColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployes.ID_MaritalStatusTEmployesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UID_CityBirthPlaceTEmployes() As Integer
            Get
                Return CType(Me(Me.tableEmployes.UID_CityBirthPlaceTEmployesColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployes.UID_CityBirthPlaceTEmployesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChildrenCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.ChildrenCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChildrenCount' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.ChildrenCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Citizenship() As Integer
            Get
                Return CType(Me(Me.tableEmployes.CitizenshipColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployes.CitizenshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.OtherLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherLastName' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.OtherLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Street2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.Street2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Street2' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.Street2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HouseNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.HouseNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HouseNo2' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.HouseNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UID_City2TEmployes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.UID_City2TEmployesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UID_City2TEmployes' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.UID_City2TEmployesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_IncomeTypeTEmployes() As String
            Get
                Return CType(Me(Me.tableEmployes.ID_IncomeTypeTEmployesColumn),String)
            End Get
            Set
                Me(Me.tableEmployes.ID_IncomeTypeTEmployesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
