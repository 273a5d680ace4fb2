' Maps rows of the dbo.States table to State objects for LINQ to SQL, with an ID_State key, two
' text columns, two one-to-many collections (Cities, Employers) and two foreign-key references to
' Employe. Every scalar setter ignores an unchanged value, and otherwise raises PropertyChanging
' before the write and PropertyChanged after it. The reference setters keep both ends of an
' association in step: they take this State out of the old Employe's collection, add it to the new
' one, and copy that Employe's key into _ID_State. The EntitySets call back into the attach and
' detach handlers, so adding a City or Employer points its State back here.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.States")> _
Public Class State
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _ID_State As Integer

    Private _State As String

    Private _code_state As String

    Private _Cities As System.Data.Linq.EntitySet(Of City)

    Private _Employers As System.Data.Linq.EntitySet(Of Employer)

    Private _Employe As System.Data.Linq.EntityRef(Of Employe)

    Private _Employe1 As System.Data.Linq.EntityRef(Of Employe)

    Public Sub New()
        MyBase.New()
        ' The callbacks make adding or removing a City or Employer through these sets also set or
        ' clear that entity's State reference.
        _Cities = New System.Data.Linq.EntitySet(Of City)(AddressOf Me.attach_Cities, AddressOf Me.detach_Cities)
        _Employers = New System.Data.Linq.EntitySet(Of Employer)(AddressOf Me.attach_Employers, AddressOf Me.detach_Employers)
        ' Both references start with no loaded or assigned value; the ID_State setter and the
        ' reference setters test this through HasLoadedOrAssignedValue.
        _Employe = CType(Nothing, System.Data.Linq.EntityRef(Of Employe))
        _Employe1 = CType(Nothing, System.Data.Linq.EntityRef(Of Employe))
    End Sub

    <Column(Storage:="_ID_State", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property ID_State() As Integer
        Get
            Return Me._ID_State
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID_State = value) _
                        = False) Then
                ' ID_State is also the key behind the Employe and Employe1 associations. Once
                ' either reference is loaded or assigned, changing the key directly would
                ' disagree with it, so it throws; set Employe or Employe1 instead.
                If (Me._Employe.HasLoadedOrAssignedValue OrElse Me._Employe1.HasLoadedOrAssignedValue) Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                ' PropertyChanging comes before the field write so listeners can still see the old
                ' value.
                Me.SendPropertyChanging()
                Me._ID_State = value
                Me.SendPropertyChanged("ID_State")
            End If
        End Set
    End Property

    <Column(Name:="State", Storage:="_State", DbType:="VarChar(50)")> _
    Public Property State1() As String
        Get
            Return Me._State
        End Get
        Set(ByVal value As String)
            ' String.Equals compares by value and treats two Nothing values as equal, so assigning
            ' the same text, or Nothing over Nothing, raises no events.
            If (String.Equals(Me._State, value) = False) Then
                Me.SendPropertyChanging()
                Me._State = value
                ' The notification names the column, State, rather than the property State1.
                Me.SendPropertyChanged("State")
            End If
        End Set
    End Property

    <Column(Storage:="_code_state", DbType:="VarChar(3)")> _
    Public Property code_state() As String
        Get
            Return Me._code_state
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._code_state, value) = False) Then
                Me.SendPropertyChanging()
                Me._code_state = value
                Me.SendPropertyChanged("code_state")
            End If
        End Set
    End Property

    <Association(Name:="State_City", Storage:="_Cities", OtherKey:="ID_State_TCity")> _
    Public Property Cities() As System.Data.Linq.EntitySet(Of City)
        Get
            Return Me._Cities
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of City))
            ' Assign loads the given entities into the existing set instead of replacing the
            ' field, so the callbacks wired in the constructor stay in place.
            Me._Cities.Assign(value)
        End Set
    End Property

    <Association(Name:="State_Employer", Storage:="_Employers", OtherKey:="ID_StateTEmployers")> _
    Public Property Employers() As System.Data.Linq.EntitySet(Of Employer)
        Get
            Return Me._Employers
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of Employer))
            Me._Employers.Assign(value)
        End Set
    End Property

    <Association(Name:="Employe_State", Storage:="_Employe", ThisKey:="ID_State", OtherKey:="ID_State", IsForeignKey:=True)> _
    Public Property Employe() As Employe
        Get
            Return Me._Employe.Entity
        End Get
        Set(ByVal value As Employe)
            Dim previousValue As Employe = Me._Employe.Entity
            ' The setter also runs when the reference was never loaded or assigned, so assigning
            ' Nothing still marks it as assigned even though the value equals the current Nothing.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._Employe.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    ' The reference is cleared before this State is removed from the old Employe's
                    ' States, so this side already shows no Employe while that collection changes.
                    Me._Employe.Entity = Nothing
                    previousValue.States.Remove(Me)
                End If
                Me._Employe.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.States.Add(Me)
                    ' Example: an Employe whose ID_State is 7 sets _ID_State to 7 through the
                    ' field directly, skipping the ID_State setter and its check; Nothing resets
                    ' it to 0.
                    Me._ID_State = value.ID_State
                Else
                    Me._ID_State = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("Employe")
            End If
        End Set
    End Property

    <Association(Name:="Employe_State1", Storage:="_Employe1", ThisKey:="ID_State", OtherKey:="Citizenship", IsForeignKey:=True)> _
    Public Property Employe1() As Employe
        Get
            Return Me._Employe1.Entity
        End Get
        Set(ByVal value As Employe)
            Dim previousValue As Employe = Me._Employe1.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._Employe1.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) _
                            = False) Then
                    Me._Employe1.Entity = Nothing
                    previousValue.States1.Remove(Me)
                End If
                Me._Employe1.Entity = value
                If ((value Is Nothing) _
                            = False) Then
                    value.States1.Add(Me)
                    ' Employe1 writes the same _ID_State field, taking the Employe's Citizenship,
                    ' so whichever of Employe or Employe1 is assigned last decides the key.
                    Me._ID_State = value.Citizenship
                Else
                    Me._ID_State = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("Employe1")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Handlers get one shared args instance, so PropertyChanging does not say which property
        ' is changing; only PropertyChanged carries a name.
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a City is added to Cities; Changing is raised first because the collection counts
    ''' as a change to this State.
    ''' </summary>
    Private Sub attach_Cities(ByVal entity As City)
        Me.SendPropertyChanging()
        entity.State = Me
    End Sub

    ''' <summary>
    ''' Runs when a City leaves Cities and clears that City's State reference.
    ''' </summary>
    Private Sub detach_Cities(ByVal entity As City)
        Me.SendPropertyChanging()
        entity.State = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern as the City handlers, applied to the Employers set.
    ''' </summary>
    Private Sub attach_Employers(ByVal entity As Employer)
        Me.SendPropertyChanging()
        entity.State = Me
    End Sub

    Private Sub detach_Employers(ByVal entity As Employer)
        Me.SendPropertyChanging()
        entity.State = Nothing
    End Sub
End Class
