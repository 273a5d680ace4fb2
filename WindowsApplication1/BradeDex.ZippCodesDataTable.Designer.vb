Option Strict Off
Option Explicit On

Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ZippCodesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZippCodesRow)
        
        Private columnID_ZippCode As Global.System.Data.DataColumn
        
        Private columnZippCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZippCodes"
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
        Public ReadOnly Property ID_ZippCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ZippCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZippCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZippCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZippCodesRow
            Get
                Return CType(Me.Rows(index),ZippCodesRow)
            End Get
        End Property
        
        Public Event ZippCodesRowChanging As ZippCodesRowChangeEventHandler
        
        Public Event ZippCodesRowChanged As ZippCodesRowChangeEventHandler
        
        Public Event ZippCodesRowDeleting As ZippCodesRowChangeEventHandler
        
        Public Event ZippCodesRowDeleted As ZippCodesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddZippCodesRow(ByVal row As ZippCodesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddZippCodesRow(ByVal ID_ZippCode As Integer, ByVal ZippCode As Integer) As ZippCodesRow
            Dim rowZippCodesRow As ZippCodesRow = CType(Me.NewRow,ZippCodesRow)
            Dim columnValuesArray() As Object = New Object() {ID_ZippCode, ZippCode}
            rowZippCodesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZippCodesRow)
            Return rowZippCodesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_ZippCode(ByVal ID_ZippCode As Integer) As ZippCodesRow
            Return CType(Me.Rows.Find(New Object() {ID_ZippCode}),ZippCodesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZippCodesDataTable = CType(MyBase.Clone,ZippCodesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZippCodesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_ZippCode = MyBase.Columns("ID_ZippCode")
            Me.columnZippCode = MyBase.Columns("ZippCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_ZippCode = New Global.System.Data.DataColumn("ID_ZippCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ZippCode)
            Me.columnZippCode = New Global.System.Data.DataColumn("ZippCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZippCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_ZippCode}, true))
            Me.columnID_ZippCode.AllowDBNull = false
            Me.columnID_ZippCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewZippCodesRow() As ZippCodesRow
            Return CType(Me.NewRow,ZippCodesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZippCodesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZippCodesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ZippCodesRowChangedEvent) Is Nothing) Then
                RaiseEvent ZippCodesRowChanged(Me, New ZippCodesRowChangeEvent(CType(e.Row,ZippCodesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ZippCodesRowChangingEvent) Is Nothing) Then
                RaiseEvent ZippCodesRowChanging(Me, New ZippCodesRowChangeEvent(CType(e.Row,ZippCodesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ZippCodesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ZippCodesRowDeleted(Me, New ZippCodesRowChangeEvent(CType(e.Row,ZippCodesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ZippCodesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ZippCodesRowDeleting(Me, New ZippCodesRowChangeEvent(CType(e.Row,ZippCodesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveZippCodesRow(ByVal row As ZippCodesRow)
            Me.Rows.Remove(row)
        End Sub
        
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
    Partial Public Class EmployersRow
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
        
    End Class
    
End Class
