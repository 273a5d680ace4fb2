Option Strict Off
Option Explicit On

Namespace BradeDexTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class EmployersTableAdapter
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
            tableMapping.DataSetTable = "Employers"
            tableMapping.ColumnMappings.Add("ID_Employer", "ID_Employer")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Streat", "Streat")
            tableMapping.ColumnMappings.Add("HouseNo", "HouseNo")
            tableMapping.ColumnMappings.Add("UID_CityTEmployers", "UID_CityTEmployers")
            tableMapping.ColumnMappings.Add("ID_ActivityTypeTEmployers", "ID_ActivityTypeTEmployers")
            tableMapping.ColumnMappings.Add("ID_StateTEmployers", "ID_StateTEmployers")
            tableMapping.ColumnMappings.Add("AnticipatedGroosIncome", "AnticipatedGroosIncome")
            tableMapping.ColumnMappings.Add("WorkLoad", "WorkLoad")
            tableMapping.ColumnMappings.Add("IdentificationNo", "IdentificationNo")
            tableMapping.ColumnMappings.Add("VariableSymbol", "VariableSymbol")
            tableMapping.ColumnMappings.Add("StartDate", "StartDate")
            tableMapping.ColumnMappings.Add("StopDate", "StopDate")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Employers] WHERE (([ID_Employer] = @Original_ID_Employer) AND ("& _ 
                "[Name] = @Original_Name) AND ([Streat] = @Original_Streat) AND ([HouseNo] = @Ori"& _ 
                "ginal_HouseNo) AND ([UID_CityTEmployers] = @Original_UID_CityTEmployers) AND ([I"& _ 
                "D_ActivityTypeTEmployers] = @Original_ID_ActivityTypeTEmployers) AND ([ID_StateT"& _ 
                "Employers] = @Original_ID_StateTEmployers) AND ([AnticipatedGroosIncome] = @Orig"& _ 
                "inal_AnticipatedGroosIncome) AND ([WorkLoad] = @Original_WorkLoad) AND ([Identifi"& _ 
                "cationNo] = @Original_IdentificationNo) AND ((@IsNull_VariableSymbol = 1 AND [Var"& _ 
                "iableSymbol] IS NULL) OR ([VariableSymbol] = @Original_VariableSymbol)) AND ([Sta"& _ 
                "rtDate] = @Original_StartDate) AND ([StopDate] = @Original_StopDate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_Employer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Employer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Streat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Streat", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HouseNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID_CityTEmployers", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityTEmployers", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_ActivityTypeTEmployers", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_ActivityTypeTEmployers", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_StateTEmployers", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_StateTEmployers", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnticipatedGroosIncome", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnticipatedGroosIncome", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WorkLoad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkLoad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdentificationNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdentificationNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VariableSymbol", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VariableSymbol", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VariableSymbol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VariableSymbol", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StopDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StopDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Employers] ([ID_Employer], [Name], [Streat], [HouseNo], [UID_C"& _ 
                "ityTEmployers], [ID_ActivityTypeTEmployers], [ID_StateTEmployers], [AnticipatedG"& _ 
                "roosIncome], [WorkLoad], [IdentificationNo], [VariableSymbol], [StartDate], [Stop"& _ 
                "Date]) VALUES (@ID_Employer, @Name, @Streat, @HouseNo, @UID_CityTEmployers, @ID_"& _ 
                "ActivityTypeTEmployers, @ID_StateTEmployers, @AnticipatedGroosIncome, @WorkLoad,"& _ 
                " @IdentificationNo, @VariableSymbol, @StartDate, @StopDate);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID_Employer, Name, Streat, HouseNo,"& _ 
                " UID_CityTEmployers, ID_ActivityTypeTEmployers, ID_StateTEmployers, AnticipatedG"& _ 
                "roosIncome, WorkLoad, IdentificationNo, VariableSymbol, StartDate, StopDate FROM "& _ 
                "Employers WHERE (ID_Employer = @ID_Employer) AND (IdentificationNo = @Identifica"& _ 
                "tionNo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_Employer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Employer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Streat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Streat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID_CityTEmployers", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityTEmployers", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_ActivityTypeTEmployers", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_ActivityTypeTEmployers", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_StateTEmployers", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_StateTEmployers", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnticipatedGroosIncome", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnticipatedGroosIncome", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WorkLoad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkLoad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdentificationNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdentificationNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VariableSymbol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VariableSymbol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StopDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StopDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Employers] SET [ID_Employer] = @ID_Employer, [Name] = @Name, [Stre"& _ 
                "at] = @Streat, [HouseNo] = @HouseNo, [UID_CityTEmployers] = @UID_CityTEmployers,"& _ 
                " [ID_ActivityTypeTEmployers] = @ID_ActivityTypeTEmployers, [ID_StateTEmployers] "& _ 
                "= @ID_StateTEmployers, [AnticipatedGroosIncome] = @AnticipatedGroosIncome, [Work"& _ 
                "Load] = @WorkLoad, [IdentificationNo] = @IdentificationNo, [VariableSymbol] = @V"& _ 
                "ariableSymbol, [StartDate] = @StartDate, [StopDate] = @StopDate WHERE (([ID_Empl"& _ 
                "oyer] = @Original_ID_Employer) AND ([Name] = @Original_Name) AND ([Streat] = @Or"& _ 
                "iginal_Streat) AND ([HouseNo] = @Original_HouseNo) AND ([UID_CityTEmployers] = @"& _ 
                "Original_UID_CityTEmployers) AND ([ID_ActivityTypeTEmployers] = @Original_ID_Act"& _ 
                "ivityTypeTEmployers) AND ([ID_StateTEmployers] = @Original_ID_StateTEmployers) A"& _ 
                "ND ([AnticipatedGroosIncome] = @Original_AnticipatedGroosIncome) AND ([WorkLoad]"& _ 
                " = @Original_WorkLoad) AND ([IdentificationNo] = @Original_IdentificationNo) AND "& _ 
                "((@IsNull_VariableSymbol = 1 AND [VariableSymbol] IS NULL) OR ([VariableSymbol] "& _ 
                "= @Original_VariableSymbol)) AND ([StartDate] = @Original_StartDate) AND ([StopD"& _ 
                "ate] = @Original_StopDate));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID_Employer, Name, Streat, HouseNo, UID_CityTEmp"& _ 
                "loyers, ID_ActivityTypeTEmployers, ID_StateTEmployers, AnticipatedGroosIncome, W"& _ 
                "orkLoad, IdentificationNo, VariableSymbol, StartDate, StopDate FROM Employers WH"& _ 
                "ERE (ID_Employer = @ID_Employer) AND (IdentificationNo = @IdentificationNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_Employer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Employer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Streat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Streat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HouseNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID_CityTEmployers", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityTEmployers", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_ActivityTypeTEmployers", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_ActivityTypeTEmployers", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_StateTEmployers", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_StateTEmployers", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnticipatedGroosIncome", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnticipatedGroosIncome", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WorkLoad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkLoad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdentificationNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdentificationNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VariableSymbol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VariableSymbol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StopDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StopDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_Employer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Employer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Streat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Streat", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HouseNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HouseNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID_CityTEmployers", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID_CityTEmployers", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_ActivityTypeTEmployers", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_ActivityTypeTEmployers", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_StateTEmployers", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_StateTEmployers", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnticipatedGroosIncome", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnticipatedGroosIncome", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WorkLoad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WorkLoad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdentificationNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdentificationNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VariableSymbol", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VariableSymbol", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VariableSymbol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VariableSymbol", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StopDate", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StopDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT ID_Employer, Name, Streat, HouseNo, UID_CityTEmployers, ID_ActivityTypeTEmp"& _ 
                "loyers, ID_StateTEmployers, AnticipatedGroosIncome, WorkLoad, IdentificationNo, "& _ 
                "VariableSymbol, StartDate, StopDate FROM dbo.Employers"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BradeDex.EmployersDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As BradeDex.EmployersDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As BradeDex.EmployersDataTable = New BradeDex.EmployersDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BradeDex.EmployersDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BradeDex) As Integer
            Return Me.Adapter.Update(dataSet, "Employers")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_ID_Employer As Integer,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_Streat As String,  _
                    ByVal Original_HouseNo As String,  _
                    ByVal Original_UID_CityTEmployers As Integer,  _
                    ByVal Original_ID_ActivityTypeTEmployers As String,  _
                    ByVal Original_ID_StateTEmployers As Integer,  _
                    ByVal Original_AnticipatedGroosIncome As Integer,  _
                    ByVal Original_WorkLoad As String,  _
                    ByVal Original_IdentificationNo As String,  _
                    ByVal Original_VariableSymbol As String,  _
                    ByVal Original_StartDate As String,  _
                    ByVal Original_StopDate As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID_Employer,Integer)
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Name,String)
            End If
            If (Original_Streat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Streat")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Streat,String)
            End If
            If (Original_HouseNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HouseNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_HouseNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_UID_CityTEmployers,Integer)
            If (Original_ID_ActivityTypeTEmployers Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_ActivityTypeTEmployers")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ID_ActivityTypeTEmployers,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ID_StateTEmployers,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_AnticipatedGroosIncome,Integer)
            If (Original_WorkLoad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WorkLoad")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_WorkLoad,String)
            End If
            If (Original_IdentificationNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdentificationNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_IdentificationNo,String)
            End If
            If (Original_VariableSymbol Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_VariableSymbol,String)
            End If
            If (Original_StartDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StartDate")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_StartDate,String)
            End If
            If (Original_StopDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StopDate")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_StopDate,String)
            End If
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
        Public Overloads Overridable Function Insert( _
                    ByVal ID_Employer As Integer,  _
                    ByVal Name As String,  _
                    ByVal Streat As String,  _
                    ByVal HouseNo As String,  _
                    ByVal UID_CityTEmployers As Integer,  _
                    ByVal ID_ActivityTypeTEmployers As String,  _
                    ByVal ID_StateTEmployers As Integer,  _
                    ByVal AnticipatedGroosIncome As Integer,  _
                    ByVal WorkLoad As String,  _
                    ByVal IdentificationNo As String,  _
                    ByVal VariableSymbol As String,  _
                    ByVal StartDate As String,  _
                    ByVal StopDate As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID_Employer,Integer)
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Name,String)
            End If
            If (Streat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Streat")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Streat,String)
            End If
            If (HouseNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HouseNo")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(HouseNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(UID_CityTEmployers,Integer)
            If (ID_ActivityTypeTEmployers Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_ActivityTypeTEmployers")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ID_ActivityTypeTEmployers,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ID_StateTEmployers,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(AnticipatedGroosIncome,Integer)
            If (WorkLoad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WorkLoad")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(WorkLoad,String)
            End If
            If (IdentificationNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdentificationNo")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IdentificationNo,String)
            End If
            If (VariableSymbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(VariableSymbol,String)
            End If
            If (StartDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StartDate")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(StartDate,String)
            End If
            If (StopDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StopDate")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(StopDate,String)
            End If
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
        Public Overloads Overridable Function Update( _
                    ByVal ID_Employer As Integer,  _
                    ByVal Name As String,  _
                    ByVal Streat As String,  _
                    ByVal HouseNo As String,  _
                    ByVal UID_CityTEmployers As Integer,  _
                    ByVal ID_ActivityTypeTEmployers As String,  _
                    ByVal ID_StateTEmployers As Integer,  _
                    ByVal AnticipatedGroosIncome As Integer,  _
                    ByVal WorkLoad As String,  _
                    ByVal IdentificationNo As String,  _
                    ByVal VariableSymbol As String,  _
                    ByVal StartDate As String,  _
                    ByVal StopDate As String,  _
                    ByVal Original_ID_Employer As Integer,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_Streat As String,  _
                    ByVal Original_HouseNo As String,  _
                    ByVal Original_UID_CityTEmployers As Integer,  _
                    ByVal Original_ID_ActivityTypeTEmployers As String,  _
                    ByVal Original_ID_StateTEmployers As Integer,  _
                    ByVal Original_AnticipatedGroosIncome As Integer,  _
                    ByVal Original_WorkLoad As String,  _
                    ByVal Original_IdentificationNo As String,  _
                    ByVal Original_VariableSymbol As String,  _
                    ByVal Original_StartDate As String,  _
                    ByVal Original_StopDate As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID_Employer,Integer)
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Name,String)
            End If
            If (Streat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Streat")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Streat,String)
            End If
            If (HouseNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HouseNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(HouseNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(UID_CityTEmployers,Integer)
            If (ID_ActivityTypeTEmployers Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_ActivityTypeTEmployers")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ID_ActivityTypeTEmployers,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ID_StateTEmployers,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AnticipatedGroosIncome,Integer)
            If (WorkLoad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WorkLoad")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(WorkLoad,String)
            End If
            If (IdentificationNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdentificationNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IdentificationNo,String)
            End If
            If (VariableSymbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(VariableSymbol,String)
            End If
            If (StartDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StartDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(StartDate,String)
            End If
            If (StopDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StopDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(StopDate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ID_Employer,Integer)
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Name,String)
            End If
            If (Original_Streat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Streat")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Streat,String)
            End If
            If (Original_HouseNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HouseNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_HouseNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_UID_CityTEmployers,Integer)
            If (Original_ID_ActivityTypeTEmployers Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_ActivityTypeTEmployers")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ID_ActivityTypeTEmployers,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ID_StateTEmployers,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_AnticipatedGroosIncome,Integer)
            If (Original_WorkLoad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WorkLoad")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_WorkLoad,String)
            End If
            If (Original_IdentificationNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdentificationNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_IdentificationNo,String)
            End If
            If (Original_VariableSymbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_VariableSymbol,String)
            End If
            If (Original_StartDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StartDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_StartDate,String)
            End If
            If (Original_StopDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StopDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_StopDate,String)
            End If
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
        Public Overloads Overridable Function Update( _
                    ByVal Name As String,  _
                    ByVal Streat As String,  _
                    ByVal HouseNo As String,  _
                    ByVal UID_CityTEmployers As Integer,  _
                    ByVal ID_ActivityTypeTEmployers As String,  _
                    ByVal ID_StateTEmployers As Integer,  _
                    ByVal AnticipatedGroosIncome As Integer,  _
                    ByVal WorkLoad As String,  _
                    ByVal VariableSymbol As String,  _
                    ByVal StartDate As String,  _
                    ByVal StopDate As String,  _
                    ByVal Original_ID_Employer As Integer,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_Streat As String,  _
                    ByVal Original_HouseNo As String,  _
                    ByVal Original_UID_CityTEmployers As Integer,  _
                    ByVal Original_ID_ActivityTypeTEmployers As String,  _
                    ByVal Original_ID_StateTEmployers As Integer,  _
                    ByVal Original_AnticipatedGroosIncome As Integer,  _
                    ByVal Original_WorkLoad As String,  _
                    ByVal Original_IdentificationNo As String,  _
                    ByVal Original_VariableSymbol As String,  _
                    ByVal Original_StartDate As String,  _
                    ByVal Original_StopDate As String) As Integer
            Return Me.Update(Original_ID_Employer, Name, Streat, HouseNo, UID_CityTEmployers, ID_ActivityTypeTEmployers, ID_StateTEmployers, AnticipatedGroosIncome, WorkLoad, Original_IdentificationNo, VariableSymbol, StartDate, StopDate, Original_ID_Employer, Original_Name, Original_Streat, Original_HouseNo, Original_UID_CityTEmployers, Original_ID_ActivityTypeTEmployers, Original_ID_StateTEmployers, Original_AnticipatedGroosIncome, Original_WorkLoad, Original_IdentificationNo, Original_VariableSymbol, Original_StartDate, Original_StopDate)
        End Function
    End Class
    
End Namespace
