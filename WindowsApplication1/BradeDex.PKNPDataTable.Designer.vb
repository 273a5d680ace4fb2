Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PKNPDataTable
        Inherits Global.System.Data.TypedTableBase(Of PKNPRow)
        
        Public Event PKNPRowDeleted As PKNPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPKNPRow(ByVal row As PKNPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPKNPRow( _
                    ByVal ID_PKNP As Integer,  _
                    ByVal parentPKNPTypeRowByFK_PKNP_PKNPType As PKNPTypeRow,  _
                    ByVal AddendaCount As Integer,  _
                    ByVal _Date As String,  _
                    ByVal parentEmployersRowByFK_PKNP_Employers As EmployersRow,  _
                    ByVal parentEmployesRowByFK_PKNP_Employes As EmployesRow,  _
                    ByVal parentInsuranceCompanyRowByFK_PKNP_InsuranceCompany As InsuranceCompanyRow,  _
                    ByVal parentOSSZRowByFK_PKNP_OSSZ As OSSZRow) As PKNPRow
            Dim rowPKNPRow As PKNPRow = CType(Me.NewRow,PKNPRow)
            Dim columnValuesArray() As Object = New Object() {ID_PKNP, Nothing, AddendaCount, _Date, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentPKNPTypeRowByFK_PKNP_PKNPType) Is Nothing) Then
                columnValuesArray(1) = parentPKNPTypeRowByFK_PKNP_PKNPType(0)
            End If
            If (Not (parentEmployersRowByFK_PKNP_Employers) Is Nothing) Then
                columnValuesArray(4) = parentEmployersRowByFK_PKNP_Employers(0)
            End If
            If (Not (parentEmployesRowByFK_PKNP_Employes) Is Nothing) Then
                columnValuesArray(5) = parentEmployesRowByFK_PKNP_Employes(0)
            End If
            If (Not (parentInsuranceCompanyRowByFK_PKNP_InsuranceCompany) Is Nothing) Then
                columnValuesArray(6) = parentInsuranceCompanyRowByFK_PKNP_InsuranceCompany(0)
            End If
            If (Not (parentOSSZRowByFK_PKNP_OSSZ) Is Nothing) Then
                columnValuesArray(7) = parentOSSZRowByFK_PKNP_OSSZ(0)
            End If
            rowPKNPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPKNPRow)
            Return rowPKNPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_PKNP(ByVal ID_PKNP As Integer) As PKNPRow
            Return CType(Me.Rows.Find(New Object() {ID_PKNP}),PKNPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PKNPDataTable = CType(MyBase.Clone,PKNPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PKNPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            columnID_PKNP = MyBase.Columns("ID_PKNP")
            columnID_PKNPTypeTPKNP = MyBase.Columns("ID_PKNPTypeTPKNP")
            columnAddendaCount = MyBase.Columns("AddendaCount")
            columnDate = MyBase.Columns("Date")
            columnID_EmployerTPKNP = MyBase.Columns("ID_EmployerTPKNP")
            columnID_EmployeTPKNP = MyBase.Columns("ID_EmployeTPKNP")
            columnID_InsurenceCompanyTPKNP = MyBase.Columns("ID_InsurenceCompanyTPKNP")
            columnID_OSSZTPKNP = MyBase.Columns("ID_OSSZTPKNP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            columnID_PKNP = New Global.System.Data.DataColumn("ID_PKNP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnID_PKNP)
            columnID_PKNPTypeTPKNP = New Global.System.Data.DataColumn("ID_PKNPTypeTPKNP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnID_PKNPTypeTPKNP)
            columnAddendaCount = New Global.System.Data.DataColumn("AddendaCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnAddendaCount)
            columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(columnDate)
            columnID_EmployerTPKNP = New Global.System.Data.DataColumn("ID_EmployerTPKNP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnID_EmployerTPKNP)
            columnID_EmployeTPKNP = New Global.System.Data.DataColumn("ID_EmployeTPKNP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnID_EmployeTPKNP)
            columnID_InsurenceCompanyTPKNP = New Global.System.Data.DataColumn("ID_InsurenceCompanyTPKNP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnID_InsurenceCompanyTPKNP)
            columnID_OSSZTPKNP = New Global.System.Data.DataColumn("ID_OSSZTPKNP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnID_OSSZTPKNP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnID_PKNP}, true))
            columnID_PKNP.AllowDBNull = false
            columnID_PKNP.Unique = true
            columnID_PKNPTypeTPKNP.AllowDBNull = false
            columnAddendaCount.AllowDBNull = false
            columnDate.AllowDBNull = false
            columnDate.MaxLength = 12
            columnID_EmployerTPKNP.AllowDBNull = false
            columnID_EmployeTPKNP.AllowDBNull = false
            columnID_OSSZTPKNP.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPKNPRow() As PKNPRow
            Return CType(Me.NewRow,PKNPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PKNPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PKNPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PKNPRowChanged(Me, New PKNPRowChangeEvent(CType(e.Row,PKNPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PKNPRowChanging(Me, New PKNPRowChangeEvent(CType(e.Row,PKNPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PKNPRowDeleted(Me, New PKNPRowChangeEvent(CType(e.Row,PKNPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PKNPRowDeleting(Me, New PKNPRowChangeEvent(CType(e.Row,PKNPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePKNPRow(ByVal row As PKNPRow)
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
            attribute2.FixedValue = "PKNPDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PKNPTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PKNPTypeRow)
        
        Private columnID_PKNPType As Global.System.Data.DataColumn
        
        Private columnPKNPType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PKNPType"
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
        Public ReadOnly Property ID_PKNPTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PKNPType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PKNPTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKNPType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PKNPTypeRow
            Get
                Return CType(Me.Rows(index),PKNPTypeRow)
            End Get
        End Property
        
        Public Event PKNPTypeRowChanging As PKNPTypeRowChangeEventHandler
        
        Public Event PKNPTypeRowChanged As PKNPTypeRowChangeEventHandler
        
        Public Event PKNPTypeRowDeleting As PKNPTypeRowChangeEventHandler
        
        Public Event PKNPTypeRowDeleted As PKNPTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPKNPTypeRow(ByVal row As PKNPTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPKNPTypeRow(ByVal ID_PKNPType As Integer, ByVal PKNPType As String) As PKNPTypeRow
            Dim rowPKNPTypeRow As PKNPTypeRow = CType(Me.NewRow,PKNPTypeRow)
            Dim columnValuesArray() As Object = New Object() {ID_PKNPType, PKNPType}
            rowPKNPTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPKNPTypeRow)
            Return rowPKNPTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_PKNPType(ByVal ID_PKNPType As Integer) As PKNPTypeRow
            Return CType(Me.Rows.Find(New Object() {ID_PKNPType}),PKNPTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PKNPTypeDataTable = CType(MyBase.Clone,PKNPTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PKNPTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_PKNPType = MyBase.Columns("ID_PKNPType")
            Me.columnPKNPType = MyBase.Columns("PKNPType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_PKNPType = New Global.System.Data.DataColumn("ID_PKNPType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PKNPType)
            Me.columnPKNPType = New Global.System.Data.DataColumn("PKNPType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKNPType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_PKNPType}, true))
            Me.columnID_PKNPType.AllowDBNull = false
            Me.columnID_PKNPType.Unique = true
            Me.columnPKNPType.AllowDBNull = false
            Me.columnPKNPType.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPKNPTypeRow() As PKNPTypeRow
            Return CType(Me.NewRow,PKNPTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PKNPTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PKNPTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PKNPTypeRowChanged(Me, New PKNPTypeRowChangeEvent(CType(e.Row,PKNPTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PKNPTypeRowChanging(Me, New PKNPTypeRowChangeEvent(CType(e.Row,PKNPTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PKNPTypeRowDeleted(Me, New PKNPTypeRowChangeEvent(CType(e.Row,PKNPTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PKNPTypeRowDeleting(Me, New PKNPTypeRowChangeEvent(CType(e.Row,PKNPTypeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePKNPTypeRow(ByVal row As PKNPTypeRow)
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
            attribute2.FixedValue = "PKNPTypeDataTable"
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
    
End Class
