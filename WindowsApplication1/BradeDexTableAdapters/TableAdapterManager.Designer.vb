Option Strict Off
Option Explicit On

Namespace BradeDexTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _activityTypeTableAdapter As ActivityTypeTableAdapter
        
        Private _citiesTableAdapter As CitiesTableAdapter
        
        Private _employersTableAdapter As EmployersTableAdapter
        
        Private _employesTableAdapter As EmployesTableAdapter
        
        Private _incomeTypeTableAdapter As IncomeTypeTableAdapter
        
        Private _insuranceCompanyTableAdapter As InsuranceCompanyTableAdapter
        
        Private _maritalStatussTableAdapter As MaritalStatussTableAdapter
        
        Private _oSSZTableAdapter As OSSZTableAdapter
        
        Private _pKNPTableAdapter As PKNPTableAdapter
        
        Private _pKNPTypeTableAdapter As PKNPTypeTableAdapter
        
        Private _sexTableAdapter As SexTableAdapter
        
        Private _statesTableAdapter As StatesTableAdapter
        
        Private _zippCodesTableAdapter As ZippCodesTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActivityTypeTableAdapter() As ActivityTypeTableAdapter
            Get
                Return Me._activityTypeTableAdapter
            End Get
            Set
                Me._activityTypeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CitiesTableAdapter() As CitiesTableAdapter
            Get
                Return Me._citiesTableAdapter
            End Get
            Set
                Me._citiesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployersTableAdapter() As EmployersTableAdapter
            Get
                Return Me._employersTableAdapter
            End Get
            Set
                Me._employersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployesTableAdapter() As EmployesTableAdapter
            Get
                Return Me._employesTableAdapter
            End Get
            Set
                Me._employesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncomeTypeTableAdapter() As IncomeTypeTableAdapter
            Get
                Return Me._incomeTypeTableAdapter
            End Get
            Set
                Me._incomeTypeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsuranceCompanyTableAdapter() As InsuranceCompanyTableAdapter
            Get
                Return Me._insuranceCompanyTableAdapter
            End Get
            Set
                Me._insuranceCompanyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaritalStatussTableAdapter() As MaritalStatussTableAdapter
            Get
                Return Me._maritalStatussTableAdapter
            End Get
            Set
                Me._maritalStatussTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSSZTableAdapter() As OSSZTableAdapter
            Get
                Return Me._oSSZTableAdapter
            End Get
            Set
                Me._oSSZTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKNPTableAdapter() As PKNPTableAdapter
            Get
                Return Me._pKNPTableAdapter
            End Get
            Set
                Me._pKNPTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKNPTypeTableAdapter() As PKNPTypeTableAdapter
            Get
                Return Me._pKNPTypeTableAdapter
            End Get
            Set
                Me._pKNPTypeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SexTableAdapter() As SexTableAdapter
            Get
                Return Me._sexTableAdapter
            End Get
            Set
                Me._sexTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatesTableAdapter() As StatesTableAdapter
            Get
                Return Me._statesTableAdapter
            End Get
            Set
                Me._statesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZippCodesTableAdapter() As ZippCodesTableAdapter
            Get
                Return Me._zippCodesTableAdapter
            End Get
            Set
                Me._zippCodesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
