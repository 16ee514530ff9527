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
    Public Class _AgentMasterHstTableAdapter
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
            tableMapping.DataSetTable = "_AgentMasterHst"
            tableMapping.ColumnMappings.Add("HistoryDate", "HistoryDate")
            tableMapping.ColumnMappings.Add("qAgentCode", "qAgentCode")
            tableMapping.ColumnMappings.Add("qSubAgentCode", "qSubAgentCode")
            tableMapping.ColumnMappings.Add("qLstLinkAgentCode", "qLstLinkAgentCode")
            tableMapping.ColumnMappings.Add("AgentRank", "AgentRank")
            tableMapping.ColumnMappings.Add("SubAgentRank", "SubAgentRank")
            tableMapping.ColumnMappings.Add("LstLinkAgentRank", "LstLinkAgentRank")
            tableMapping.ColumnMappings.Add("OverrideRate", "OverrideRate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("OvrCalcBasis", "OvrCalcBasis")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [_AgentMasterHst] WHERE (([HistoryDate] = @Original_HistoryDate) AND "& _ 
                "([qAgentCode] = @Original_qAgentCode) AND ([qSubAgentCode] = @Original_qSubAgent"& _ 
                "Code) AND ([qLstLinkAgentCode] = @Original_qLstLinkAgentCode) AND ([AgentRank] ="& _ 
                " @Original_AgentRank) AND ([SubAgentRank] = @Original_SubAgentRank) AND ([LstLink"& _ 
                "AgentRank] = @Original_LstLinkAgentRank) AND ([OverrideRate] = @Original_Overrid"& _ 
                "eRate) AND ([OvrCalcBasis] = @Original_OvrCalcBasis) AND ([KeyInBy] = @Original_"& _ 
                "KeyInBy) AND ([KeyInDate] = @Original_KeyInDate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HistoryDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HistoryDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qSubAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qLstLinkAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qLstLinkAgentCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LstLinkAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LstLinkAgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OverrideRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "OverrideRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OvrCalcBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrCalcBasis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [_AgentMasterHst] ([HistoryDate], [qAgentCode], [qSubAgentCode], [qLst"& _ 
                "LinkAgentCode], [AgentRank], [SubAgentRank], [LstLinkAgentRank], [OverrideRate],"& _ 
                " [OvrCalcBasis], [KeyInBy], [KeyInDate]) VALUES (@HistoryDate, @qAgentCode, @qSu"& _ 
                "bAgentCode, @qLstLinkAgentCode, @AgentRank, @SubAgentRank, @LstLinkAgentRank, @O"& _ 
                "verrideRate, @OvrCalcBasis, @KeyInBy, @KeyInDate);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT HistoryD"& _ 
                "ate, qAgentCode, qSubAgentCode, qLstLinkAgentCode, AgentRank, SubAgentRank, LstL"& _ 
                "inkAgentRank, OverrideRate, OvrCalcBasis, KeyInBy, KeyInDate FROM _AgentMasterHs"& _ 
                "t WHERE (HistoryDate = @HistoryDate) AND (qAgentCode = @qAgentCode) AND (qSubAge"& _ 
                "ntCode = @qSubAgentCode)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HistoryDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HistoryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qSubAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qLstLinkAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qLstLinkAgentCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LstLinkAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LstLinkAgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OverrideRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "OverrideRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrCalcBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrCalcBasis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [_AgentMasterHst] SET [HistoryDate] = @HistoryDate, [qAgentCode] = @qAgent"& _ 
                "Code, [qSubAgentCode] = @qSubAgentCode, [qLstLinkAgentCode] = @qLstLinkAgentCode"& _ 
                ", [AgentRank] = @AgentRank, [SubAgentRank] = @SubAgentRank, [LstLinkAgentRank] = "& _ 
                "@LstLinkAgentRank, [OverrideRate] = @OverrideRate, [OvrCalcBasis] = @OvrCalcBasi"& _ 
                "s, [KeyInBy] = @KeyInBy, [KeyInDate] = @KeyInDate WHERE (([HistoryDate] = @Origin"& _ 
                "al_HistoryDate) AND ([qAgentCode] = @Original_qAgentCode) AND ([qSubAgentCode] ="& _ 
                " @Original_qSubAgentCode) AND ([qLstLinkAgentCode] = @Original_qLstLinkAgentCode)"& _ 
                " AND ([AgentRank] = @Original_AgentRank) AND ([SubAgentRank] = @Original_SubAgen"& _ 
                "tRank) AND ([LstLinkAgentRank] = @Original_LstLinkAgentRank) AND ([OverrideRate] "& _ 
                "= @Original_OverrideRate) AND ([OvrCalcBasis] = @Original_OvrCalcBasis) AND ([Ke"& _ 
                "yInBy] = @Original_KeyInBy) AND ([KeyInDate] = @Original_KeyInDate));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT HistoryDate, qAgentCode, qSubAgentCode, qLstLinkAgentCode, AgentRank, Sub"& _ 
                "AgentRank, LstLinkAgentRank, OverrideRate, OvrCalcBasis, KeyInBy, KeyInDate FROM"& _ 
                " _AgentMasterHst WHERE (HistoryDate = @HistoryDate) AND (qAgentCode = @qAgentCod"& _ 
                "e) AND (qSubAgentCode = @qSubAgentCode)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HistoryDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HistoryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qSubAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qLstLinkAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qLstLinkAgentCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LstLinkAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LstLinkAgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OverrideRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "OverrideRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrCalcBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrCalcBasis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HistoryDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HistoryDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qSubAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qLstLinkAgentCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qLstLinkAgentCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LstLinkAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LstLinkAgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OverrideRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 32, 12, "OverrideRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OvrCalcBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OvrCalcBasis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT _AgentMasterHst.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     _AgentMasterHst"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AgentRank, HistoryDate, KeyInBy, KeyInDate, LstLinkAgentRank, OverrideRate"& _ 
                ", OvrCalcBasis, SubAgentRank, qAgentCode, qLstLinkAgentCode, qSubAgentCode FROM "& _ 
                "_AgentMasterHst WHERE (HistoryDate = @dtHistoryDate) AND (qAgentCode = @sAgentCo"& _ 
                "de) AND (qSubAgentCode = @sSubAgentCode)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtHistoryDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "HistoryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sAgentCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sSubAgentCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProAgyBo._AgentMasterHstDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsProAgyBo._AgentMasterHstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProAgyBo._AgentMasterHstDataTable = New DsProAgyBo._AgentMasterHstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDateAgentNSubAgent(ByVal dtHistoryDate As Date, ByVal sAgentCode As String, ByVal sSubAgentCode As String) As DsProAgyBo._AgentMasterHstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dtHistoryDate,Date)
            If (sAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sAgentCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(sAgentCode,String)
            End If
            If (sSubAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sSubAgentCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(sSubAgentCode,String)
            End If
            Dim dataTable As DsProAgyBo._AgentMasterHstDataTable = New DsProAgyBo._AgentMasterHstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProAgyBo._AgentMasterHstDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProAgyBo) As Integer
            Return Me.Adapter.Update(dataSet, "_AgentMasterHst")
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
        Public Overloads Overridable Function Delete(ByVal Original_HistoryDate As Date, ByVal Original_qAgentCode As String, ByVal Original_qSubAgentCode As String, ByVal Original_qLstLinkAgentCode As String, ByVal Original_AgentRank As Integer, ByVal Original_SubAgentRank As Integer, ByVal Original_LstLinkAgentRank As Integer, ByVal Original_OverrideRate As Decimal, ByVal Original_OvrCalcBasis As String, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_HistoryDate,Date)
            If (Original_qAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAgentCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qAgentCode,String)
            End If
            If (Original_qSubAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qSubAgentCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_qSubAgentCode,String)
            End If
            If (Original_qLstLinkAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qLstLinkAgentCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_qLstLinkAgentCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AgentRank,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_SubAgentRank,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_LstLinkAgentRank,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_OverrideRate,Decimal)
            If (Original_OvrCalcBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OvrCalcBasis")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_OvrCalcBasis,String)
            End If
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_KeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_KeyInDate,Date)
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
        Public Overloads Overridable Function Insert(ByVal HistoryDate As Date, ByVal qAgentCode As String, ByVal qSubAgentCode As String, ByVal qLstLinkAgentCode As String, ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal LstLinkAgentRank As Integer, ByVal OverrideRate As Decimal, ByVal OvrCalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(HistoryDate,Date)
            If (qAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAgentCode")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qAgentCode,String)
            End If
            If (qSubAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qSubAgentCode")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(qSubAgentCode,String)
            End If
            If (qLstLinkAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qLstLinkAgentCode")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(qLstLinkAgentCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(AgentRank,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(SubAgentRank,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(LstLinkAgentRank,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(OverrideRate,Decimal)
            If (OvrCalcBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OvrCalcBasis")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(OvrCalcBasis,String)
            End If
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(KeyInDate,Date)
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
        Public Overloads Overridable Function Update(ByVal HistoryDate As Date, ByVal qAgentCode As String, ByVal qSubAgentCode As String, ByVal qLstLinkAgentCode As String, ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal LstLinkAgentRank As Integer, ByVal OverrideRate As Decimal, ByVal OvrCalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal Original_HistoryDate As Date, ByVal Original_qAgentCode As String, ByVal Original_qSubAgentCode As String, ByVal Original_qLstLinkAgentCode As String, ByVal Original_AgentRank As Integer, ByVal Original_SubAgentRank As Integer, ByVal Original_LstLinkAgentRank As Integer, ByVal Original_OverrideRate As Decimal, ByVal Original_OvrCalcBasis As String, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(HistoryDate,Date)
            If (qAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAgentCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qAgentCode,String)
            End If
            If (qSubAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qSubAgentCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qSubAgentCode,String)
            End If
            If (qLstLinkAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qLstLinkAgentCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(qLstLinkAgentCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SubAgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LstLinkAgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(OverrideRate,Decimal)
            If (OvrCalcBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OvrCalcBasis")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(OvrCalcBasis,String)
            End If
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(KeyInDate,Date)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_HistoryDate,Date)
            If (Original_qAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAgentCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_qAgentCode,String)
            End If
            If (Original_qSubAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qSubAgentCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_qSubAgentCode,String)
            End If
            If (Original_qLstLinkAgentCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qLstLinkAgentCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_qLstLinkAgentCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_AgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_SubAgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_LstLinkAgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_OverrideRate,Decimal)
            If (Original_OvrCalcBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OvrCalcBasis")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_OvrCalcBasis,String)
            End If
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_KeyInDate,Date)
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
        Public Overloads Overridable Function Update(ByVal qLstLinkAgentCode As String, ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal LstLinkAgentRank As Integer, ByVal OverrideRate As Decimal, ByVal OvrCalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal Original_HistoryDate As Date, ByVal Original_qAgentCode As String, ByVal Original_qSubAgentCode As String, ByVal Original_qLstLinkAgentCode As String, ByVal Original_AgentRank As Integer, ByVal Original_SubAgentRank As Integer, ByVal Original_LstLinkAgentRank As Integer, ByVal Original_OverrideRate As Decimal, ByVal Original_OvrCalcBasis As String, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Return Me.Update(Original_HistoryDate, Original_qAgentCode, Original_qSubAgentCode, qLstLinkAgentCode, AgentRank, SubAgentRank, LstLinkAgentRank, OverrideRate, OvrCalcBasis, KeyInBy, KeyInDate, Original_HistoryDate, Original_qAgentCode, Original_qSubAgentCode, Original_qLstLinkAgentCode, Original_AgentRank, Original_SubAgentRank, Original_LstLinkAgentRank, Original_OverrideRate, Original_OvrCalcBasis, Original_KeyInBy, Original_KeyInDate)
        End Function
    End Class
    
End Namespace
