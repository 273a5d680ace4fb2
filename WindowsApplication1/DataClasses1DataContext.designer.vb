Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="GALNEVEX")> _
Public Class DataClasses1DataContext
    Inherits System.Data.Linq.DataContext
    
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource()
    
    Public Sub New()
        MyBase.New(My.MySettings.Default.GALNEVEXConnectionString1, mappingSource)
    End Sub
    
    Public ReadOnly Property Cities() As System.Data.Linq.Table(Of City)
        Get
            Return Me.GetTable(Of City)
        End Get
    End Property
    
    Public ReadOnly Property States() As System.Data.Linq.Table(Of State)
        Get
            Return Me.GetTable(Of State)
        End Get
    End Property
    
    Public ReadOnly Property ZippCodes() As System.Data.Linq.Table(Of ZippCode)
        Get
            Return Me.GetTable(Of ZippCode)
        End Get
    End Property
    
    Public ReadOnly Property Employes() As System.Data.Linq.Table(Of Employe)
        Get
            Return Me.GetTable(Of Employe)
        End Get
    End Property
    
    Public ReadOnly Property Employers() As System.Data.Linq.Table(Of Employer)
        Get
            Return Me.GetTable(Of Employer)
        End Get
    End Property
    
    Public ReadOnly Property InsuranceCompanies() As System.Data.Linq.Table(Of InsuranceCompany)
        Get
            Return Me.GetTable(Of InsuranceCompany)
        End Get
    End Property
End Class
