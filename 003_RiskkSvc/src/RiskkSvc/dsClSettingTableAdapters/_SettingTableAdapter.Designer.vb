Namespace RiskkSvc.dsClSettingTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class _SettingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "_Setting"
            tableMapping.ColumnMappings.Add("S_Name", "S_Name")
            tableMapping.ColumnMappings.Add("S_Type", "S_Type")
            tableMapping.ColumnMappings.Add("S_Title", "S_Title")
            tableMapping.ColumnMappings.Add("S_SC_ID", "S_SC_ID")
            tableMapping.ColumnMappings.Add("S_ST_ID", "S_ST_ID")
            tableMapping.ColumnMappings.Add("S_PlaceOrder", "S_PlaceOrder")
            tableMapping.ColumnMappings.Add("S_PutLineAfter", "S_PutLineAfter")
            tableMapping.ColumnMappings.Add("S_CaptionLine", "S_CaptionLine")
            tableMapping.ColumnMappings.Add("S_Value", "S_Value")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [_Setting] WHERE (([S_Name] = @Original_S_Name) AND ([S_Type] = @Orig"& _ 
                "inal_S_Type) AND ([S_Title] = @Original_S_Title) AND ([S_SC_ID] = @Original_S_SC"& _ 
                "_ID) AND ([S_ST_ID] = @Original_S_ST_ID) AND ([S_PlaceOrder] = @Original_S_Place"& _ 
                "Order) AND ([S_PutLineAfter] = @Original_S_PutLineAfter) AND ([S_CaptionLine] = "& _ 
                "@Original_S_CaptionLine) AND ([S_Value] = @Original_S_Value))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Title", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_SC_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_SC_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_ST_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_ST_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_PlaceOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_PlaceOrder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_PutLineAfter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_PutLineAfter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_CaptionLine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CaptionLine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_Value", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Value", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [_Setting] ([S_Name], [S_Type], [S_Title], [S_SC_ID], [S_ST_ID], [S_P"& _ 
                "laceOrder], [S_PutLineAfter], [S_CaptionLine], [S_Value]) VALUES (@S_Name, @S_Ty"& _ 
                "pe, @S_Title, @S_SC_ID, @S_ST_ID, @S_PlaceOrder, @S_PutLineAfter, @S_CaptionLine"& _ 
                ", @S_Value);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT S_Name, S"& _ 
                "_Type, S_Title, S_SC_ID, S_ST_ID, S_PlaceOrder, S_PutLineAfter, S_CaptionLine, S"& _ 
                "_Value FROM _Setting WHERE (S_Name = @S_Name)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_SC_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_SC_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_ST_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_ST_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_PlaceOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_PlaceOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_PutLineAfter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_PutLineAfter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_CaptionLine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CaptionLine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Value", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Value", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [_Setting] SET [S_Name] = @S_Name, [S_Type] = @S_Type, [S_Title] = @S_Titl"& _ 
                "e, [S_SC_ID] = @S_SC_ID, [S_ST_ID] = @S_ST_ID, [S_PlaceOrder] = @S_PlaceOrder, ["& _ 
                "S_PutLineAfter] = @S_PutLineAfter, [S_CaptionLine] = @S_CaptionLine, [S_Value] = "& _ 
                "@S_Value WHERE (([S_Name] = @Original_S_Name) AND ([S_Type] = @Original_S_Type)"& _ 
                " AND ([S_Title] = @Original_S_Title) AND ([S_SC_ID] = @Original_S_SC_ID) AND ([S"& _ 
                "_ST_ID] = @Original_S_ST_ID) AND ([S_PlaceOrder] = @Original_S_PlaceOrder) AND ("& _ 
                "[S_PutLineAfter] = @Original_S_PutLineAfter) AND ([S_CaptionLine] = @Original_S_"& _ 
                "CaptionLine) AND ([S_Value] = @Original_S_Value));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT S_Name, S_"& _ 
                "Type, S_Title, S_SC_ID, S_ST_ID, S_PlaceOrder, S_PutLineAfter, S_CaptionLine, S_"& _ 
                "Value FROM _Setting WHERE (S_Name = @S_Name)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_SC_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_SC_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_ST_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_ST_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_PlaceOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_PlaceOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_PutLineAfter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_PutLineAfter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_CaptionLine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CaptionLine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Value", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Value", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Title", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_SC_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_SC_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_ST_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_ST_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_PlaceOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_PlaceOrder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_PutLineAfter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_PutLineAfter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_CaptionLine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CaptionLine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_Value", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Value", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        _Setting.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         "& _ 
                "   _Setting"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        S_Name, S_Type, S_Title, S_SC_ID, S_ST_ID, S_PlaceOrder, S_PutLine"& _ 
                "After, S_CaptionLine, S_Value"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            _Setti"& _ 
                "ng WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (S_Name = @S_Na"& _ 
                "me)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Name", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        S_Name, S_Type, S_Title, S_SC_ID, S_ST_ID, S_PlaceOrder, S_PutLine"& _ 
                "After, S_CaptionLine, S_Value"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            _Setti"& _ 
                "ng"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (S_Type = @SType)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY "& _ 
                "S_SC_ID, S_PlaceOrder"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SType", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "S_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsClSetting._SettingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsClSetting._SettingDataTable = New dsClSetting._SettingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySettingName(ByVal S_Name As String) As dsClSetting._SettingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (S_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Name")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(S_Name,String)
            End If
            Dim dataTable As dsClSetting._SettingDataTable = New dsClSetting._SettingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByType(ByVal SType As String) As dsClSetting._SettingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (SType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SType")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SType,String)
            End If
            Dim dataTable As dsClSetting._SettingDataTable = New dsClSetting._SettingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsClSetting._SettingDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsClSetting) As Integer
            Return Me.Adapter.Update(dataSet, "_Setting")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_S_Name As String, ByVal Original_S_Type As String, ByVal Original_S_Title As String, ByVal Original_S_SC_ID As Integer, ByVal Original_S_ST_ID As Integer, ByVal Original_S_PlaceOrder As Integer, ByVal Original_S_PutLineAfter As Integer, ByVal Original_S_CaptionLine As String, ByVal Original_S_Value As String) As Integer
            If (Original_S_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_S_Name,String)
            End If
            If (Original_S_Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_Type")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_S_Type,String)
            End If
            If (Original_S_Title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_Title")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_S_Title,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_S_SC_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_S_ST_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_S_PlaceOrder,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_S_PutLineAfter,Integer)
            If (Original_S_CaptionLine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_CaptionLine")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_S_CaptionLine,String)
            End If
            If (Original_S_Value Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_Value")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_S_Value,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal S_Name As String, ByVal S_Type As String, ByVal S_Title As String, ByVal S_SC_ID As Integer, ByVal S_ST_ID As Integer, ByVal S_PlaceOrder As Integer, ByVal S_PutLineAfter As Integer, ByVal S_CaptionLine As String, ByVal S_Value As String) As Integer
            If (S_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Name")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(S_Name,String)
            End If
            If (S_Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Type")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(S_Type,String)
            End If
            If (S_Title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Title")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(S_Title,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(S_SC_ID,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(S_ST_ID,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(S_PlaceOrder,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(S_PutLineAfter,Integer)
            If (S_CaptionLine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_CaptionLine")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(S_CaptionLine,String)
            End If
            If (S_Value Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Value")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(S_Value,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal S_Name As String, ByVal S_Type As String, ByVal S_Title As String, ByVal S_SC_ID As Integer, ByVal S_ST_ID As Integer, ByVal S_PlaceOrder As Integer, ByVal S_PutLineAfter As Integer, ByVal S_CaptionLine As String, ByVal S_Value As String, ByVal Original_S_Name As String, ByVal Original_S_Type As String, ByVal Original_S_Title As String, ByVal Original_S_SC_ID As Integer, ByVal Original_S_ST_ID As Integer, ByVal Original_S_PlaceOrder As Integer, ByVal Original_S_PutLineAfter As Integer, ByVal Original_S_CaptionLine As String, ByVal Original_S_Value As String) As Integer
            If (S_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(S_Name,String)
            End If
            If (S_Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Type")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(S_Type,String)
            End If
            If (S_Title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Title")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(S_Title,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(S_SC_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(S_ST_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(S_PlaceOrder,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(S_PutLineAfter,Integer)
            If (S_CaptionLine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_CaptionLine")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(S_CaptionLine,String)
            End If
            If (S_Value Is Nothing) Then
                Throw New Global.System.ArgumentNullException("S_Value")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(S_Value,String)
            End If
            If (Original_S_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_S_Name,String)
            End If
            If (Original_S_Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_Type")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_S_Type,String)
            End If
            If (Original_S_Title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_Title")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_S_Title,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_S_SC_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_S_ST_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_S_PlaceOrder,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_S_PutLineAfter,Integer)
            If (Original_S_CaptionLine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_CaptionLine")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_S_CaptionLine,String)
            End If
            If (Original_S_Value Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_S_Value")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_S_Value,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal S_Type As String, ByVal S_Title As String, ByVal S_SC_ID As Integer, ByVal S_ST_ID As Integer, ByVal S_PlaceOrder As Integer, ByVal S_PutLineAfter As Integer, ByVal S_CaptionLine As String, ByVal S_Value As String, ByVal Original_S_Name As String, ByVal Original_S_Type As String, ByVal Original_S_Title As String, ByVal Original_S_SC_ID As Integer, ByVal Original_S_ST_ID As Integer, ByVal Original_S_PlaceOrder As Integer, ByVal Original_S_PutLineAfter As Integer, ByVal Original_S_CaptionLine As String, ByVal Original_S_Value As String) As Integer
            Return Me.Update(Original_S_Name, S_Type, S_Title, S_SC_ID, S_ST_ID, S_PlaceOrder, S_PutLineAfter, S_CaptionLine, S_Value, Original_S_Name, Original_S_Type, Original_S_Title, Original_S_SC_ID, Original_S_ST_ID, Original_S_PlaceOrder, Original_S_PutLineAfter, Original_S_CaptionLine, Original_S_Value)
        End Function
    End Class
    
End Namespace
