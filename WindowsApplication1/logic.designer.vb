Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Employers")>  _
Public Class Employer
    Implements Global.System.ComponentModel.INotifyPropertyChanging
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID_Employer As Integer
    
    Private _Name As String
    
    Private _Streat As String
    
    Private _HouseNo As String
    
    Private _UID_CityTEmployers As Integer
    
    Private _ID_ActivityTypeTEmployers As String
    
    Private _ID_StateTEmployers As Integer
    
    Private _AnticipatedGroosIncome As Integer
    
    Private _WorkLoad As String
    
    Private _IdentificationNo As String
    
    Private _VariableSymbol As String
    
    Private _StartDate As String
    
    Private _StopDate As String
    
    Private _PKNPs As Global.System.Data.Linq.EntitySet(Of PKNP)
    
    Private _ActivityType As Global.System.Data.Linq.EntityRef(Of ActivityType)
    
    Private _City As Global.System.Data.Linq.EntityRef(Of City)
    
    Private _State As Global.System.Data.Linq.EntityRef(Of State)
    
    Public Sub New()
        MyBase.New
        Me._PKNPs = New Global.System.Data.Linq.EntitySet(Of PKNP)(AddressOf Me.attach_PKNPs, AddressOf Me.detach_PKNPs)
        Me._ActivityType = New Global.System.Data.Linq.EntityRef(Of ActivityType)
        Me._City = New Global.System.Data.Linq.EntityRef(Of City)
        Me._State = New Global.System.Data.Linq.EntityRef(Of State)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Employer", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ID_Employer() As Integer
        Get
            Return Me._ID_Employer
        End Get
        Set
            If ((Me._ID_Employer = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID_Employer = value
                Me.SendPropertyChanged("ID_Employer")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Name", DbType:="VarChar(250) NOT NULL", CanBeNull:=false)>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            If (String.Equals(Me._Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Name = value
                Me.SendPropertyChanged("Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Streat", DbType:="VarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property Streat() As String
        Get
            Return Me._Streat
        End Get
        Set
            If (String.Equals(Me._Streat, value) = false) Then
                Me.SendPropertyChanging
                Me._Streat = value
                Me.SendPropertyChanged("Streat")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HouseNo", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property HouseNo() As String
        Get
            Return Me._HouseNo
        End Get
        Set
            If (String.Equals(Me._HouseNo, value) = false) Then
                Me.SendPropertyChanging
                Me._HouseNo = value
                Me.SendPropertyChanged("HouseNo")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UID_CityTEmployers", DbType:="Int NOT NULL")>  _
    Public Property UID_CityTEmployers() As Integer
        Get
            Return Me._UID_CityTEmployers
        End Get
        Set
            If ((Me._UID_CityTEmployers = value)  _
                        = false) Then
                If Me._City.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._UID_CityTEmployers = value
                Me.SendPropertyChanged("UID_CityTEmployers")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_ActivityTypeTEmployers", DbType:="VarChar(2) NOT NULL", CanBeNull:=false)>  _
    Public Property ID_ActivityTypeTEmployers() As String
        Get
            Return Me._ID_ActivityTypeTEmployers
        End Get
        Set
            If (String.Equals(Me._ID_ActivityTypeTEmployers, value) = false) Then
                If Me._ActivityType.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ID_ActivityTypeTEmployers = value
                Me.SendPropertyChanged("ID_ActivityTypeTEmployers")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_StateTEmployers", DbType:="Int NOT NULL")>  _
    Public Property ID_StateTEmployers() As Integer
        Get
            Return Me._ID_StateTEmployers
        End Get
        Set
            If ((Me._ID_StateTEmployers = value)  _
                        = false) Then
                If Me._State.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ID_StateTEmployers = value
                Me.SendPropertyChanged("ID_StateTEmployers")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AnticipatedGroosIncome", DbType:="Int NOT NULL")>  _
    Public Property AnticipatedGroosIncome() As Integer
        Get
            Return Me._AnticipatedGroosIncome
        End Get
        Set
            If ((Me._AnticipatedGroosIncome = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._AnticipatedGroosIncome = value
                Me.SendPropertyChanged("AnticipatedGroosIncome")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WorkLoad", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property WorkLoad() As String
        Get
            Return Me._WorkLoad
        End Get
        Set
            If (String.Equals(Me._WorkLoad, value) = false) Then
                Me.SendPropertyChanging
                Me._WorkLoad = value
                Me.SendPropertyChanged("WorkLoad")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IdentificationNo", DbType:="VarChar(35) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property IdentificationNo() As String
        Get
            Return Me._IdentificationNo
        End Get
        Set
            If (String.Equals(Me._IdentificationNo, value) = false) Then
                Me.SendPropertyChanging
                Me._IdentificationNo = value
                Me.SendPropertyChanged("IdentificationNo")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VariableSymbol", DbType:="VarChar(8)")>  _
    Public Property VariableSymbol() As String
        Get
            Return Me._VariableSymbol
        End Get
        Set
            If (String.Equals(Me._VariableSymbol, value) = false) Then
                Me.SendPropertyChanging
                Me._VariableSymbol = value
                Me.SendPropertyChanged("VariableSymbol")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_StartDate", DbType:="VarChar(15) NOT NULL", CanBeNull:=false)>  _
    Public Property StartDate() As String
        Get
            Return Me._StartDate
        End Get
        Set
            If (String.Equals(Me._StartDate, value) = false) Then
                Me.SendPropertyChanging
                Me._StartDate = value
                Me.SendPropertyChanged("StartDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_StopDate", DbType:="VarChar(15) NOT NULL", CanBeNull:=false)>  _
    Public Property StopDate() As String
        Get
            Return Me._StopDate
        End Get
        Set
            If (String.Equals(Me._StopDate, value) = false) Then
                Me.SendPropertyChanging
                Me._StopDate = value
                Me.SendPropertyChanged("StopDate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Employer_PKNP", Storage:="_PKNPs", ThisKey:="ID_Employer", OtherKey:="ID_EmployerTPKNP")>  _
    Public Property PKNPs() As Global.System.Data.Linq.EntitySet(Of PKNP)
        Get
            Return Me._PKNPs
        End Get
        Set
            Me._PKNPs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ActivityType_Employer", Storage:="_ActivityType", ThisKey:="ID_ActivityTypeTEmployers", IsForeignKey:=true)>  _
    Public Property ActivityType() As ActivityType
        Get
            Return Me._ActivityType.Entity
        End Get
        Set
            Dim previousValue As ActivityType = Me._ActivityType.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._ActivityType.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._ActivityType.Entity = Nothing
                    previousValue.Employers.Remove(Me)
                End If
                Me._ActivityType.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.Employers.Add(Me)
                    Me._ID_ActivityTypeTEmployers = value.ID_ActivityType
                Else
                    Me._ID_ActivityTypeTEmployers = Nothing
                End If
                Me.SendPropertyChanged("ActivityType")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_Employer", Storage:="_City", ThisKey:="UID_CityTEmployers", IsForeignKey:=true)>  _
    Public Property City() As City
        Get
            Return Me._City.Entity
        End Get
        Set
            Dim previousValue As City = Me._City.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._City.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._City.Entity = Nothing
                    previousValue.Employers.Remove(Me)
                End If
                Me._City.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.Employers.Add(Me)
                    Me._UID_CityTEmployers = value.UID
                Else
                    Me._UID_CityTEmployers = Nothing
                End If
                Me.SendPropertyChanged("City")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="State_Employer", Storage:="_State", ThisKey:="ID_StateTEmployers", IsForeignKey:=true)>  _
    Public Property State() As State
        Get
            Return Me._State.Entity
        End Get
        Set
            Dim previousValue As State = Me._State.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._State.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._State.Entity = Nothing
                    previousValue.Employers.Remove(Me)
                End If
                Me._State.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.Employers.Add(Me)
                    Me._ID_StateTEmployers = value.ID_State
                Else
                    Me._ID_StateTEmployers = Nothing
                End If
                Me.SendPropertyChanged("State")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_PKNPs(ByVal entity As PKNP)
        Me.SendPropertyChanging
        entity.Employer = Me
    End Sub
    
    Private Sub detach_PKNPs(ByVal entity As PKNP)
        Me.SendPropertyChanging
        entity.Employer = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.IncomeType")>  _
Public Class IncomeType
    Implements Global.System.ComponentModel.INotifyPropertyChanging
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID_IncomeType As String
    
    Private _IncomeType As String
    
    Private _Employes As Global.System.Data.Linq.EntitySet(Of Employe)
    
    Public Sub New()
        MyBase.New
        Me._Employes = New Global.System.Data.Linq.EntitySet(Of Employe)(AddressOf Me.attach_Employes, AddressOf Me.detach_Employes)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_IncomeType", DbType:="VarChar(2) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property ID_IncomeType() As String
        Get
            Return Me._ID_IncomeType
        End Get
        Set
            If (String.Equals(Me._ID_IncomeType, value) = false) Then
                Me.SendPropertyChanging
                Me._ID_IncomeType = value
                Me.SendPropertyChanged("ID_IncomeType")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IncomeType", DbType:="VarChar(50)")>  _
    Public Property IncomeType() As String
        Get
            Return Me._IncomeType
        End Get
        Set
            If (String.Equals(Me._IncomeType, value) = false) Then
                Me.SendPropertyChanging
                Me._IncomeType = value
                Me.SendPropertyChanged("IncomeType")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="IncomeType_Employe", Storage:="_Employes", OtherKey:="ID_IncomeTypeTEmployes")>  _
    Public Property Employes() As Global.System.Data.Linq.EntitySet(Of Employe)
        Get
            Return Me._Employes
        End Get
        Set
            Me._Employes.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_Employes(ByVal entity As Employe)
        Me.SendPropertyChanging
        entity.IncomeType = Me
    End Sub
    
    Private Sub detach_Employes(ByVal entity As Employe)
        Me.SendPropertyChanging
        entity.IncomeType = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.InsuranceCompany")>  _
Public Class InsuranceCompany
    Implements Global.System.ComponentModel.INotifyPropertyChanging
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID_InsuranceCompany As Integer
    
    Private _Name As String
    
    Private _Street As String
    
    Private _HouseNo As String
    
    Private _UID_CityTInsurenceCompany As Integer
    
    Private _PKNPs As Global.System.Data.Linq.EntitySet(Of PKNP)
    
    Private _Employes As Global.System.Data.Linq.EntitySet(Of Employe)
    
    Private _City As Global.System.Data.Linq.EntityRef(Of City)
    
    Public Sub New()
        MyBase.New
        Me._PKNPs = New Global.System.Data.Linq.EntitySet(Of PKNP)(AddressOf Me.attach_PKNPs, AddressOf Me.detach_PKNPs)
        Me._Employes = New Global.System.Data.Linq.EntitySet(Of Employe)(AddressOf Me.attach_Employes, AddressOf Me.detach_Employes)
        Me._City = New Global.System.Data.Linq.EntityRef(Of City)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_InsuranceCompany", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ID_InsuranceCompany() As Integer
        Get
            Return Me._ID_InsuranceCompany
        End Get
        Set
            If ((Me._ID_InsuranceCompany = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID_InsuranceCompany = value
                Me.SendPropertyChanged("ID_InsuranceCompany")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Name", DbType:="VarChar(100) NOT NULL", CanBeNull:=false)>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            If (String.Equals(Me._Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Name = value
                Me.SendPropertyChanged("Name")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Street", DbType:="VarChar(48) NOT NULL", CanBeNull:=false)>  _
    Public Property Street() As String
        Get
            Return Me._Street
        End Get
        Set
            If (String.Equals(Me._Street, value) = false) Then
                Me.SendPropertyChanging
                Me._Street = value
                Me.SendPropertyChanged("Street")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HouseNo", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property HouseNo() As String
        Get
            Return Me._HouseNo
        End Get
        Set
            If (String.Equals(Me._HouseNo, value) = false) Then
                Me.SendPropertyChanging
                Me._HouseNo = value
                Me.SendPropertyChanged("HouseNo")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UID_CityTInsurenceCompany", DbType:="Int NOT NULL")>  _
    Public Property UID_CityTInsurenceCompany() As Integer
        Get
            Return Me._UID_CityTInsurenceCompany
        End Get
        Set
            If ((Me._UID_CityTInsurenceCompany = value)  _
                        = false) Then
                If Me._City.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._UID_CityTInsurenceCompany = value
                Me.SendPropertyChanged("UID_CityTInsurenceCompany")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="InsuranceCompany_PKNP", Storage:="_PKNPs", OtherKey:="ID_InsurenceCompanyTPKNP")>  _
    Public Property PKNPs() As Global.System.Data.Linq.EntitySet(Of PKNP)
        Get
            Return Me._PKNPs
        End Get
        Set
            Me._PKNPs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="InsuranceCompany_Employe", Storage:="_Employes", OtherKey:="ID_InsuranceCompanyTEmployes")>  _
    Public Property Employes() As Global.System.Data.Linq.EntitySet(Of Employe)
        Get
            Return Me._Employes
        End Get
        Set
            Me._Employes.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_InsuranceCompany", Storage:="_City", ThisKey:="UID_CityTInsurenceCompany", IsForeignKey:=true)>  _
    Public Property City() As City
        Get
            Return Me._City.Entity
        End Get
        Set
            Dim previousValue As City = Me._City.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._City.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._City.Entity = Nothing
                    previousValue.InsuranceCompanies.Remove(Me)
                End If
                Me._City.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.InsuranceCompanies.Add(Me)
                    Me._UID_CityTInsurenceCompany = value.UID
                Else
                    Me._UID_CityTInsurenceCompany = Nothing
                End If
                Me.SendPropertyChanged("City")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_PKNPs(ByVal entity As PKNP)
        Me.SendPropertyChanging
        entity.InsuranceCompany = Me
    End Sub
    
    Private Sub detach_PKNPs(ByVal entity As PKNP)
        Me.SendPropertyChanging
        entity.InsuranceCompany = Nothing
    End Sub
    
    Private Sub attach_Employes(ByVal entity As Employe)
        Me.SendPropertyChanging
        entity.InsuranceCompany = Me
    End Sub
    
    Private Sub detach_Employes(ByVal entity As Employe)
        Me.SendPropertyChanging
        entity.InsuranceCompany = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.MaritalStatuss")>  _
Public Class MaritalStatuss
    Implements Global.System.ComponentModel.INotifyPropertyChanging
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID_MaritalStatus As Integer
    
    Private _MaritalStatus As String
    
    Private _Employes As Global.System.Data.Linq.EntitySet(Of Employe)
    
    Public Sub New()
        MyBase.New
        Me._Employes = New Global.System.Data.Linq.EntitySet(Of Employe)(AddressOf Me.attach_Employes, AddressOf Me.detach_Employes)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_MaritalStatus", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ID_MaritalStatus() As Integer
        Get
            Return Me._ID_MaritalStatus
        End Get
        Set
            If ((Me._ID_MaritalStatus = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID_MaritalStatus = value
                Me.SendPropertyChanged("ID_MaritalStatus")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MaritalStatus", DbType:="VarChar(20)")>  _
    Public Property MaritalStatus() As String
        Get
            Return Me._MaritalStatus
        End Get
        Set
            If (String.Equals(Me._MaritalStatus, value) = false) Then
                Me.SendPropertyChanging
                Me._MaritalStatus = value
                Me.SendPropertyChanged("MaritalStatus")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="MaritalStatuss_Employe", Storage:="_Employes", OtherKey:="ID_MaritalStatusTEmployes")>  _
    Public Property Employes() As Global.System.Data.Linq.EntitySet(Of Employe)
        Get
            Return Me._Employes
        End Get
        Set
            Me._Employes.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_Employes(ByVal entity As Employe)
        Me.SendPropertyChanging
        entity.MaritalStatuss = Me
    End Sub
    
    Private Sub detach_Employes(ByVal entity As Employe)
        Me.SendPropertyChanging
        entity.MaritalStatuss = Nothing
    End Sub
End Class
