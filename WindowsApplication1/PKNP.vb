' Maps rows of the dbo.PKNP table onto a Windows Forms form class through LINQ to SQL attributes.
' Scalar column properties hold the key, type, addenda count, date text, three required
' foreign-key ids and one optional insurance company id. Each foreign key is paired with an
' EntityRef association property. Setting an association keeps the matching id field and the other
' side's PKNPs collection in step, while setting a raw id is refused once its association has been
' loaded or assigned. Every setter that really changes a value raises PropertyChanging before the
' write and PropertyChanged after it, which is how a change tracker learns of edits.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Xml.Linq
Imports System.Collections.Generic

<Serializable()> _
<Table(Name:="dbo.PKNP")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PKNP
    Inherits System.Windows.Forms.Form
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing field of the primary key. The Column attribute's Storage points here, so LINQ to SQL
    ''' fills this field directly when it materializes a row, without running the property setter or
    ''' its notifications.
    ''' </summary>
    Private _ID_PKNP As Integer
    Private _ID_PKNPTypeTPKNP As Integer
    Private _AddendaCount As Integer
    ''' <summary>
    ''' The date is kept as text rather than a DateTime. The mapped column is VarChar(12) NOT NULL,
    ''' and nothing in this class checks the length or format of the value.
    ''' </summary>
    Private _Date As String
    Private _ID_EmployerTPKNP As Integer
    Private _ID_EmployeTPKNP As Integer
    ''' <summary>
    ''' This is the only nullable key because its column is the only one mapped without NOT NULL.
    ''' Nothing here means no insurance company is linked.
    ''' </summary>
    Private _ID_InsurenceCompanyTPKNP As Nullable(Of Integer)
    Private _ID_OSSZTPKNP As Integer

    ''' <summary>
    ''' Each EntityRef holds the related entity for one foreign key. Its HasLoadedOrAssignedValue
    ''' flag becomes true once the entity is loaded or assigned, and the matching id setter checks
    ''' that flag before allowing a raw id change.
    ''' </summary>
    Private _Employer As EntityRef(Of Employer)
    Private _InsuranceCompany As EntityRef(Of InsuranceCompany)
    Private _OSSZ As EntityRef(Of OSSZ)
    Private _PKNPType As EntityRef(Of PKNPType)
    Private _Employe As EntityRef(Of Employe)

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer-created controls, typed datasets, table adapters and binding sources that make up
    ''' the form's user interface. InitializeComponent creates and wires them.
    ''' </summary>
    Friend WithEvents CmbMesto3 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbMesto4 As System.Windows.Forms.ComboBox
    Friend WithEvents DtpDuchod As System.Windows.Forms.DateTimePicker
    Friend WithEvents CmbMNarozeni As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CmbOssz As System.Windows.Forms.ComboBox
    Friend WithEvents CmbEmploye As System.Windows.Forms.ComboBox
    Friend WithEvents BtnAddEmploye As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BradeDex As WindowsApplication1.BradeDex
    Friend WithEvents CitiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesTableAdapter As WindowsApplication1.BradeDexTableAdapters.CitiesTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.BradeDexTableAdapters.TableAdapterManager
    Friend WithEvents StatesTableAdapter As WindowsApplication1.BradeDexTableAdapters.StatesTableAdapter
    Friend WithEvents StatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MaritalStatussTableAdapter As WindowsApplication1.BradeDexTableAdapters.MaritalStatussTableAdapter
    Friend WithEvents MaritalStatussBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SexTableAdapter As WindowsApplication1.BradeDexTableAdapters.SexTableAdapter
    Friend WithEvents SexBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents StatesBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents ActivityTypeTableAdapter As WindowsApplication1.BradeDexTableAdapters.ActivityTypeTableAdapter
    Friend WithEvents ActivityTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents IncomeTypeTableAdapter As WindowsApplication1.BradeDexTableAdapters.IncomeTypeTableAdapter
    Friend WithEvents IncomeTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesBindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents OSSZTableAdapter As WindowsApplication1.BradeDexTableAdapters.OSSZTableAdapter
    Friend WithEvents OSSZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployesTableAdapter As WindowsApplication1.BradeDexTableAdapters.EmployesTableAdapter
    Friend WithEvents EmployesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChcbPobyt2 As System.Windows.Forms.CheckBox
    Friend WithEvents Chcbpojistovna As System.Windows.Forms.CheckBox
    Friend WithEvents CmbPojistovna As System.Windows.Forms.ComboBox
    Friend WithEvents InsuranceCompanyTableAdapter As WindowsApplication1.BradeDexTableAdapters.InsuranceCompanyTableAdapter
    Friend WithEvents InsuranceCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BtnAddEmployer As System.Windows.Forms.Button
    Friend WithEvents BtnUpdateEmployer As System.Windows.Forms.Button
    Friend WithEvents NudPrijem As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudHours As System.Windows.Forms.NumericUpDown
    Friend WithEvents EmployersTableAdapter As WindowsApplication1.BradeDexTableAdapters.EmployersTableAdapter
    Friend WithEvents CmbZamestnavatel As System.Windows.Forms.ComboBox
    Friend WithEvents EmployersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BtnOdeslat As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TmrPollInterval As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InsuranceCompanyTableAdapter1 As WindowsApplication1.BradeDexTableAdapters.InsuranceCompanyTableAdapter
    Friend WithEvents Button5 As System.Windows.Forms.Button

    'variables
    Private db As DataClasses1DataContext = New DataClasses1DataContext
    ''' <summary>
    ''' A second data context is created alongside db each time the form is constructed, because
    ''' both are field initializers.
    ''' </summary>
    Private db2 As DataClasses2DataContext = New DataClasses2DataContext

    Private UID_City_other, UID_State_other As Integer

    Private functions As Functions = New Functions

    Private doc As XDocument

    Private poll As XDocument

    Private responseEndPoint As String

    Private element As XElement

    Private qualifier As String

    Private correlationID As String

    Private pollinterval As Integer

    Private class_ As String

    Private function_ As String

    Private k As Integer 'pocitadlo

    Private idErr As Integer

    ''' <summary>
    ''' One shared instance is reused by SendPropertyChanging for every property, so no allocation
    ''' happens per change. Because of this, the args do not say which property is about to change;
    ''' listeners learn that from the PropertyChanged event that follows.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Field initializers, such as the data contexts and Functions, have already run by the time
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The primary key. Like the other scalar properties, its setter raises notifications only when
    ''' the value actually differs.
    ''' </summary>
    <Column(Storage:="_ID_PKNP", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property ID_PKNP() As Integer
        Get
            Return Me._ID_PKNP
        End Get
        Set(ByVal value As Integer)
            ' The equality guard means assigning the current value raises no events, so a change
            ' tracker does not record an edit that has no effect.
            If ((Me._ID_PKNP = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID_PKNP = value
                Me.SendPropertyChanged("ID_PKNP")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Foreign key to PKNPType. It can be changed directly only while the PKNPType association is
    ''' untouched.
    ''' </summary>
    <Column(Storage:="_ID_PKNPTypeTPKNP", DbType:="Int NOT NULL")> _
    Public Property ID_PKNPTypeTPKNP() As Integer
        Get
            Return Me._ID_PKNPTypeTPKNP
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID_PKNPTypeTPKNP = value) = False) Then
                ' Once PKNPType has been loaded or assigned, the key may only move through that
                ' association. For example, after assigning a type whose ID_PKNPType is 3, setting
                ' this property to 3 passes the equality guard silently, but setting it to 4
                ' throws ForeignKeyReferenceAlreadyHasValueException.
                If Me._PKNPType.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ID_PKNPTypeTPKNP = value
                Me.SendPropertyChanged("ID_PKNPTypeTPKNP")
            End If
        End Set
    End Property

    <Column(Storage:="_AddendaCount", DbType:="Int NOT NULL")> _
    Public Property AddendaCount() As Integer
        Get
            Return Me._AddendaCount
        End Get
        Set(ByVal value As Integer)
            If ((Me._AddendaCount = value) = False) Then
                Me.SendPropertyChanging()
                Me._AddendaCount = value
                Me.SendPropertyChanged("AddendaCount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property name is bracketed because Date is a Visual Basic keyword. The Name argument
    ''' maps it to the database column "Date".
    ''' </summary>
    <Column(Name:="Date", Storage:="_Date", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property [Date]() As String
        Get
            Return Me._Date
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals compares ordinally and accepts Nothing on either side, so
            ' going from Nothing to Nothing raises no events, while going from Nothing to "" does.
            If (String.Equals(Me._Date, value) = False) Then
                Me.SendPropertyChanging()
                Me._Date = value
                Me.SendPropertyChanged("Date")
            End If
        End Set
    End Property

    <Column(Storage:="_ID_EmployerTPKNP", DbType:="Int NOT NULL")> _
    Public Property ID_EmployerTPKNP() As Integer
        Get
            Return Me._ID_EmployerTPKNP
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID_EmployerTPKNP = value) = False) Then
                ' The same guard as for the type key applies here: once the Employer association
                ' is loaded or assigned, the id must change through Employer.
                If Me._Employer.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ID_EmployerTPKNP = value
                Me.SendPropertyChanged("ID_EmployerTPKNP")
            End If
        End Set
    End Property

    <Column(Storage:="_ID_EmployeTPKNP", DbType:="Int NOT NULL")> _
    Public Property ID_EmployeTPKNP() As Integer
        Get
            Return Me._ID_EmployeTPKNP
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID_EmployeTPKNP = value) = False) Then
                ' Raw id changes are blocked once the Employe association has a loaded or assigned
                ' value.
                If Me._Employe.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ID_EmployeTPKNP = value
                Me.SendPropertyChanged("ID_EmployeTPKNP")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the only key that maps to a nullable column, so its property type is Nullable(Of
    ''' Integer).
    ''' </summary>
    <Column(Storage:="_ID_InsurenceCompanyTPKNP", DbType:="Int")> _
    Public Property ID_InsurenceCompanyTPKNP() As Nullable(Of Integer)
        Get
            Return Me._ID_InsurenceCompanyTPKNP
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, and Nothing versus 5 as unequal,
            ' so clearing a set id does raise the events.
            If (Me._ID_InsurenceCompanyTPKNP.Equals(value) = False) Then
                If Me._InsuranceCompany.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ID_InsurenceCompanyTPKNP = value
                Me.SendPropertyChanged("ID_InsurenceCompanyTPKNP")
            End If
        End Set
    End Property

    <Column(Storage:="_ID_OSSZTPKNP", DbType:="Int NOT NULL")> _
    Public Property ID_OSSZTPKNP() As Integer
        Get
            Return Me._ID_OSSZTPKNP
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID_OSSZTPKNP = value) = False) Then
                ' The same guard as the other keys, tied to the OSSZ association.
                If Me._OSSZ.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ID_OSSZTPKNP = value
                Me.SendPropertyChanged("ID_OSSZTPKNP")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigates from this row to its Employer, joining ID_EmployerTPKNP to Employer.ID_Employer.
    ''' </summary>
    <Association(Name:="Employer_PKNP", Storage:="_Employer", ThisKey:="ID_EmployerTPKNP", OtherKey:="ID_Employer", IsForeignKey:=True)> _
    Public Property Employer() As Employer
        Get
            Return Me._Employer.Entity
        End Get
        Set(ByVal value As Employer)
            Dim previousValue As Employer = Me._Employer.Entity
            ' The body runs when the entity really changes, or when the reference was never loaded
            ' or assigned. In the second case, even a first assignment of Nothing runs, which
            ' marks the reference as assigned and locks the raw id setter.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._Employer.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The entity is cleared before the row is removed from the old parent's PKNPs
                    ' collection. If that removal calls back into this setter with Nothing, the
                    ' equality check then sees no change and stops instead of recursing.
                    Me._Employer.Entity = Nothing
                    previousValue.PKNPs.Remove(Me)
                End If
                Me._Employer.Entity = value
                If ((value Is Nothing) = False) Then
                    value.PKNPs.Add(Me)
                    ' The key is copied from the new parent straight into the field. For example,
                    ' an employer with ID_Employer 12 makes ID_EmployerTPKNP 12. Writing the field
                    ' directly avoids the id setter's exception and raises no separate
                    ' ID_EmployerTPKNP notification.
                    Me._ID_EmployerTPKNP = value.ID_Employer
                Else
                    ' Detaching the employer resets the non-nullable key to Integer's default, 0.
                    Me._ID_EmployerTPKNP = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("Employer")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No OtherKey is given, so LINQ to SQL joins on the primary key of InsuranceCompany.
    ''' </summary>
    <Association(Name:="InsuranceCompany_PKNP", Storage:="_InsuranceCompany", ThisKey:="ID_InsurenceCompanyTPKNP", IsForeignKey:=True)> _
    Public Property InsuranceCompany() As InsuranceCompany
        Get
            Return Me._InsuranceCompany.Entity
        End Get
        Set(ByVal value As InsuranceCompany)
            Dim previousValue As InsuranceCompany = Me._InsuranceCompany.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._InsuranceCompany.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._InsuranceCompany.Entity = Nothing
                    previousValue.PKNPs.Remove(Me)
                End If
                Me._InsuranceCompany.Entity = value
                If ((value Is Nothing) = False) Then
                    value.PKNPs.Add(Me)
                    ' The key is copied from the assigned company's ID_InsuranceCompany into the
                    ' nullable field.
                    Me._ID_InsurenceCompanyTPKNP = value.ID_InsuranceCompany
                Else
                    ' Unlike the required keys, which fall back to 0, detaching the insurance
                    ' company leaves the key as Nothing.
                    Me._ID_InsurenceCompanyTPKNP = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("InsuranceCompany")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This association follows the same pattern as Employer, but it joins ID_OSSZTPKNP to the
    ''' primary key of OSSZ, since no OtherKey is given.
    ''' </summary>
    <Association(Name:="OSSZ_PKNP", Storage:="_OSSZ", ThisKey:="ID_OSSZTPKNP", IsForeignKey:=True)> _
    Public Property OSSZ() As OSSZ
        Get
            Return Me._OSSZ.Entity
        End Get
        Set(ByVal value As OSSZ)
            Dim previousValue As OSSZ = Me._OSSZ.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._OSSZ.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._OSSZ.Entity = Nothing
                    previousValue.PKNPs.Remove(Me)
                End If
                Me._OSSZ.Entity = value
                If ((value Is Nothing) = False) Then
                    value.PKNPs.Add(Me)
                    Me._ID_OSSZTPKNP = value.ID_OSSZ
                Else
                    ' Clearing OSSZ resets ID_OSSZTPKNP to 0.
                    Me._ID_OSSZTPKNP = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("OSSZ")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This association joins ID_PKNPTypeTPKNP to the PKNPType primary key and keeps PKNPType.PKNPs
    ''' in step when it changes.
    ''' </summary>
    <Association(Name:="PKNPType_PKNP", Storage:="_PKNPType", ThisKey:="ID_PKNPTypeTPKNP", IsForeignKey:=True)> _
    Public Property PKNPType() As PKNPType
        Get
            Return Me._PKNPType.Entity
        End Get
        Set(ByVal value As PKNPType)
            Dim previousValue As PKNPType = Me._PKNPType.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._PKNPType.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._PKNPType.Entity = Nothing
                    previousValue.PKNPs.Remove(Me)
                End If
                Me._PKNPType.Entity = value
                If ((value Is Nothing) = False) Then
                    value.PKNPs.Add(Me)
                    Me._ID_PKNPTypeTPKNP = value.ID_PKNPType
                Else
                    ' Clearing PKNPType resets ID_PKNPTypeTPKNP to 0.
                    Me._ID_PKNPTypeTPKNP = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("PKNPType")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This association joins ID_EmployeTPKNP to Employe.ID_Employe, with the same
    ''' reference-clearing order and key copy as Employer.
    ''' </summary>
    <Association(Name:="Employe_PKNP", Storage:="_Employe", ThisKey:="ID_EmployeTPKNP", OtherKey:="ID_Employe", IsForeignKey:=True)> _
    Public Property Employe() As Employe
        Get
            Return Me._Employe.Entity
        End Get
        Set(ByVal value As Employe)
            Dim previousValue As Employe = Me._Employe.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._Employe.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._Employe.Entity = Nothing
                    previousValue.PKNPs.Remove(Me)
                End If
                Me._Employe.Entity = value
                If ((value Is Nothing) = False) Then
                    value.PKNPs.Add(Me)
                    Me._ID_EmployeTPKNP = value.ID_Employe
                Else
                    ' Clearing Employe resets ID_EmployeTPKNP to 0.
                    Me._ID_EmployeTPKNP = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("Employe")
            End If
        End Set
    End Property

    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field that Visual Basic creates for the event.
    ''' The Raise is skipped when no handler is attached. Every setter calls this method before it
    ''' writes its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object carrying the property name is made on each call. Setters call this only
    ''' after the field has been updated, so handlers read the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
