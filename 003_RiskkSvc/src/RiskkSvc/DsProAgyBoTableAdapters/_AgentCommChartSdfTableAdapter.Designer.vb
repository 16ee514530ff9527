Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProAgyBoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class _AgentCommChartSdfTableAdapter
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
            tableMapping.DataSetTable = "_AgentCommChartSdf"
            tableMapping.ColumnMappings.Add("EffectiveDate", "EffectiveDate")
            tableMapping.ColumnMappings.Add("qAgentComCategory", "qAgentComCategory")
            tableMapping.ColumnMappings.Add("Rank", "Rank")
            tableMapping.ColumnMappings.Add("UpfrontRate", "UpfrontRate")
            tableMapping.ColumnMappings.Add("qChargeCode", "qChargeCode")
            tableMapping.ColumnMappings.Add("OvrRate", "OvrRate")
            tableMapping.ColumnMappings.Add("CalcBasis", "CalcBasis")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [_AgentCommChartSdf] WHERE (([EffectiveDate] = @Original_EffectiveDate"& _ 
                ") AND ([qAgentComCategory] = @Original_qAgentComCategory) AND ([Rank] = @Origina"& _ 
                "l_Rank) AND ([UpfrontRate] = @Original_UpfrontRate) AND ([qChargeCode] = @Origin"& _ 
                "al_qChargeCode) AND ([OvrRate] = @Original_OvrRate) AND ([CalcBasis] = @Original"& _ 
                "_CalcBasis) AND ([KeyInBy] = @Original_KeyInBy) AND ([KeyInDate] = @Original_Key"& _ 
                "InDate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EffectiveDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qAgentComCategory", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentComCategory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Rank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UpfrontRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpfrontRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qChargeCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qChargeCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OvrRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CalcBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CalcBasis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [_AgentCommChartSdf] ([EffectiveDate], [qAgentComCategory], [Rank], ["& _ 
                "UpfrontRate], [qChargeCode], [OvrRate], [CalcBasis], [KeyInBy], [KeyInDate]) VAL"& _ 
                "UES (@EffectiveDate, @qAgentComCategory, @Rank, @UpfrontRate, @qChargeCode, @Ovr"& _ 
                "Rate, @CalcBasis, @KeyInBy, @KeyInDate);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT EffectiveDate, "& _ 
                "qAgentComCategory, Rank, UpfrontRate, qChargeCode, OvrRate, CalcBasis, KeyInBy, K"& _ 
                "eyInDate FROM _AgentCommChartSdf WHERE (EffectiveDate = @EffectiveDate) AND (Ran"& _ 
                "k = @Rank) AND (qAgentComCategory = @qAgentComCategory)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAgentComCategory", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentComCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UpfrontRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpfrontRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qChargeCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qChargeCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalcBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CalcBasis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [_AgentCommChartSdf] SET [EffectiveDate] = @EffectiveDate, [qAgentComCateg"& _ 
                "ory] = @qAgentComCategory, [Rank] = @Rank, [UpfrontRate] = @UpfrontRate, [qCharg"& _ 
                "eCode] = @qChargeCode, [OvrRate] = @OvrRate, [CalcBasis] = @CalcBasis, [KeyInBy]"& _ 
                " = @KeyInBy, [KeyInDate] = @KeyInDate WHERE (([EffectiveDate] = @Original_Effect"& _ 
                "iveDate) AND ([qAgentComCategory] = @Original_qAgentComCategory) AND ([Rank] = @"& _ 
                "Original_Rank) AND ([UpfrontRate] = @Original_UpfrontRate) AND ([qChargeCode] = "& _ 
                "@Original_qChargeCode) AND ([OvrRate] = @Original_OvrRate) AND ([CalcBasis] = @O"& _ 
                "riginal_CalcBasis) AND ([KeyInBy] = @Original_KeyInBy) AND ([KeyInDate] = @Origin"& _ 
                "al_KeyInDate));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT EffectiveDate, qAgentComCategory, Rank, U"& _ 
                "pfrontRate, qChargeCode, OvrRate, CalcBasis, KeyInBy, KeyInDate FROM _AgentComm"& _ 
                "ChartSdf WHERE (EffectiveDate = @EffectiveDate) AND (Rank = @Rank) AND (qAgentCo"& _ 
                "mCategory = @qAgentComCategory)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAgentComCategory", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentComCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UpfrontRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpfrontRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qChargeCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qChargeCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalcBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CalcBasis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EffectiveDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qAgentComCategory", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentComCategory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Rank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UpfrontRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpfrontRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qChargeCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qChargeCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OvrRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CalcBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CalcBasis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT _AgentCommChartSdf.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     _AgentCommChartSdf"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT _AgentCommChartSdf.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     _AgentCommChartSdf WHERE qAgentComCategory = @sAgen"& _ 
                "tComCat and EffectiveDate = @dtEffectiveDate"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sAgentComCat", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentComCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtEffectiveDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT _AgentCommChartSdf.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     _AgentCommChartSdf WHERE qAgentComCategory = @sAgen"& _ 
                "tComCat and EffectiveDate = @dtEffectiveDate And Rank = @iRank"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sAgentComCat", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentComCategory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtEffectiveDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iRank", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Rank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProAgyBo._AgentCommChartSdfDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsProAgyBo._AgentCommChartSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProAgyBo._AgentCommChartSdfDataTable = New DsProAgyBo._AgentCommChartSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByComCatNEffectiveDate(ByVal sAgentComCat As String, ByVal dtEffectiveDate As Date) As DsProAgyBo._AgentCommChartSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (sAgentComCat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sAgentComCat")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sAgentComCat,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dtEffectiveDate,Date)
            Dim dataTable As DsProAgyBo._AgentCommChartSdfDataTable = New DsProAgyBo._AgentCommChartSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByComCatRankNEffectiveDate(ByVal sAgentComCat As String, ByVal dtEffectiveDate As Date, ByVal iRank As Integer) As DsProAgyBo._AgentCommChartSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (sAgentComCat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sAgentComCat")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sAgentComCat,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dtEffectiveDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(iRank,Integer)
            Dim dataTable As DsProAgyBo._AgentCommChartSdfDataTable = New DsProAgyBo._AgentCommChartSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProAgyBo._AgentCommChartSdfDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProAgyBo) As Integer
            Return Me.Adapter.Update(dataSet, "_AgentCommChartSdf")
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
        Public Overloads Overridable Function Delete(ByVal Original_EffectiveDate As Date, ByVal Original_qAgentComCategory As String, ByVal Original_Rank As Integer, ByVal Original_UpfrontRate As Double, ByVal Original_qChargeCode As String, ByVal Original_OvrRate As Double, ByVal Original_CalcBasis As String, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_EffectiveDate,Date)
            If (Original_qAgentComCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAgentComCategory")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qAgentComCategory,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Rank,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_UpfrontRate,Double)
            If (Original_qChargeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qChargeCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_qChargeCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_OvrRate,Double)
            If (Original_CalcBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CalcBasis")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CalcBasis,String)
            End If
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_KeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_KeyInDate,Date)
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
        Public Overloads Overridable Function Insert(ByVal EffectiveDate As Date, ByVal qAgentComCategory As String, ByVal Rank As Integer, ByVal UpfrontRate As Double, ByVal qChargeCode As String, ByVal OvrRate As Double, ByVal CalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(EffectiveDate,Date)
            If (qAgentComCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAgentComCategory")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qAgentComCategory,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Rank,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(UpfrontRate,Double)
            If (qChargeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qChargeCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(qChargeCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(OvrRate,Double)
            If (CalcBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CalcBasis")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CalcBasis,String)
            End If
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(KeyInDate,Date)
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
        Public Overloads Overridable Function Update(ByVal EffectiveDate As Date, ByVal qAgentComCategory As String, ByVal Rank As Integer, ByVal UpfrontRate As Double, ByVal qChargeCode As String, ByVal OvrRate As Double, ByVal CalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal Original_EffectiveDate As Date, ByVal Original_qAgentComCategory As String, ByVal Original_Rank As Integer, ByVal Original_UpfrontRate As Double, ByVal Original_qChargeCode As String, ByVal Original_OvrRate As Double, ByVal Original_CalcBasis As String, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EffectiveDate,Date)
            If (qAgentComCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAgentComCategory")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qAgentComCategory,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Rank,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(UpfrontRate,Double)
            If (qChargeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qChargeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(qChargeCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(OvrRate,Double)
            If (CalcBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CalcBasis")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CalcBasis,String)
            End If
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(KeyInDate,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_EffectiveDate,Date)
            If (Original_qAgentComCategory Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAgentComCategory")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_qAgentComCategory,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Rank,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_UpfrontRate,Double)
            If (Original_qChargeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qChargeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_qChargeCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_OvrRate,Double)
            If (Original_CalcBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CalcBasis")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_CalcBasis,String)
            End If
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_KeyInDate,Date)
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
        Public Overloads Overridable Function Update(ByVal UpfrontRate As Double, ByVal qChargeCode As String, ByVal OvrRate As Double, ByVal CalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal Original_EffectiveDate As Date, ByVal Original_qAgentComCategory As String, ByVal Original_Rank As Integer, ByVal Original_UpfrontRate As Double, ByVal Original_qChargeCode As String, ByVal Original_OvrRate As Double, ByVal Original_CalcBasis As String, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Return Me.Update(Original_EffectiveDate, Original_qAgentComCategory, Original_Rank, UpfrontRate, qChargeCode, OvrRate, CalcBasis, KeyInBy, KeyInDate, Original_EffectiveDate, Original_qAgentComCategory, Original_Rank, Original_UpfrontRate, Original_qChargeCode, Original_OvrRate, Original_CalcBasis, Original_KeyInBy, Original_KeyInDate)
        End Function
    End Class
    
End Namespace
