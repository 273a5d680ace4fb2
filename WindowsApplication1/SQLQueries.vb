''' <summary>
''' The LINQ to SQL queries that the forms run. Each one takes the form's data context, so the
''' rows it returns are tracked by that context.
''' </summary>
Public Class SQLQueries

    ''' <summary>The highest ID_State; a new state gets the next number.</summary>
    Public Shared Function ID_StateMaxTStates(ByVal db As DataClasses1DataContext) As Integer
        Return (From s In db.States Select CType(s.ID_State, Integer?)).Max().GetValueOrDefault()
    End Function

    ''' <summary>The UID of the city entry "Jiné", which opens Add_city.</summary>
    Public Shared Function SelectCityUID_jine(ByVal db As DataClasses1DataContext) As IQueryable(Of Integer)
        Return From c In db.Cities Where c.City = "Jiné" Select c.UID
    End Function

    ''' <summary>The ID of the state entry "Jiné", which opens Add_state.</summary>
    Public Shared Function SelectStatesUID_jine(ByVal db As DataClasses1DataContext) As IQueryable(Of Integer)
        Return From s In db.States Where s.State1 = "Jiné" Select s.ID_State
    End Function

    ''' <summary>The ID of the Czech Republic (state code CZ).</summary>
    Public Shared Function SelectID_StateCR(ByVal db As DataClasses1DataContext) As IQueryable(Of Integer)
        Return From s In db.States Where s.code_state = "CZ" Select s.ID_State
    End Function

    ''' <summary>How many cities of that name, postal code and state are stored; 0 for a new city.</summary>
    Public Shared Function SelectCityWhereIDCity(ByVal db As DataClasses1DataContext, ByVal zippCode As Integer?, ByVal city As String, ByVal idState As Integer?) As Integer
        Return (From c In db.Cities Where c.City = city AndAlso c.ZippCode.ZippCode1 = zippCode AndAlso c.ID_State_TCity = idState).Count()
    End Function

    ''' <summary>The postal code stored under ID_ZippCode.</summary>
    Public Shared Function SelectZippCode(ByVal db As DataClasses1DataContext, ByVal idZippCode As Integer) As IQueryable(Of Integer?)
        Return From z In db.ZippCodes Where z.ID_ZippCode = idZippCode Select z.ZippCode1
    End Function

    ''' <summary>The postal code of the city with that UID.</summary>
    Public Shared Function SelectZippCode2(ByVal db As DataClasses1DataContext, ByVal uidCity As Integer) As IQueryable(Of Integer?)
        Return From c In db.Cities Where c.UID = uidCity Select c.ZippCode.ZippCode1
    End Function

    Public Shared Function SelectEmployeWhereID(ByVal db As DataClasses1DataContext, ByVal id As Integer) As IQueryable(Of Employe)
        Return From e In db.Employes Where e.ID_Employe = id
    End Function

    Public Shared Function SelectEmployerWhereID(ByVal db As DataClasses1DataContext, ByVal id As Integer) As IQueryable(Of Employer)
        Return From e In db.Employers Where e.ID_Employer = id
    End Function

    Public Shared Function SelectInsuranceCompanyWhereID(ByVal db As DataClasses1DataContext, ByVal id As Integer) As IQueryable(Of InsuranceCompany)
        Return From i In db.InsuranceCompanies Where i.ID_InsuranceCompany = id
    End Function

    ''' <summary>The gateway's error number with its description.</summary>
    Public Shared Function SelectErrorWhereID(ByVal db2 As DataClasses2DataContext, ByVal id As Integer) As IQueryable(Of ErrTable)
        Return From er In db2.ErrTables Where er.ID = id
    End Function

    Public Shared Function SelectStateWhereID(ByVal db As DataClasses1DataContext, ByVal id As Integer) As IQueryable(Of State)
        Return From s In db.States Where s.ID_State = id
    End Function

    ''' <summary>The ID of the state with that name, 0 when there is none.</summary>
    Public Shared Function SelectStateWhereState(ByVal db As DataClasses1DataContext, ByVal state As String) As Integer
        Return (From s In db.States Where s.State1 = state Select s.ID_State).FirstOrDefault()
    End Function

    ''' <summary>The highest city UID.</summary>
    Public Shared Function SelectFromCity(ByVal db As DataClasses1DataContext) As Integer
        Return SelectMaxUID_TCity(db)
    End Function

    Public Shared Function SelectFromEmployersMaxID(ByVal db As DataClasses1DataContext) As Integer
        Return (From e In db.Employers Select CType(e.ID_Employer, Integer?)).Max().GetValueOrDefault()
    End Function

    Public Shared Function SelectFromEmployesMaxID(ByVal db As DataClasses1DataContext) As Integer
        Return (From e In db.Employes Select CType(e.ID_Employe, Integer?)).Max().GetValueOrDefault()
    End Function

    Public Shared Function SelectID_ZippCodeMax(ByVal db As DataClasses1DataContext) As Integer
        Return (From z In db.ZippCodes Select CType(z.ID_ZippCode, Integer?)).Max().GetValueOrDefault()
    End Function

    ''' <summary>The highest city UID, which is the city added last.</summary>
    Public Shared Function SelectMaxUID_TCity(ByVal db As DataClasses1DataContext) As Integer
        Return (From c In db.Cities Select CType(c.UID, Integer?)).Max().GetValueOrDefault()
    End Function

    ''' <summary>How many rows hold that postal code; 0 for a new one.</summary>
    Public Shared Function SelectZippCodeWhereZippCodeCount(ByVal db As DataClasses1DataContext, ByVal zippCode As Integer) As Integer
        Return (From z In db.ZippCodes Where z.ZippCode1 = zippCode).Count()
    End Function
End Class
