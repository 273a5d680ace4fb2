' Maps rows of dbo.ZippCodes to ZippCode objects for LINQ to SQL: a primary key, a nullable
' integer code and the Cities that refer to it through ID_ZippCode_TCity. Each setter compares
' against the current value and, only on a change, raises PropertyChanging before the write and
' PropertyChanged after it. The Cities EntitySet is built in the constructor with attach and
' detach callbacks, so adding or removing a City through it sets or clears that City's ZippCode
' reference.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.ZippCodes")> _
Public Class ZippCode
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _ID_ZippCode As Integer

    Private _ZippCode As System.Nullable(Of Integer)

    Private _Cities As System.Data.Linq.EntitySet(Of City)

    Public Sub New()
        MyBase.New()
        _Cities = New System.Data.Linq.EntitySet(Of City)(AddressOf Me.attach_Cities, AddressOf Me.detach_Cities)
    End Sub

    <Column(Storage:="_ID_ZippCode", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property ID_ZippCode() As Integer
        Get
            Return Me._ID_ZippCode
        End Get
        Set(ByVal value As Integer)
            ' No EntityRef on this class depends on this key, so unlike State.ID_State the setter
            ' has no foreign-key check before writing.
            If ((Me._ID_ZippCode = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID_ZippCode = value
                Me.SendPropertyChanged("ID_ZippCode")
            End If
        End Set
    End Property

    <Column(Name:="ZippCode", Storage:="_ZippCode", DbType:="Int")> _
    Public Property ZippCode1() As System.Nullable(Of Integer)
        Get
            Return Me._ZippCode
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty against a set value as
            ' different, so 5 to Nothing raises both events while Nothing to Nothing raises none.
            If (Me._ZippCode.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ZippCode = value
                ' The notification names the ZippCode column, not the ZippCode1 property.
                Me.SendPropertyChanged("ZippCode")
            End If
        End Set
    End Property

    <Association(Name:="ZippCode_City", Storage:="_Cities", OtherKey:="ID_ZippCode_TCity")> _
    Public Property Cities() As System.Data.Linq.EntitySet(Of City)
        Get
            Return Me._Cities
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of City))
            ' Assign fills the existing set, keeping its attach and detach callbacks.
            Me._Cities.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' All PropertyChanging handlers share one static args instance that names no property.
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

    Private Sub attach_Cities(ByVal entity As City)
        ' Raised before the City is linked because adding to Cities changes this ZippCode;
        ' detach_Cities mirrors it by clearing the City's reference.
        Me.SendPropertyChanging()
        entity.ZippCode = Me
    End Sub

    Private Sub detach_Cities(ByVal entity As City)
        Me.SendPropertyChanging()
        entity.ZippCode = Nothing
    End Sub
End Class
