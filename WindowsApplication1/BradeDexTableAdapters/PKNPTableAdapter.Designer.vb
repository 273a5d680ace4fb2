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
    Public Class PKNPTableAdapter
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
            tableMapping.DataSetTable = "PKNP"
            tableMapping.ColumnMappings.Add("ID_PKNP", "ID_PKNP")
            tableMapping.ColumnMappings.Add("ID_PKNPTypeTPKNP", "ID_PKNPTypeTPKNP")
            tableMapping.ColumnMappings.Add("AddendaCount", "AddendaCount")
            tableMapping.ColumnMappings.Add("Date", "Date")
            tableMapping.ColumnMappings.Add("ID_EmployerTPKNP", "ID_EmployerTPKNP")
            tableMapping.ColumnMappings.Add("ID_EmployeTPKNP", "ID_EmployeTPKNP")
            tableMapping.ColumnMappings.Add("ID_InsurenceCompanyTPKNP", "ID_InsurenceCompanyTPKNP")
            tableMapping.ColumnMappings.Add("ID_OSSZTPKNP", "ID_OSSZTPKNP")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PKNP] WHERE (([ID_PKNP] = @Original_ID_PKNP) AND ([ID_PKNPType"& _ 
                "TPKNP] = @Original_ID_PKNPTypeTPKNP) AND ([AddendaCount] = @Original_AddendaCoun"& _ 
                "t) AND ([Date] = @Original_Date) AND ([ID_EmployerTPKNP] = @Original_ID_Employer"& _ 
                "TPKNP) AND ([ID_EmployeTPKNP] = @Original_ID_EmployeTPKNP) AND ((@IsNull_ID_Insu"& _ 
                "renceCompanyTPKNP = 1 AND [ID_InsurenceCompanyTPKNP] IS NULL) OR ([ID_InsurenceC"& _ 
                "ompanyTPKNP] = @Original_ID_InsurenceCompanyTPKNP)) AND ([ID_OSSZTPKNP] = @Origi"& _ 
                "nal_ID_OSSZTPKNP))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_PKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_PKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_PKNPTypeTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_PKNPTypeTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AddendaCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddendaCount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Date", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_EmployerTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_EmployerTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_EmployeTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_EmployeTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ID_InsurenceCompanyTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsurenceCompanyTPKNP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_InsurenceCompanyTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsurenceCompanyTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_OSSZTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_OSSZTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PKNP] ([ID_PKNP], [ID_PKNPTypeTPKNP], [AddendaCount], [Date], "& _ 
                "[ID_EmployerTPKNP], [ID_EmployeTPKNP], [ID_InsurenceCompanyTPKNP], [ID_OSSZTPKNP"& _ 
                "]) VALUES (@ID_PKNP, @ID_PKNPTypeTPKNP, @AddendaCount, @Date, @ID_EmployerTPKNP,"& _ 
                " @ID_EmployeTPKNP, @ID_InsurenceCompanyTPKNP, @ID_OSSZTPKNP);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT"& _ 
                " ID_PKNP, ID_PKNPTypeTPKNP, AddendaCount, Date, ID_EmployerTPKNP, ID_EmployeTPKN"& _ 
                "P, ID_InsurenceCompanyTPKNP, ID_OSSZTPKNP FROM PKNP WHERE (ID_PKNP = @ID_PKNP)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_PKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_PKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_PKNPTypeTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_PKNPTypeTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddendaCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddendaCount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_EmployerTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_EmployerTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_EmployeTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_EmployeTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_InsurenceCompanyTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsurenceCompanyTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_OSSZTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_OSSZTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PKNP] SET [ID_PKNP] = @ID_PKNP, [ID_PKNPTypeTPKNP] = @ID_PKNPTypeTP"& _ 
                "KNP, [AddendaCount] = @AddendaCount, [Date] = @Date, [ID_EmployerTPKNP] = @ID_Em"& _ 
                "ployerTPKNP, [ID_EmployeTPKNP] = @ID_EmployeTPKNP, [ID_InsurenceCompanyTPKNP] = @"& _ 
                "ID_InsurenceCompanyTPKNP, [ID_OSSZTPKNP] = @ID_OSSZTPKNP WHERE (([ID_PKNP] = @Or"& _ 
                "iginal_ID_PKNP) AND ([ID_PKNPTypeTPKNP] = @Original_ID_PKNPTypeTPKNP) AND ([Adde"& _ 
                "ndaCount] = @Original_AddendaCount) AND ([Date] = @Original_Date) AND ([ID_Emplo"& _ 
                "yerTPKNP] = @Original_ID_EmployerTPKNP) AND ([ID_EmployeTPKNP] = @Original_ID_Em"& _ 
                "ployeTPKNP) AND ((@IsNull_ID_InsurenceCompanyTPKNP = 1 AND [ID_InsurenceCompanyT"& _ 
                "PKNP] IS NULL) OR ([ID_InsurenceCompanyTPKNP] = @Original_ID_InsurenceCompanyTPK"& _ 
                "NP)) AND ([ID_OSSZTPKNP] = @Original_ID_OSSZTPKNP));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID_PKN"& _ 
                "P, ID_PKNPTypeTPKNP, AddendaCount, Date, ID_EmployerTPKNP, ID_EmployeTPKNP, ID_I"& _ 
                "nsurenceCompanyTPKNP, ID_OSSZTPKNP FROM PKNP WHERE (ID_PKNP = @ID_PKNP)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_PKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_PKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_PKNPTypeTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_PKNPTypeTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddendaCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddendaCount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_EmployerTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_EmployerTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_EmployeTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_EmployeTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_InsurenceCompanyTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsurenceCompanyTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_OSSZTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_OSSZTPKNP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_PKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_PKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_PKNPTypeTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_PKNPTypeTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AddendaCount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddendaCount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Date", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_EmployerTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_EmployerTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_EmployeTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_EmployeTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ID_InsurenceCompanyTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsurenceCompanyTPKNP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_InsurenceCompanyTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_InsurenceCompanyTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_OSSZTPKNP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_OSSZTPKNP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT ID_PKNP, ID_PKNPTypeTPKNP, AddendaCount, Date, ID_EmployerTPKNP, ID_Emplo"& _ 
                "yeTPKNP, ID_InsurenceCompanyTPKNP, ID_OSSZTPKNP FROM dbo.PKNP"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BradeDex.PKNPDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As BradeDex.PKNPDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As BradeDex.PKNPDataTable = New BradeDex.PKNPDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BradeDex.PKNPDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BradeDex) As Integer
            Return Me.Adapter.Update(dataSet, "PKNP")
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
        Public Overloads Overridable Function Delete(ByVal Original_ID_PKNP As Integer, ByVal Original_ID_PKNPTypeTPKNP As Integer, ByVal Original_AddendaCount As Integer, ByVal Original_Date As String, ByVal Original_ID_EmployerTPKNP As Integer, ByVal Original_ID_EmployeTPKNP As Integer, ByVal Original_ID_InsurenceCompanyTPKNP As Global.System.Nullable(Of Integer), ByVal Original_ID_OSSZTPKNP As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID_PKNP,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ID_PKNPTypeTPKNP,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_AddendaCount,Integer)
            If (Original_Date Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Date")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Date,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ID_EmployerTPKNP,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ID_EmployeTPKNP,Integer)
            If (Original_ID_InsurenceCompanyTPKNP.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ID_InsurenceCompanyTPKNP.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ID_OSSZTPKNP,Integer)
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
        Public Overloads Overridable Function Insert(ByVal ID_PKNP As Integer, ByVal ID_PKNPTypeTPKNP As Integer, ByVal AddendaCount As Integer, ByVal _Date As String, ByVal ID_EmployerTPKNP As Integer, ByVal ID_EmployeTPKNP As Integer, ByVal ID_InsurenceCompanyTPKNP As Global.System.Nullable(Of Integer), ByVal ID_OSSZTPKNP As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID_PKNP,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ID_PKNPTypeTPKNP,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(AddendaCount,Integer)
            If (_Date Is Nothing) Then
                Throw New Global.System.ArgumentNullException("_Date")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(_Date,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(ID_EmployerTPKNP,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ID_EmployeTPKNP,Integer)
            If (ID_InsurenceCompanyTPKNP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ID_InsurenceCompanyTPKNP.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ID_OSSZTPKNP,Integer)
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
        Public Overloads Overridable Function Update(ByVal ID_PKNP As Integer, ByVal ID_PKNPTypeTPKNP As Integer, ByVal AddendaCount As Integer, ByVal _Date As String, ByVal ID_EmployerTPKNP As Integer, ByVal ID_EmployeTPKNP As Integer, ByVal ID_InsurenceCompanyTPKNP As Global.System.Nullable(Of Integer), ByVal ID_OSSZTPKNP As Integer, ByVal Original_ID_PKNP As Integer, ByVal Original_ID_PKNPTypeTPKNP As Integer, ByVal Original_AddendaCount As Integer, ByVal Original_Date As String, ByVal Original_ID_EmployerTPKNP As Integer, ByVal Original_ID_EmployeTPKNP As Integer, ByVal Original_ID_InsurenceCompanyTPKNP As Global.System.Nullable(Of Integer), ByVal Original_ID_OSSZTPKNP As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID_PKNP,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ID_PKNPTypeTPKNP,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AddendaCount,Integer)
            If (_Date Is Nothing) Then
                Throw New Global.System.ArgumentNullException("_Date")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(_Date,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ID_EmployerTPKNP,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ID_EmployeTPKNP,Integer)
            If (ID_InsurenceCompanyTPKNP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ID_InsurenceCompanyTPKNP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ID_OSSZTPKNP,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_ID_PKNP,Integer)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ID_PKNPTypeTPKNP,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_AddendaCount,Integer)
            If (Original_Date Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Date")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Date,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ID_EmployerTPKNP,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ID_EmployeTPKNP,Integer)
            If (Original_ID_InsurenceCompanyTPKNP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ID_InsurenceCompanyTPKNP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ID_OSSZTPKNP,Integer)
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
        Public Overloads Overridable Function Update(ByVal ID_PKNPTypeTPKNP As Integer, ByVal AddendaCount As Integer, ByVal _Date As String, ByVal ID_EmployerTPKNP As Integer, ByVal ID_EmployeTPKNP As Integer, ByVal ID_InsurenceCompanyTPKNP As Global.System.Nullable(Of Integer), ByVal ID_OSSZTPKNP As Integer, ByVal Original_ID_PKNP As Integer, ByVal Original_ID_PKNPTypeTPKNP As Integer, ByVal Original_AddendaCount As Integer, ByVal Original_Date As String, ByVal Original_ID_EmployerTPKNP As Integer, ByVal Original_ID_EmployeTPKNP As Integer, ByVal Original_ID_InsurenceCompanyTPKNP As Global.System.Nullable(Of Integer), ByVal Original_ID_OSSZTPKNP As Integer) As Integer
            Return Me.Update(Original_ID_PKNP, ID_PKNPTypeTPKNP, AddendaCount, _Date, ID_EmployerTPKNP, ID_EmployeTPKNP, ID_InsurenceCompanyTPKNP, ID_OSSZTPKNP, Original_ID_PKNP, Original_ID_PKNPTypeTPKNP, Original_AddendaCount, Original_Date, Original_ID_EmployerTPKNP, Original_ID_EmployeTPKNP, Original_ID_InsurenceCompanyTPKNP, Original_ID_OSSZTPKNP)
        End Function
    End Class
    
End Namespace
