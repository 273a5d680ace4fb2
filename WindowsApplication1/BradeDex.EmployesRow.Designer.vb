Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployersRow
        Inherits Global.System.Data.DataRow
        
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
    Public Class EmployesRow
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
    Public Class IncomeTypeRow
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
    Public Class InsuranceCompanyRow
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
    Public Class MaritalStatussRow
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
        
    End Class
    
End Class
