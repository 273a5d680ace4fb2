Imports System.Data.Linq.Mapping

<Table(Name:="dbo.ErrTable")> _
Public Class ErrTable

    Private _ID As Integer
    
    Private _Description As String

    <Column(Storage:="_ID", DbType:="Int NOT NULL")> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Column(Storage:="_Description", DbType:="VarChar(300) NOT NULL", CanBeNull:=False)> _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Description, value) = False) Then
                Me._Description = value
            End If
        End Set
    End Property
End Class
