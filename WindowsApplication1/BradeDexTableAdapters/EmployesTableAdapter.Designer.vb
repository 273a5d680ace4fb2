Namespace BradeDexTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class EmployesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Employes"
            tableMapping.ColumnMappings.Add("ID_Employe", "ID_Employe")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("Titular", "Titular")
            tableMapping.ColumnMappings.Add("DateOfBirth", "DateOfBirth")
            tableMapping.ColumnMappings.Add("PIN", "PIN")
            tableMapping.ColumnMappings.Add("Streat", "Streat")
            tableMapping.ColumnMappings.Add("HouseNo", "HouseNo")
            tableMapping.ColumnMappings.Add("UID_CityTEmployes", "UID_CityTEmployes")
            tableMapping.ColumnMappings.Add("ID_SexTEmployes", "ID_SexTEmployes")
            tableMapping.ColumnMappings.Add("Surname", "Surname")
            tableMapping.ColumnMappings.Add("ID_MaritalStatusTEmployes", "ID_MaritalStatusTEmployes")
            tableMapping.ColumnMappings.Add("UID_CityBirthPlaceTEmployes", "UID_CityBirthPlaceTEmployes")
            tableMapping.ColumnMappings.Add("ChildrenCount", "ChildrenCount")
            tableMapping.ColumnMappings.Add("Citizenship", "Citizenship")
            tableMapping.ColumnMappings.Add("OtherLastName", "OtherLastName")
            tableMapping.ColumnMappings.Add("Street2", "Street2")
            tableMapping.ColumnMappings.Add("HouseNo2", "HouseNo2")
            tableMapping.ColumnMappings.Add("UID_City2TEmployes", "UID_City2TEmployes")
            tableMapping.ColumnMappings.Add("ID_IncomeTypeTEmployes", "ID_IncomeTypeTEmployes")
            tableMapping.ColumnMappings.Add("StartDateIncome", "StartDateIncome")
            tableMapping.ColumnMappings.Add("ID_InsuranceCompanyTEmployes", "ID_InsuranceCompanyTEmployes")
            tableMapping.ColumnMappings.Add("InsurenceNo", "InsurenceNo")
            tableMapping.ColumnMappings.Add("ID_State", "ID_State")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Employes] WHERE (([ID_Employe] = @Original_ID_Employe) AND ([LastNa"& _ 
                "me] = @Original_LastName) AND ([FirstName] = @Original_FirstName) AND ((@IsNull_T"& _ 
                "itular = 1 AND [Titular] IS NULL) OR ([Titular] = @Original_Titular)) AND ([Date"& _ 
                "OfBirth] = @Original_DateOfBirth) AND ([PIN] = @Original_PIN) AND ([Streat] = @O"& _ 
                "riginal_Streat) AND ([HouseNo] = @Original_HouseNo) AND ([UID_CityTEmployes] = @O"& _ 
                "riginal_UID_CityTEmployes) AND ([ID_SexTEmployes] = @Original_ID_SexTEmployes) AN"& _ 
                "D ((@IsNull_Surname = 1 AND [Surname] IS NULL) OR ([Surname] = @Original_Surname"& _ 
                ")) AND ([ID_MaritalStatusTEmployes] = @Original_ID_MaritalStatusTEmployes) AND (["& _ 
                "UID_CityBirthPlaceTEmployes] = @Original_UID_CityBirthPlaceTEmployes) AND ((@IsNu"& _ 
                "ll_ChildrenCount = 1 AND [ChildrenCount] IS NULL) OR ([ChildrenCount] = @Origina"& _ 
                "l_ChildrenCount)) AND ([Citizenship] = @Original_Citizenship) AND ((@IsNull_Othe"& _ 
                "rLastName = 1 AND [OtherLastName] IS NULL) OR ([OtherLastName] = @Original_Other"& _ 
                "LastName)) AND ((@IsNull_Street2 = 1 AND [Street2] IS NULL) OR ([Street2] = @Ori"& _ 
                "ginal_Street2)) AND ((@IsNull_HouseNo2 = 1 AND [HouseNo2] IS NULL) OR ([HouseNo2"& _ 
                "] = @Original_HouseNo2)) AND ((@IsNull_UID_City2TEmployes = 1 AND [UID_City2TEmp"& _ 
                "loyes] IS NULL) OR ([UID_City2TEmployes] = @Original_UID_City2TEmployes)) AND (["& _ 
                "ID_IncomeTypeTEmployes] = @Original_ID_IncomeTypeTEmployes) AND ((@IsNull_StartD"& _ 
                "ateIncome = 1 AND [StartDateIncome] IS NULL) OR ([StartDateIncome] = @Original_S"& _ 
                "tartDateIncome)) AND ((@IsNull_ID_InsuranceCompanyTEmployes = 1 AND [ID_Insuranc"& _ 
                "eCompanyTEmployes] IS NULL) OR ([ID_InsuranceCompanyTEmployes] = @Original_ID_In"& _ 
                "suranceCompanyTEmployes)) AND ((@IsNull_InsurenceNo = 1 AND [InsurenceNo] IS NUL"& _ 
                "L) OR ([InsurenceNo] = @Original_InsurenceNo)) AND ([ID_State] = @Original_ID_St"& _ 
                "ate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_Employe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Employe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Titular", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Titular", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateOfBirth", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOfBirth", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PIN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Streat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Streat", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HouseNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID_CityTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_SexTEmployes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_SexTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Surname", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Surname", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Surname", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Surname", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_MaritalStatusTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_MaritalStatusTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID_CityBirthPlaceTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityBirthPlaceTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChildrenCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChildrenCount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChildrenCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChildrenCount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Citizenship", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Citizenship", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OtherLastName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherLastName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OtherLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherLastName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Street2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Street2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_HouseNo2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HouseNo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UID_City2TEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_City2TEmployes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID_City2TEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_City2TEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_IncomeTypeTEmployes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_IncomeTypeTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StartDateIncome", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDateIncome", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartDateIncome", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDateIncome", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ID_InsuranceCompanyTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsuranceCompanyTEmployes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_InsuranceCompanyTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsuranceCompanyTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InsurenceNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsurenceNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InsurenceNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsurenceNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_State", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_State", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Employes] ([ID_Employe], [LastName], [FirstName], [Titular], [DateOf"& _ 
                "Birth], [PIN], [Streat], [HouseNo], [UID_CityTEmployes], [ID_SexTEmployes], [Sur"& _ 
                "name], [ID_MaritalStatusTEmployes], [UID_CityBirthPlaceTEmployes], [ChildrenCoun"& _ 
                "t], [Citizenship], [OtherLastName], [Street2], [HouseNo2], [UID_City2TEmployes],"& _ 
                " [ID_IncomeTypeTEmployes], [StartDateIncome], [ID_InsuranceCompanyTEmployes], [I"& _ 
                "nsurenceNo], [ID_State]) VALUES (@ID_Employe, @LastName, @FirstName, @Titular, @"& _ 
                "DateOfBirth, @PIN, @Streat, @HouseNo, @UID_CityTEmployes, @ID_SexTEmployes, @Sur"& _ 
                "name, @ID_MaritalStatusTEmployes, @UID_CityBirthPlaceTEmployes, @ChildrenCount, "& _ 
                "@Citizenship, @OtherLastName, @Street2, @HouseNo2, @UID_City2TEmployes, @ID_Inco"& _ 
                "meTypeTEmployes, @StartDateIncome, @ID_InsuranceCompanyTEmployes, @InsurenceNo, "& _ 
                "@ID_State);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID_Employe, LastName, FirstName, Titular, DateOfBirth, "& _ 
                "PIN, Streat, HouseNo, UID_CityTEmployes, ID_SexTEmployes, Surname, ID_MaritalSta"& _ 
                "tusTEmployes, UID_CityBirthPlaceTEmployes, ChildrenCount, Citizenship, OtherLastN"& _ 
                "ame, Street2, HouseNo2, UID_City2TEmployes, ID_IncomeTypeTEmployes, StartDateInc"& _ 
                "ome, ID_InsuranceCompanyTEmployes, InsurenceNo, ID_State FROM Employes WHERE (ID"& _ 
                "_Employe = @ID_Employe) AND (PIN = @PIN)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_Employe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Employe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOfBirth", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOfBirth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PIN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Streat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Streat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID_CityTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_SexTEmployes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_SexTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Surname", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Surname", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_MaritalStatusTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_MaritalStatusTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID_CityBirthPlaceTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityBirthPlaceTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChildrenCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChildrenCount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Citizenship", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Citizenship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherLastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Street2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseNo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID_City2TEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_City2TEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_IncomeTypeTEmployes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_IncomeTypeTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDateIncome", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDateIncome", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_InsuranceCompanyTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsuranceCompanyTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsurenceNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsurenceNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_State", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Employes] SET [ID_Employe] = @ID_Employe, [LastName] = @LastName, [FirstN"& _ 
                "ame] = @FirstName, [Titular] = @Titular, [DateOfBirth] = @DateOfBirth, [PIN] = @"& _ 
                "PIN, [Streat] = @Streat, [HouseNo] = @HouseNo, [UID_CityTEmployes] = @UID_CityTE"& _ 
                "mployes, [ID_SexTEmployes] = @ID_SexTEmployes, [Surname] = @Surname, [ID_MaritalS"& _ 
                "tatusTEmployes] = @ID_MaritalStatusTEmployes, [UID_CityBirthPlaceTEmployes] = @U"& _ 
                "ID_CityBirthPlaceTEmployes, [ChildrenCount] = @ChildrenCount, [Citizenship] = @C"& _ 
                "itizenship, [OtherLastName] = @OtherLastName, [Street2] = @Street2, [HouseNo2] ="& _ 
                " @HouseNo2, [UID_City2TEmployes] = @UID_City2TEmployes, [ID_IncomeTypeTEmployes]"& _ 
                " = @ID_IncomeTypeTEmployes, [StartDateIncome] = @StartDateIncome, [ID_InsuranceC"& _ 
                "ompanyTEmployes] = @ID_InsuranceCompanyTEmployes, [InsurenceNo] = @InsurenceNo, "& _ 
                "[ID_State] = @ID_State WHERE (([ID_Employe] = @Original_ID_Employe) AND ([LastNa"& _ 
                "me] = @Original_LastName) AND ([FirstName] = @Original_FirstName) AND ((@IsNull_"& _ 
                "Titular = 1 AND [Titular] IS NULL) OR ([Titular] = @Original_Titular)) AND ([Dat"& _ 
                "eOfBirth] = @Original_DateOfBirth) AND ([PIN] = @Original_PIN) AND ([Streat] = @"& _ 
                "Original_Streat) AND ([HouseNo] = @Original_HouseNo) AND ([UID_CityTEmployes] = "& _ 
                "@Original_UID_CityTEmployes) AND ([ID_SexTEmployes] = @Original_ID_SexTEmployes)"& _ 
                " AND ((@IsNull_Surname = 1 AND [Surname] IS NULL) OR ([Surname] = @Original_Surna"& _ 
                "me)) AND ([ID_MaritalStatusTEmployes] = @Original_ID_MaritalStatusTEmployes) AND"& _ 
                " ([UID_CityBirthPlaceTEmployes] = @Original_UID_CityBirthPlaceTEmployes) AND ((@"& _ 
                "IsNull_ChildrenCount = 1 AND [ChildrenCount] IS NULL) OR ([ChildrenCount] = @Ori"& _ 
                "ginal_ChildrenCount)) AND ([Citizenship] = @Original_Citizenship) AND ((@IsNull_"& _ 
                "OtherLastName = 1 AND [OtherLastName] IS NULL) OR ([OtherLastName] = @Original_O"& _ 
                "therLastName)) AND ((@IsNull_Street2 = 1 AND [Street2] IS NULL) OR ([Street2] = "& _ 
                "@Original_Street2)) AND ((@IsNull_HouseNo2 = 1 AND [HouseNo2] IS NULL) OR ([Hous"& _ 
                "eNo2] = @Original_HouseNo2)) AND ((@IsNull_UID_City2TEmployes = 1 AND [UID_City2"& _ 
                "TEmployes] IS NULL) OR ([UID_City2TEmployes] = @Original_UID_City2TEmployes)) AN"& _ 
                "D ([ID_IncomeTypeTEmployes] = @Original_ID_IncomeTypeTEmployes) AND ((@IsNull_St"& _ 
                "artDateIncome = 1 AND [StartDateIncome] IS NULL) OR ([StartDateIncome] = @Origin"& _ 
                "al_StartDateIncome)) AND ((@IsNull_ID_InsuranceCompanyTEmployes = 1 AND [ID_Insu"& _ 
                "ranceCompanyTEmployes] IS NULL) OR ([ID_InsuranceCompanyTEmployes] = @Original_I"& _ 
                "D_InsuranceCompanyTEmployes)) AND ((@IsNull_InsurenceNo = 1 AND [InsurenceNo] IS"& _ 
                " NULL) OR ([InsurenceNo] = @Original_InsurenceNo)) AND ([ID_State] = @Original_I"& _ 
                "D_State));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID_Employe, LastName, FirstName, Titular, DateOfBirth, "& _ 
                "PIN, Streat, HouseNo, UID_CityTEmployes, ID_SexTEmployes, Surname, ID_MaritalSta"& _ 
                "tusTEmployes, UID_CityBirthPlaceTEmployes, ChildrenCount, Citizenship, OtherLastN"& _ 
                "ame, Street2, HouseNo2, UID_City2TEmployes, ID_IncomeTypeTEmployes, StartDateInc"& _ 
                "ome, ID_InsuranceCompanyTEmployes, InsurenceNo, ID_State FROM Employes WHERE (ID"& _ 
                "_Employe = @ID_Employe) AND (PIN = @PIN)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_Employe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Employe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOfBirth", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOfBirth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PIN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Streat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Streat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID_CityTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_SexTEmployes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_SexTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Surname", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Surname", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_MaritalStatusTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_MaritalStatusTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID_CityBirthPlaceTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityBirthPlaceTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChildrenCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChildrenCount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Citizenship", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Citizenship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherLastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Street2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseNo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID_City2TEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_City2TEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_IncomeTypeTEmployes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_IncomeTypeTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDateIncome", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDateIncome", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_InsuranceCompanyTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsuranceCompanyTEmployes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsurenceNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsurenceNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_State", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_Employe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Employe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FirstName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Titular", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Titular", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateOfBirth", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOfBirth", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PIN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Streat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Streat", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HouseNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID_CityTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_SexTEmployes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_SexTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Surname", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Surname", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Surname", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Surname", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_MaritalStatusTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_MaritalStatusTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID_CityBirthPlaceTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityBirthPlaceTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChildrenCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChildrenCount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChildrenCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChildrenCount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Citizenship", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Citizenship", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OtherLastName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherLastName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OtherLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherLastName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Street2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Street2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Street2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_HouseNo2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HouseNo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UID_City2TEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_City2TEmployes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID_City2TEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_City2TEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_IncomeTypeTEmployes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_IncomeTypeTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StartDateIncome", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDateIncome", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartDateIncome", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDateIncome", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ID_InsuranceCompanyTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsuranceCompanyTEmployes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_InsuranceCompanyTEmployes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsuranceCompanyTEmployes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InsurenceNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsurenceNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InsurenceNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsurenceNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_State", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_State", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.WindowsApplication1.My.MySettings.Default.GalneVexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID_Employe, LastName, FirstName, Titular, DateOfBirth, PIN, Streat, HouseNo"& _ 
                ", UID_CityTEmployes, ID_SexTEmployes, Surname, ID_MaritalStatusTEmployes, UID_Ci"& _ 
                "tyBirthPlaceTEmployes, ChildrenCount, Citizenship, OtherLastName, Street2, House"& _ 
                "No2, UID_City2TEmployes, ID_IncomeTypeTEmployes, StartDateIncome, ID_InsuranceCo"& _ 
                "mpanyTEmployes, InsurenceNo, ID_State FROM Employes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BradeDex.EmployesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As BradeDex.EmployesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As BradeDex.EmployesDataTable = New BradeDex.EmployesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BradeDex.EmployesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BradeDex) As Integer
            Return Me.Adapter.Update(dataSet, "Employes")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID_Employe As Integer, ByVal Original_LastName As String, ByVal Original_FirstName As String, ByVal Original_Titular As String, ByVal Original_DateOfBirth As String, ByVal Original_PIN As String, ByVal Original_Streat As String, ByVal Original_HouseNo As String, ByVal Original_UID_CityTEmployes As Integer, ByVal Original_ID_SexTEmployes As String, ByVal Original_Surname As String, ByVal Original_ID_MaritalStatusTEmployes As Integer, ByVal Original_UID_CityBirthPlaceTEmployes As Integer, ByVal Original_ChildrenCount As Global.System.Nullable(Of Integer), ByVal Original_Citizenship As Integer, ByVal Original_OtherLastName As String, ByVal Original_Street2 As String, ByVal Original_HouseNo2 As String, ByVal Original_UID_City2TEmployes As Global.System.Nullable(Of Integer), ByVal Original_ID_IncomeTypeTEmployes As String, ByVal Original_StartDateIncome As String, ByVal Original_ID_InsuranceCompanyTEmployes As Global.System.Nullable(Of Integer), ByVal Original_InsurenceNo As String, ByVal Original_ID_State As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID_Employe,Integer)
            If (Original_LastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LastName")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_LastName,String)
            End If
            If (Original_FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FirstName")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_FirstName,String)
            End If
            If (Original_Titular Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Titular,String)
            End If
            If (Original_DateOfBirth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DateOfBirth")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DateOfBirth,String)
            End If
            If (Original_PIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PIN")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PIN,String)
            End If
            If (Original_Streat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Streat")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Streat,String)
            End If
            If (Original_HouseNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HouseNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_HouseNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_UID_CityTEmployes,Integer)
            If (Original_ID_SexTEmployes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_SexTEmployes")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ID_SexTEmployes,String)
            End If
            If (Original_Surname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Surname,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ID_MaritalStatusTEmployes,Integer)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_UID_CityBirthPlaceTEmployes,Integer)
            If (Original_ChildrenCount.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ChildrenCount.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Citizenship,Integer)
            If (Original_OtherLastName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_OtherLastName,String)
            End If
            If (Original_Street2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Street2,String)
            End If
            If (Original_HouseNo2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_HouseNo2,String)
            End If
            If (Original_UID_City2TEmployes.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_UID_City2TEmployes.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_IncomeTypeTEmployes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_IncomeTypeTEmployes")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_ID_IncomeTypeTEmployes,String)
            End If
            If (Original_StartDateIncome Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_StartDateIncome,String)
            End If
            If (Original_ID_InsuranceCompanyTEmployes.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_ID_InsuranceCompanyTEmployes.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_InsurenceNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_InsurenceNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_ID_State,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID_Employe As Integer, ByVal LastName As String, ByVal FirstName As String, ByVal Titular As String, ByVal DateOfBirth As String, ByVal PIN As String, ByVal Streat As String, ByVal HouseNo As String, ByVal UID_CityTEmployes As Integer, ByVal ID_SexTEmployes As String, ByVal Surname As String, ByVal ID_MaritalStatusTEmployes As Integer, ByVal UID_CityBirthPlaceTEmployes As Integer, ByVal ChildrenCount As Global.System.Nullable(Of Integer), ByVal Citizenship As Integer, ByVal OtherLastName As String, ByVal Street2 As String, ByVal HouseNo2 As String, ByVal UID_City2TEmployes As Global.System.Nullable(Of Integer), ByVal ID_IncomeTypeTEmployes As String, ByVal StartDateIncome As String, ByVal ID_InsuranceCompanyTEmployes As Global.System.Nullable(Of Integer), ByVal InsurenceNo As String, ByVal ID_State As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID_Employe,Integer)
            If (LastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LastName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LastName,String)
            End If
            If (FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FirstName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(FirstName,String)
            End If
            If (Titular Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Titular,String)
            End If
            If (DateOfBirth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DateOfBirth")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DateOfBirth,String)
            End If
            If (PIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PIN")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PIN,String)
            End If
            If (Streat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Streat")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Streat,String)
            End If
            If (HouseNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HouseNo")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(HouseNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(UID_CityTEmployes,Integer)
            If (ID_SexTEmployes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_SexTEmployes")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ID_SexTEmployes,String)
            End If
            If (Surname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Surname,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(ID_MaritalStatusTEmployes,Integer)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(UID_CityBirthPlaceTEmployes,Integer)
            If (ChildrenCount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ChildrenCount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Citizenship,Integer)
            If (OtherLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(OtherLastName,String)
            End If
            If (Street2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Street2,String)
            End If
            If (HouseNo2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(HouseNo2,String)
            End If
            If (UID_City2TEmployes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(UID_City2TEmployes.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ID_IncomeTypeTEmployes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_IncomeTypeTEmployes")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ID_IncomeTypeTEmployes,String)
            End If
            If (StartDateIncome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(StartDateIncome,String)
            End If
            If (ID_InsuranceCompanyTEmployes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ID_InsuranceCompanyTEmployes.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (InsurenceNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(InsurenceNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(ID_State,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID_Employe As Integer, ByVal LastName As String, ByVal FirstName As String, ByVal Titular As String, ByVal DateOfBirth As String, ByVal PIN As String, ByVal Streat As String, ByVal HouseNo As String, ByVal UID_CityTEmployes As Integer, ByVal ID_SexTEmployes As String, ByVal Surname As String, ByVal ID_MaritalStatusTEmployes As Integer, ByVal UID_CityBirthPlaceTEmployes As Integer, ByVal ChildrenCount As Global.System.Nullable(Of Integer), ByVal Citizenship As Integer, ByVal OtherLastName As String, ByVal Street2 As String, ByVal HouseNo2 As String, ByVal UID_City2TEmployes As Global.System.Nullable(Of Integer), ByVal ID_IncomeTypeTEmployes As String, ByVal StartDateIncome As String, ByVal ID_InsuranceCompanyTEmployes As Global.System.Nullable(Of Integer), ByVal InsurenceNo As String, ByVal ID_State As Integer, ByVal Original_ID_Employe As Integer, ByVal Original_LastName As String, ByVal Original_FirstName As String, ByVal Original_Titular As String, ByVal Original_DateOfBirth As String, ByVal Original_PIN As String, ByVal Original_Streat As String, ByVal Original_HouseNo As String, ByVal Original_UID_CityTEmployes As Integer, ByVal Original_ID_SexTEmployes As String, ByVal Original_Surname As String, ByVal Original_ID_MaritalStatusTEmployes As Integer, ByVal Original_UID_CityBirthPlaceTEmployes As Integer, ByVal Original_ChildrenCount As Global.System.Nullable(Of Integer), ByVal Original_Citizenship As Integer, ByVal Original_OtherLastName As String, ByVal Original_Street2 As String, ByVal Original_HouseNo2 As String, ByVal Original_UID_City2TEmployes As Global.System.Nullable(Of Integer), ByVal Original_ID_IncomeTypeTEmployes As String, ByVal Original_StartDateIncome As String, ByVal Original_ID_InsuranceCompanyTEmployes As Global.System.Nullable(Of Integer), ByVal Original_InsurenceNo As String, ByVal Original_ID_State As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID_Employe,Integer)
            If (LastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LastName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LastName,String)
            End If
            If (FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FirstName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(FirstName,String)
            End If
            If (Titular Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Titular,String)
            End If
            If (DateOfBirth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DateOfBirth")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DateOfBirth,String)
            End If
            If (PIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PIN")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PIN,String)
            End If
            If (Streat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Streat")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Streat,String)
            End If
            If (HouseNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HouseNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(HouseNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(UID_CityTEmployes,Integer)
            If (ID_SexTEmployes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_SexTEmployes")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ID_SexTEmployes,String)
            End If
            If (Surname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Surname,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ID_MaritalStatusTEmployes,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(UID_CityBirthPlaceTEmployes,Integer)
            If (ChildrenCount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ChildrenCount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Citizenship,Integer)
            If (OtherLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(OtherLastName,String)
            End If
            If (Street2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Street2,String)
            End If
            If (HouseNo2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(HouseNo2,String)
            End If
            If (UID_City2TEmployes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(UID_City2TEmployes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ID_IncomeTypeTEmployes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_IncomeTypeTEmployes")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ID_IncomeTypeTEmployes,String)
            End If
            If (StartDateIncome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(StartDateIncome,String)
            End If
            If (ID_InsuranceCompanyTEmployes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ID_InsuranceCompanyTEmployes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (InsurenceNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(InsurenceNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ID_State,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_ID_Employe,Integer)
            If (Original_LastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LastName")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_LastName,String)
            End If
            If (Original_FirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FirstName")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_FirstName,String)
            End If
            If (Original_Titular Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Titular,String)
            End If
            If (Original_DateOfBirth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DateOfBirth")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_DateOfBirth,String)
            End If
            If (Original_PIN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PIN")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_PIN,String)
            End If
            If (Original_Streat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Streat")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Streat,String)
            End If
            If (Original_HouseNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HouseNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_HouseNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_UID_CityTEmployes,Integer)
            If (Original_ID_SexTEmployes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_SexTEmployes")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_ID_SexTEmployes,String)
            End If
            If (Original_Surname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Surname,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_ID_MaritalStatusTEmployes,Integer)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_UID_CityBirthPlaceTEmployes,Integer)
            If (Original_ChildrenCount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_ChildrenCount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Citizenship,Integer)
            If (Original_OtherLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_OtherLastName,String)
            End If
            If (Original_Street2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Street2,String)
            End If
            If (Original_HouseNo2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_HouseNo2,String)
            End If
            If (Original_UID_City2TEmployes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_UID_City2TEmployes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_IncomeTypeTEmployes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_IncomeTypeTEmployes")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_ID_IncomeTypeTEmployes,String)
            End If
            If (Original_StartDateIncome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_StartDateIncome,String)
            End If
            If (Original_ID_InsuranceCompanyTEmployes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_ID_InsuranceCompanyTEmployes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_InsurenceNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_InsurenceNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_ID_State,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal LastName As String, ByVal FirstName As String, ByVal Titular As String, ByVal DateOfBirth As String, ByVal PIN As String, ByVal Streat As String, ByVal HouseNo As String, ByVal UID_CityTEmployes As Integer, ByVal ID_SexTEmployes As String, ByVal Surname As String, ByVal ID_MaritalStatusTEmployes As Integer, ByVal UID_CityBirthPlaceTEmployes As Integer, ByVal ChildrenCount As Global.System.Nullable(Of Integer), ByVal Citizenship As Integer, ByVal OtherLastName As String, ByVal Street2 As String, ByVal HouseNo2 As String, ByVal UID_City2TEmployes As Global.System.Nullable(Of Integer), ByVal ID_IncomeTypeTEmployes As String, ByVal StartDateIncome As String, ByVal ID_InsuranceCompanyTEmployes As Global.System.Nullable(Of Integer), ByVal InsurenceNo As String, ByVal ID_State As Integer, ByVal Original_ID_Employe As Integer, ByVal Original_LastName As String, ByVal Original_FirstName As String, ByVal Original_Titular As String, ByVal Original_DateOfBirth As String, ByVal Original_PIN As String, ByVal Original_Streat As String, ByVal Original_HouseNo As String, ByVal Original_UID_CityTEmployes As Integer, ByVal Original_ID_SexTEmployes As String, ByVal Original_Surname As String, ByVal Original_ID_MaritalStatusTEmployes As Integer, ByVal Original_UID_CityBirthPlaceTEmployes As Integer, ByVal Original_ChildrenCount As Global.System.Nullable(Of Integer), ByVal Original_Citizenship As Integer, ByVal Original_OtherLastName As String, ByVal Original_Street2 As String, ByVal Original_HouseNo2 As String, ByVal Original_UID_City2TEmployes As Global.System.Nullable(Of Integer), ByVal Original_ID_IncomeTypeTEmployes As String, ByVal Original_StartDateIncome As String, ByVal Original_ID_InsuranceCompanyTEmployes As Global.System.Nullable(Of Integer), ByVal Original_InsurenceNo As String, ByVal Original_ID_State As Integer) As Integer
            Return Me.Update(Original_ID_Employe, LastName, FirstName, Titular, DateOfBirth, PIN, Streat, HouseNo, UID_CityTEmployes, ID_SexTEmployes, Surname, ID_MaritalStatusTEmployes, UID_CityBirthPlaceTEmployes, ChildrenCount, Citizenship, OtherLastName, Street2, HouseNo2, UID_City2TEmployes, ID_IncomeTypeTEmployes, StartDateIncome, ID_InsuranceCompanyTEmployes, InsurenceNo, ID_State, Original_ID_Employe, Original_LastName, Original_FirstName, Original_Titular, Original_DateOfBirth, Original_PIN, Original_Streat, Original_HouseNo, Original_UID_CityTEmployes, Original_ID_SexTEmployes, Original_Surname, Original_ID_MaritalStatusTEmployes, Original_UID_CityBirthPlaceTEmployes, Original_ChildrenCount, Original_Citizenship, Original_OtherLastName, Original_Street2, Original_HouseNo2, Original_UID_City2TEmployes, Original_ID_IncomeTypeTEmployes, Original_StartDateIncome, Original_ID_InsuranceCompanyTEmployes, Original_InsurenceNo, Original_ID_State)
        End Function
    End Class
    
End Namespace
