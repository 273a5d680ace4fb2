Partial Public Class BradeDex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OSSZRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPKNPRows() As PKNPRow()
            If (Me.Table.ChildRelations("FK_PKNP_OSSZ") Is Nothing) Then
                Return New PKNPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PKNP_OSSZ")),PKNPRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PKNPRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PKNPTypeRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPKNPRows() As PKNPRow()
            If (Me.Table.ChildRelations("FK_PKNP_PKNPType") Is Nothing) Then
                Return New PKNPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PKNP_PKNPType")),PKNPRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SexRow
        Inherits Global.System.Data.DataRow
        
        Private tableSex As SexDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSex = CType(Me.Table,SexDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Sex() As String
            Get
                Return CType(Me(Me.tableSex.ID_SexColumn),String)
            End Get
            Set
                Me(Me.tableSex.ID_SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Return CType(Me(Me.tableSex.SexColumn),String)
            End Get
            Set
                Me(Me.tableSex.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRows() As EmployesRow()
            If (Me.Table.ChildRelations("FK_Employes_Sex") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employes_Sex")),EmployesRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableStates As StatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStates = CType(Me.Table,StatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_State() As Integer
            Get
                Return CType(Me(Me.tableStates.ID_StateColumn),Integer)
            End Get
            Set
                Me(Me.tableStates.ID_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableStates.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'States' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStates.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property code_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableStates.code_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code_state' in table 'States' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStates.code_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableStates.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableStates.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscode_stateNull() As Boolean
            Return Me.IsNull(Me.tableStates.code_stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcode_stateNull()
            Me(Me.tableStates.code_stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCitiesRows() As CitiesRow()
            If (Me.Table.ChildRelations("FK_Cities_States") Is Nothing) Then
                Return New CitiesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Cities_States")),CitiesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployersRows() As EmployersRow()
            If (Me.Table.ChildRelations("FK_Employers_States") Is Nothing) Then
                Return New EmployersRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Employers_States")),EmployersRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRowsByStates_Employes() As EmployesRow()
            If (Me.Table.ChildRelations("States_Employes") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("States_Employes")),EmployesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployesRowsByStates_Employes1() As EmployesRow()
            If (Me.Table.ChildRelations("States_Employes1") Is Nothing) Then
                Return New EmployesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("States_Employes1")),EmployesRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ZippCodesRow
        Inherits Global.System.Data.DataRow
        
        Private tableZippCodes As ZippCodesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZippCodes = CType(Me.Table,ZippCodesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_ZippCode() As Integer
            Get
                Return CType(Me(Me.tableZippCodes.ID_ZippCodeColumn),Integer)
            End Get
            Set
                Me(Me.tableZippCodes.ID_ZippCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZippCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZippCodes.ZippCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZippCode' in table 'ZippCodes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZippCodes.ZippCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZippCodeNull() As Boolean
            Return Me.IsNull(Me.tableZippCodes.ZippCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZippCodeNull()
            Me(Me.tableZippCodes.ZippCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCitiesRows() As CitiesRow()
            If (Me.Table.ChildRelations("FK_Cities_ZippCodes") Is Nothing) Then
                Return New CitiesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Cities_ZippCodes")),CitiesRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ActivityTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ActivityTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ActivityTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ActivityTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CitiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CitiesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CitiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CitiesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmployersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EmployersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EmployersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EmployersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmployesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EmployesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EmployesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EmployesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IncomeTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IncomeTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IncomeTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IncomeTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InsuranceCompanyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InsuranceCompanyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InsuranceCompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InsuranceCompanyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MaritalStatussRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MaritalStatussRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MaritalStatussRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MaritalStatussRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OSSZRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OSSZRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OSSZRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OSSZRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PKNPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PKNPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PKNPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PKNPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PKNPTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PKNPTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PKNPTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PKNPTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SexRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SexRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SexRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StatesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StatesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StatesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ZippCodesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ZippCodesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ZippCodesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ZippCodesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub ActivityTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As ActivityTypeRowChangeEvent)
    
    Public Delegate Sub CitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As CitiesRowChangeEvent)
    
    Public Delegate Sub EmployersRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployersRowChangeEvent)
    
    Public Delegate Sub EmployesRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployesRowChangeEvent)
    
    Public Delegate Sub IncomeTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As IncomeTypeRowChangeEvent)
    
    Public Delegate Sub InsuranceCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As InsuranceCompanyRowChangeEvent)
    
    Public Delegate Sub MaritalStatussRowChangeEventHandler(ByVal sender As Object, ByVal e As MaritalStatussRowChangeEvent)
    
    Public Delegate Sub OSSZRowChangeEventHandler(ByVal sender As Object, ByVal e As OSSZRowChangeEvent)
    
    Public Delegate Sub PKNPRowChangeEventHandler(ByVal sender As Object, ByVal e As PKNPRowChangeEvent)
    
    Public Delegate Sub PKNPTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As PKNPTypeRowChangeEvent)
    
    Public Delegate Sub SexRowChangeEventHandler(ByVal sender As Object, ByVal e As SexRowChangeEvent)
    
    Public Delegate Sub StatesRowChangeEventHandler(ByVal sender As Object, ByVal e As StatesRowChangeEvent)
    
    Public Delegate Sub ZippCodesRowChangeEventHandler(ByVal sender As Object, ByVal e As ZippCodesRowChangeEvent)
End Class
