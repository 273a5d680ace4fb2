Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel


<Table(Name:="dbo.Employes")> _
Public Class Employe
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID_Employe As Integer
    
    Private _LastName As String
    
    Private _FirstName As String
    
    Private _Titular As String
    
    Private _DateOfBirth As String
    
    Private _PIN As String
    
    Private _Streat As String
    
    Private _HouseNo As String
    
    Private _UID_CityTEmployes As Integer
    
    Private _ID_SexTEmployes As Char
    
    Private _Surname As String
    
    Private _ID_MaritalStatusTEmployes As Integer
    
    Private _UID_CityBirthPlaceTEmployes As Integer
    
    Private _ID_State As Integer
    
    Private _ChildrenCount As System.Nullable(Of Integer)
    
    Private _Citizenship As Integer
    
    Private _OtherLastName As String
    
    Private _Street2 As String
    
    Private _HouseNo2 As String
    
    Private _UID_City2TEmployes As System.Nullable(Of Integer)
    
    Private _ID_IncomeTypeTEmployes As String
    
    Private _StartDateIncome As String
    
    Private _ID_InsuranceCompanyTEmployes As System.Nullable(Of Integer)
    
    Private _InsurenceNo As String
    
    Private _PKNPs As EntitySet(Of PKNP)
    
    Private _States As EntitySet(Of State)
    
    Private _States1 As EntitySet(Of State)
    
    Private _City As EntityRef(Of City)
    
    Private _City1 As EntityRef(Of City)
    
    Private _City2 As EntityRef(Of City)
    
    Private _IncomeType As EntityRef(Of IncomeType)
    
    Private _InsuranceCompany As EntityRef(Of InsuranceCompany)
    
    Private _MaritalStatuss As EntityRef(Of MaritalStatuss)
    
    Private _Sex As EntityRef(Of Sex)
    
    Public Sub New()
        MyBase.New
        Me._PKNPs = New EntitySet(Of PKNP)(AddressOf Me.attach_PKNPs, AddressOf Me.detach_PKNPs)
        Me._States = New EntitySet(Of State)(AddressOf Me.attach_States, AddressOf Me.detach_States)
        Me._States1 = New EntitySet(Of State)(AddressOf Me.attach_States1, AddressOf Me.detach_States1)
        Me._City = CType(Nothing, EntityRef(Of City))
        Me._City1 = CType(Nothing, EntityRef(Of City))
        Me._City2 = CType(Nothing, EntityRef(Of City))
        Me._IncomeType = CType(Nothing, EntityRef(Of IncomeType))
        Me._InsuranceCompany = CType(Nothing, EntityRef(Of InsuranceCompany))
        Me._MaritalStatuss = CType(Nothing, EntityRef(Of MaritalStatuss))
        Me._Sex = CType(Nothing, EntityRef(Of Sex))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Employe", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
    Public Property ID_Employe() As Integer
        Get
            Return Me._ID_Employe
        End Get
        Set
            If ((Me._ID_Employe = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID_Employe = value
                Me.SendPropertyChanged("ID_Employe")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LastName", DbType:="VarChar(35) NOT NULL", CanBeNull:=false)> _
    Public Property LastName() As String
        Get
            Return Me._LastName
        End Get
        Set
            If (String.Equals(Me._LastName, value) = false) Then
                Me.SendPropertyChanging
                Me._LastName = value
                Me.SendPropertyChanged("LastName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FirstName", DbType:="VarChar(24) NOT NULL", CanBeNull:=false)> _
    Public Property FirstName() As String
        Get
            Return Me._FirstName
        End Get
        Set
            If (String.Equals(Me._FirstName, value) = false) Then
                Me.SendPropertyChanging
                Me._FirstName = value
                Me.SendPropertyChanged("FirstName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Titular", DbType:="VarChar(10)")> _
    Public Property Titular() As String
        Get
            Return Me._Titular
        End Get
        Set
            If (String.Equals(Me._Titular, value) = false) Then
                Me.SendPropertyChanging
                Me._Titular = value
                Me.SendPropertyChanged("Titular")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DateOfBirth", DbType:="VarChar(10) NOT NULL", CanBeNull:=false)> _
    Public Property DateOfBirth() As String
        Get
            Return Me._DateOfBirth
        End Get
        Set
            If (String.Equals(Me._DateOfBirth, value) = false) Then
                Me.SendPropertyChanging
                Me._DateOfBirth = value
                Me.SendPropertyChanged("DateOfBirth")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PIN", DbType:="VarChar(10) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)> _
    Public Property PIN() As String
        Get
            Return Me._PIN
        End Get
        Set
            If (String.Equals(Me._PIN, value) = false) Then
                Me.SendPropertyChanging
                Me._PIN = value
                Me.SendPropertyChanged("PIN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Streat", DbType:="VarChar(48) NOT NULL", CanBeNull:=false)> _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HouseNo", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UID_CityTEmployes", DbType:="Int NOT NULL")> _
    Public Property UID_CityTEmployes() As Integer
        Get
            Return Me._UID_CityTEmployes
        End Get
        Set
            If ((Me._UID_CityTEmployes = value)  _
                        = false) Then
                If Me._City.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._UID_CityTEmployes = value
                Me.SendPropertyChanged("UID_CityTEmployes")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_SexTEmployes", DbType:="VarChar(1) NOT NULL")> _
    Public Property ID_SexTEmployes() As Char
        Get
            Return Me._ID_SexTEmployes
        End Get
        Set
            If ((Me._ID_SexTEmployes = value)  _
                        = false) Then
                If Me._Sex.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ID_SexTEmployes = value
                Me.SendPropertyChanged("ID_SexTEmployes")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Surname", DbType:="VarChar(35)")> _
    Public Property Surname() As String
        Get
            Return Me._Surname
        End Get
        Set
            If (String.Equals(Me._Surname, value) = false) Then
                Me.SendPropertyChanging
                Me._Surname = value
                Me.SendPropertyChanged("Surname")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_MaritalStatusTEmployes", DbType:="Int NOT NULL")> _
    Public Property ID_MaritalStatusTEmployes() As Integer
        Get
            Return Me._ID_MaritalStatusTEmployes
        End Get
        Set
            If ((Me._ID_MaritalStatusTEmployes = value)  _
                        = false) Then
                If Me._MaritalStatuss.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ID_MaritalStatusTEmployes = value
                Me.SendPropertyChanged("ID_MaritalStatusTEmployes")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UID_CityBirthPlaceTEmployes", DbType:="Int NOT NULL")> _
    Public Property UID_CityBirthPlaceTEmployes() As Integer
        Get
            Return Me._UID_CityBirthPlaceTEmployes
        End Get
        Set
            If ((Me._UID_CityBirthPlaceTEmployes = value)  _
                        = false) Then
                If Me._City1.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._UID_CityBirthPlaceTEmployes = value
                Me.SendPropertyChanged("UID_CityBirthPlaceTEmployes")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_State", DbType:="Int NOT NULL")> _
    Public Property ID_State() As Integer
        Get
            Return Me._ID_State
        End Get
        Set
            If ((Me._ID_State = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID_State = value
                Me.SendPropertyChanged("ID_State")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ChildrenCount", DbType:="Int")> _
    Public Property ChildrenCount() As System.Nullable(Of Integer)
        Get
            Return Me._ChildrenCount
        End Get
        Set
            If (Me._ChildrenCount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ChildrenCount = value
                Me.SendPropertyChanged("ChildrenCount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Citizenship", DbType:="Int NOT NULL")> _
    Public Property Citizenship() As Integer
        Get
            Return Me._Citizenship
        End Get
        Set
            If ((Me._Citizenship = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._Citizenship = value
                Me.SendPropertyChanged("Citizenship")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OtherLastName", DbType:="VarChar(100)")> _
    Public Property OtherLastName() As String
        Get
            Return Me._OtherLastName
        End Get
        Set
            If (String.Equals(Me._OtherLastName, value) = false) Then
                Me.SendPropertyChanging
                Me._OtherLastName = value
                Me.SendPropertyChanged("OtherLastName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Street2", DbType:="VarChar(48)")> _
    Public Property Street2() As String
        Get
            Return Me._Street2
        End Get
        Set
            If (String.Equals(Me._Street2, value) = false) Then
                Me.SendPropertyChanging
                Me._Street2 = value
                Me.SendPropertyChanged("Street2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HouseNo2", DbType:="VarChar(8)")> _
    Public Property HouseNo2() As String
        Get
            Return Me._HouseNo2
        End Get
        Set
            If (String.Equals(Me._HouseNo2, value) = false) Then
                Me.SendPropertyChanging
                Me._HouseNo2 = value
                Me.SendPropertyChanged("HouseNo2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UID_City2TEmployes", DbType:="Int")> _
    Public Property UID_City2TEmployes() As System.Nullable(Of Integer)
        Get
            Return Me._UID_City2TEmployes
        End Get
        Set
            If (Me._UID_City2TEmployes.Equals(value) = false) Then
                If Me._City2.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._UID_City2TEmployes = value
                Me.SendPropertyChanged("UID_City2TEmployes")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_IncomeTypeTEmployes", DbType:="VarChar(2) NOT NULL", CanBeNull:=false)> _
    Public Property ID_IncomeTypeTEmployes() As String
        Get
            Return Me._ID_IncomeTypeTEmployes
        End Get
        Set
            If (String.Equals(Me._ID_IncomeTypeTEmployes, value) = false) Then
                If Me._IncomeType.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ID_IncomeTypeTEmployes = value
                Me.SendPropertyChanged("ID_IncomeTypeTEmployes")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_StartDateIncome", DbType:="VarChar(12)")> _
    Public Property StartDateIncome() As String
        Get
            Return Me._StartDateIncome
        End Get
        Set
            If (String.Equals(Me._StartDateIncome, value) = false) Then
                Me.SendPropertyChanging
                Me._StartDateIncome = value
                Me.SendPropertyChanged("StartDateIncome")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_InsuranceCompanyTEmployes", DbType:="Int")> _
    Public Property ID_InsuranceCompanyTEmployes() As System.Nullable(Of Integer)
        Get
            Return Me._ID_InsuranceCompanyTEmployes
        End Get
        Set
            If (Me._ID_InsuranceCompanyTEmployes.Equals(value) = false) Then
                If Me._InsuranceCompany.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ID_InsuranceCompanyTEmployes = value
                Me.SendPropertyChanged("ID_InsuranceCompanyTEmployes")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_InsurenceNo", DbType:="VarChar(25)")> _
    Public Property InsurenceNo() As String
        Get
            Return Me._InsurenceNo
        End Get
        Set
            If (String.Equals(Me._InsurenceNo, value) = false) Then
                Me.SendPropertyChanging
                Me._InsurenceNo = value
                Me.SendPropertyChanged("InsurenceNo")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Employe_PKNP", Storage:="_PKNPs", ThisKey:="ID_Employe", OtherKey:="ID_EmployeTPKNP")> _
    Public Property PKNPs() As EntitySet(Of PKNP)
        Get
            Return Me._PKNPs
        End Get
        Set
            Me._PKNPs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Employe_State", Storage:="_States", ThisKey:="ID_State", OtherKey:="ID_State")> _
    Public Property States() As EntitySet(Of State)
        Get
            Return Me._States
        End Get
        Set
            Me._States.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Employe_State1", Storage:="_States1", ThisKey:="Citizenship", OtherKey:="ID_State")> _
    Public Property States1() As EntitySet(Of State)
        Get
            Return Me._States1
        End Get
        Set
            Me._States1.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_Employe", Storage:="_City", ThisKey:="UID_CityTEmployes", IsForeignKey:=true)> _
    Public Property City() As City
        Get
            Return Me._City.Entity
        End Get
        Set
            Dim previousValue As City = Me._City.Entity
            If (Object.Equals(previousValue, value) = false) OrElse (Me._City.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (previousValue IsNot Nothing) Then
                    Me._City.Entity = Nothing
                    previousValue.Employes.Remove(Me)
                End If
                Me._City.Entity = value
                If (value IsNot Nothing) Then
                    value.Employes.Add(Me)
                    Me._UID_CityTEmployes = value.UID
                Else
                    Me._UID_CityTEmployes = Nothing
                End If
                Me.SendPropertyChanged("City")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_Employe1", Storage:="_City1", ThisKey:="UID_CityBirthPlaceTEmployes", IsForeignKey:=true)> _
    Public Property City1() As City
        Get
            Return Me._City1.Entity
        End Get
        Set
            Dim previousValue As City = Me._City1.Entity
            If (Object.Equals(previousValue, value) = false) OrElse (Me._City1.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (previousValue IsNot Nothing) Then
                    Me._City1.Entity = Nothing
                    previousValue.Employes1.Remove(Me)
                End If
                Me._City1.Entity = value
                If (value IsNot Nothing) Then
                    value.Employes1.Add(Me)
                    Me._UID_CityBirthPlaceTEmployes = value.UID
                Else
                    Me._UID_CityBirthPlaceTEmployes = Nothing
                End If
                Me.SendPropertyChanged("City1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="City_Employe2", Storage:="_City2", ThisKey:="UID_City2TEmployes", IsForeignKey:=true)> _
    Public Property City2() As City
        Get
            Return Me._City2.Entity
        End Get
        Set
            Dim previousValue As City = Me._City2.Entity
            If (Object.Equals(previousValue, value) = false) OrElse (Me._City2.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (previousValue IsNot Nothing) Then
                    Me._City2.Entity = Nothing
                    previousValue.Employes2.Remove(Me)
                End If
                Me._City2.Entity = value
                If (value IsNot Nothing) Then
                    value.Employes2.Add(Me)
                    Me._UID_City2TEmployes = value.UID
                Else
                    Me._UID_City2TEmployes = Nothing
                End If
                Me.SendPropertyChanged("City2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="IncomeType_Employe", Storage:="_IncomeType", ThisKey:="ID_IncomeTypeTEmployes", IsForeignKey:=true)> _
    Public Property IncomeType() As IncomeType
        Get
            Return Me._IncomeType.Entity
        End Get
        Set
            Dim previousValue As IncomeType = Me._IncomeType.Entity
            If (Object.Equals(previousValue, value) = false) OrElse (Me._IncomeType.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (previousValue IsNot Nothing) Then
                    Me._IncomeType.Entity = Nothing
                    previousValue.Employes.Remove(Me)
                End If
                Me._IncomeType.Entity = value
                If (value IsNot Nothing) Then
                    value.Employes.Add(Me)
                    Me._ID_IncomeTypeTEmployes = value.ID_IncomeType
                Else
                    Me._ID_IncomeTypeTEmployes = Nothing
                End If
                Me.SendPropertyChanged("IncomeType")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="InsuranceCompany_Employe", Storage:="_InsuranceCompany", ThisKey:="ID_InsuranceCompanyTEmployes", IsForeignKey:=true)> _
    Public Property InsuranceCompany() As InsuranceCompany
        Get
            Return Me._InsuranceCompany.Entity
        End Get
        Set
            Dim previousValue As InsuranceCompany = Me._InsuranceCompany.Entity
            If (Object.Equals(previousValue, value) = false) OrElse (Me._InsuranceCompany.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (previousValue IsNot Nothing) Then
                    Me._InsuranceCompany.Entity = Nothing
                    previousValue.Employes.Remove(Me)
                End If
                Me._InsuranceCompany.Entity = value
                If (value IsNot Nothing) Then
                    value.Employes.Add(Me)
                    Me._ID_InsuranceCompanyTEmployes = value.ID_InsuranceCompany
                Else
                    Me._ID_InsuranceCompanyTEmployes = Nothing
                End If
                Me.SendPropertyChanged("InsuranceCompany")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="MaritalStatuss_Employe", Storage:="_MaritalStatuss", ThisKey:="ID_MaritalStatusTEmployes", IsForeignKey:=true)> _
    Public Property MaritalStatuss() As MaritalStatuss
        Get
            Return Me._MaritalStatuss.Entity
        End Get
        Set
            Dim previousValue As MaritalStatuss = Me._MaritalStatuss.Entity
            If (Object.Equals(previousValue, value) = false) OrElse (Me._MaritalStatuss.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (previousValue IsNot Nothing) Then
                    Me._MaritalStatuss.Entity = Nothing
                    previousValue.Employes.Remove(Me)
                End If
                Me._MaritalStatuss.Entity = value
                If (value IsNot Nothing) Then
                    value.Employes.Add(Me)
                    Me._ID_MaritalStatusTEmployes = value.ID_MaritalStatus
                Else
                    Me._ID_MaritalStatusTEmployes = Nothing
                End If
                Me.SendPropertyChanged("MaritalStatuss")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Sex_Employe", Storage:="_Sex", ThisKey:="ID_SexTEmployes", IsForeignKey:=true)> _
    Public Property Sex() As Sex
        Get
            Return Me._Sex.Entity
        End Get
        Set
            Dim previousValue As Sex = Me._Sex.Entity
            If (Object.Equals(previousValue, value) = false) OrElse (Me._Sex.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (previousValue IsNot Nothing) Then
                    Me._Sex.Entity = Nothing
                    previousValue.Employes.Remove(Me)
                End If
                Me._Sex.Entity = value
                If (value IsNot Nothing) Then
                    value.Employes.Add(Me)
                    Me._ID_SexTEmployes = value.ID_Sex
                Else
                    Me._ID_SexTEmployes = Nothing
                End If
                Me.SendPropertyChanged("Sex")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_PKNPs(ByVal entity As PKNP)
        Me.SendPropertyChanging
        entity.Employe = Me
    End Sub
    
    Private Sub detach_PKNPs(ByVal entity As PKNP)
        Me.SendPropertyChanging
        entity.Employe = Nothing
    End Sub
    
    Private Sub attach_States(ByVal entity As State)
        Me.SendPropertyChanging
        entity.Employe = Me
    End Sub
    
    Private Sub detach_States(ByVal entity As State)
        Me.SendPropertyChanging
        entity.Employe = Nothing
    End Sub
    
    Private Sub attach_States1(ByVal entity As State)
        Me.SendPropertyChanging
        entity.Employe1 = Me
    End Sub
    
    Private Sub detach_States1(ByVal entity As State)
        Me.SendPropertyChanging
        entity.Employe1 = Nothing
    End Sub
End Class
