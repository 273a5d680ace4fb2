Option Strict Off
Option Explicit On

Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EmployesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDateIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.StartDateIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDateIncome' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.StartDateIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_InsuranceCompanyTEmployes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.ID_InsuranceCompanyTEmployesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_InsuranceCompanyTEmployes' in table 'Employes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.ID_InsuranceCompanyTEmployesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsurenceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployes.InsurenceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsurenceNo' in table 'Employes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployes.InsurenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_State() As Integer
            Get
                Return CType(Me(Me.tableEmployes.ID_StateColumn),Integer)
            End Get
            Set
                Me(Me.tableEmployes.ID_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CitiesRowByFK_Employes_Cities() As CitiesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employes_Cities")),CitiesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employes_Cities"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CitiesRowByFK_Employes_Cities1() As CitiesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employes_Cities1")),CitiesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employes_Cities1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CitiesRowByFK_Employes_Cities2() As CitiesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employes_Cities2")),CitiesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employes_Cities2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncomeTypeRow() As IncomeTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employes_IncomeType")),IncomeTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employes_IncomeType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsuranceCompanyRow() As InsuranceCompanyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employes_InsuranceCompany")),InsuranceCompanyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employes_InsuranceCompany"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaritalStatussRow() As MaritalStatussRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employes_MaritalStatuss")),MaritalStatussRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employes_MaritalStatuss"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SexRow() As SexRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Employes_Sex")),SexRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Employes_Sex"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatesRowByStates_Employes() As StatesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("States_Employes")),StatesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("States_Employes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatesRowByStates_Employes1() As StatesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("States_Employes1")),StatesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("States_Employes1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitularNull() As Boolean
            Return Me.IsNull(Me.tableEmployes.TitularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitularNull()
            Me(Me.tableEmployes.TitularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurnameNull() As Boolean
            Return Me.IsNull(Me.tableEmployes.SurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurnameNull()
            Me(Me.tableEmployes.SurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChildrenCountNull() As Boolean
            Return Me.IsNull(Me.tableEmployes.ChildrenCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChildrenCountNull()
            Me(Me.tableEmployes.ChildrenCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherLastNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployes.OtherLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherLastNameNull()
            Me(Me.tableEmployes.OtherLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStreet2Null() As Boolean
            Return Me.IsNull(Me.tableEmployes.Street2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStreet2Null()
            Me(Me.tableEmployes.Street2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHouseNo2Null() As Boolean
            Return Me.IsNull(Me.tableEmployes.HouseNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHouseNo2Null()
            Me(Me.tableEmployes.HouseNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUID_City2TEmployesNull() As Boolean
            Return Me.IsNull(Me.tableEmployes.UID_City2TEmployesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUID_City2TEmployesNull()
            Me(Me.tableEmployes.UID_City2TEmployesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateIncomeNull() As Boolean
            Return Me.IsNull(Me.tableEmployes.StartDateIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateIncomeNull()
            Me(Me.tableEmployes.StartDateIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_InsuranceCompanyTEmployesNull() As Boolean
            Return Me.IsNull(Me.tableEmployes.ID_InsuranceCompanyTEmployesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_InsuranceCompanyTEmployesNull()
            Me(Me.tableEmployes.ID_InsuranceCompanyTEmployesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsurenceNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployes.InsurenceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsurenceNoNull()
            Me(Me.tableEmployes.InsurenceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPKNPRows() As PKNPRow()
            If (Me.Table.ChildRelations("FK_PKNP_Employes") Is Nothing) Then
                Return New PKNPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PKNP_Employes")),PKNPRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IncomeTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableIncomeType As IncomeTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIncomeType = CType(Me.Table,IncomeTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_IncomeType() As String
            Get
                Return CType(Me(Me.tableIncomeType.ID_IncomeTypeColumn),String)
            End Get
            Set
                Me(Me.tableIncomeType.ID_IncomeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncomeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncomeType.IncomeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncomeType' in table 'IncomeType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncomeType.IncomeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncomeTypeNull() As Boolean
            Return Me.IsNull(Me.tableIncomeType.IncomeTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncomeTypeNull()
            Me(Me.tableIncomeType.IncomeTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRows() As EmployesRow()
            If (Me.Table.ChildRelations("FK_Employes_IncomeType") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employes_IncomeType")),EmployesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InsuranceCompanyRow
        Inherits Global.System.Data.DataRow
        
        Private tableInsuranceCompany As InsuranceCompanyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInsuranceCompany = CType(Me.Table,InsuranceCompanyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_InsuranceCompany() As Integer
            Get
                Return CType(Me(Me.tableInsuranceCompany.ID_InsuranceCompanyColumn),Integer)
            End Get
            Set
                Me(Me.tableInsuranceCompany.ID_InsuranceCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableInsuranceCompany.NameColumn),String)
            End Get
            Set
                Me(Me.tableInsuranceCompany.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Street() As String
            Get
                Return CType(Me(Me.tableInsuranceCompany.StreetColumn),String)
            End Get
            Set
                Me(Me.tableInsuranceCompany.StreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HouseNo() As String
            Get
                Return CType(Me(Me.tableInsuranceCompany.HouseNoColumn),String)
            End Get
            Set
                Me(Me.tableInsuranceCompany.HouseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UID_CityTInsurenceCompany() As Integer
            Get
                Return CType(Me(Me.tableInsuranceCompany.UID_CityTInsurenceCompanyColumn),Integer)
            End Get
            Set
                Me(Me.tableInsuranceCompany.UID_CityTInsurenceCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CitiesRow() As CitiesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InsuranceCompany_Cities")),CitiesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InsuranceCompany_Cities"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRows() As EmployesRow()
            If (Me.Table.ChildRelations("FK_Employes_InsuranceCompany") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employes_InsuranceCompany")),EmployesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPKNPRows() As PKNPRow()
            If (Me.Table.ChildRelations("FK_PKNP_InsuranceCompany") Is Nothing) Then
                Return New PKNPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PKNP_InsuranceCompany")),PKNPRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MaritalStatussRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaritalStatuss As MaritalStatussDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaritalStatuss = CType(Me.Table,MaritalStatussDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_MaritalStatus() As Integer
            Get
                Return CType(Me(Me.tableMaritalStatuss.ID_MaritalStatusColumn),Integer)
            End Get
            Set
                Me(Me.tableMaritalStatuss.ID_MaritalStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaritalStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaritalStatuss.MaritalStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaritalStatus' in table 'MaritalStatuss' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaritalStatuss.MaritalStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaritalStatusNull() As Boolean
            Return Me.IsNull(Me.tableMaritalStatuss.MaritalStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaritalStatusNull()
            Me(Me.tableMaritalStatuss.MaritalStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRows() As EmployesRow()
            If (Me.Table.ChildRelations("FK_Employes_MaritalStatuss") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employes_MaritalStatuss")),EmployesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OSSZRow
        Inherits Global.System.Data.DataRow
        
        Private tableOSSZ As OSSZDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOSSZ = CType(Me.Table,OSSZDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_OSSZ() As Integer
            Get
                Return CType(Me(Me.tableOSSZ.ID_OSSZColumn),Integer)
            End Get
            Set
                Me(Me.tableOSSZ.ID_OSSZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableOSSZ.NameColumn),String)
            End Get
            Set
                Me(Me.tableOSSZ.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPKNPRows() As PKNPRow()
            If (Me.Table.ChildRelations("FK_PKNP_OSSZ") Is Nothing) Then
                Return New PKNPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PKNP_OSSZ")),PKNPRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PKNPRow
        Inherits Global.System.Data.DataRow
        
        Private tablePKNP As PKNPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePKNP = CType(Me.Table,PKNPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PKNP() As Integer
            Get
                Return CType(Me(Me.tablePKNP.ID_PKNPColumn),Integer)
            End Get
            Set
                Me(Me.tablePKNP.ID_PKNPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PKNPTypeTPKNP() As Integer
            Get
                Return CType(Me(Me.tablePKNP.ID_PKNPTypeTPKNPColumn),Integer)
            End Get
            Set
                Me(Me.tablePKNP.ID_PKNPTypeTPKNPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddendaCount() As Integer
            Get
                Return CType(Me(Me.tablePKNP.AddendaCountColumn),Integer)
            End Get
            Set
                Me(Me.tablePKNP.AddendaCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Return CType(Me(Me.tablePKNP.DateColumn),String)
            End Get
            Set
                Me(Me.tablePKNP.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_EmployerTPKNP() As Integer
            Get
                Return CType(Me(Me.tablePKNP.ID_EmployerTPKNPColumn),Integer)
            End Get
            Set
                Me(Me.tablePKNP.ID_EmployerTPKNPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_EmployeTPKNP() As Integer
            Get
                Return CType(Me(Me.tablePKNP.ID_EmployeTPKNPColumn),Integer)
            End Get
            Set
                Me(Me.tablePKNP.ID_EmployeTPKNPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_InsurenceCompanyTPKNP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePKNP.ID_InsurenceCompanyTPKNPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_InsurenceCompanyTPKNP' in table 'PKNP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePKNP.ID_InsurenceCompanyTPKNPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_OSSZTPKNP() As Integer
            Get
                Return CType(Me(Me.tablePKNP.ID_OSSZTPKNPColumn),Integer)
            End Get
            Set
                Me(Me.tablePKNP.ID_OSSZTPKNPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployersRow() As EmployersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PKNP_Employers")),EmployersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PKNP_Employers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployesRow() As EmployesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PKNP_Employes")),EmployesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PKNP_Employes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsuranceCompanyRow() As InsuranceCompanyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PKNP_InsuranceCompany")),InsuranceCompanyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PKNP_InsuranceCompany"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSSZRow() As OSSZRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PKNP_OSSZ")),OSSZRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PKNP_OSSZ"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKNPTypeRow() As PKNPTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PKNP_PKNPType")),PKNPTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PKNP_PKNPType"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_InsurenceCompanyTPKNPNull() As Boolean
            Return Me.IsNull(Me.tablePKNP.ID_InsurenceCompanyTPKNPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_InsurenceCompanyTPKNPNull()
            Me(Me.tablePKNP.ID_InsurenceCompanyTPKNPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PKNPTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablePKNPType As PKNPTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePKNPType = CType(Me.Table,PKNPTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PKNPType() As Integer
            Get
                Return CType(Me(Me.tablePKNPType.ID_PKNPTypeColumn),Integer)
            End Get
            Set
                Me(Me.tablePKNPType.ID_PKNPTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKNPType() As String
            Get
                Return CType(Me(Me.tablePKNPType.PKNPTypeColumn),String)
            End Get
            Set
                Me(Me.tablePKNPType.PKNPTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
