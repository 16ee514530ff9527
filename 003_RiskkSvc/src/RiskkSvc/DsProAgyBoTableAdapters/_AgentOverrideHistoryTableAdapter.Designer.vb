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
    Public Class _AgentOverrideHistoryTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "_AgentOverrideHistory"
            tableMapping.ColumnMappings.Add("CloseDate", "CloseDate")
            tableMapping.ColumnMappings.Add("qAgentcode", "qAgentcode")
            tableMapping.ColumnMappings.Add("qSubAgentcode", "qSubAgentcode")
            tableMapping.ColumnMappings.Add("qCurrencyCode", "qCurrencyCode")
            tableMapping.ColumnMappings.Add("AgentRank", "AgentRank")
            tableMapping.ColumnMappings.Add("SubAgentRank", "SubAgentRank")
            tableMapping.ColumnMappings.Add("SubAgentComm", "SubAgentComm")
            tableMapping.ColumnMappings.Add("SubAgentSales", "SubAgentSales")
            tableMapping.ColumnMappings.Add("OverrideRate", "OverrideRate")
            tableMapping.ColumnMappings.Add("OverrideComm", "OverrideComm")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("SubAgentSalesCharge", "SubAgentSalesCharge")
            tableMapping.ColumnMappings.Add("OverrideBasis", "OverrideBasis")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [_AgentOverrideHistory] WHERE (([CloseDate] = @Original_CloseDate) A"& _ 
                "ND ([qAgentcode] = @Original_qAgentcode) AND ([qSubAgentcode] = @Original_qSubAg"& _ 
                "entcode) AND ([qCurrencyCode] = @Original_qCurrencyCode) AND ([AgentRank] = @Ori"& _ 
                "ginal_AgentRank) AND ([SubAgentRank] = @Original_SubAgentRank) AND ([SubAgentCom"& _ 
                "m] = @Original_SubAgentComm) AND ([SubAgentSales] = @Original_SubAgentSales) AND "& _ 
                "([SubAgentSalesCharge] = @Original_SubAgentSalesCharge) AND ([OverrideRate] = @O"& _ 
                "riginal_OverrideRate) AND ([OverrideBasis] = @Original_OverrideBasis) AND ([Over"& _ 
                "rideComm] = @Original_OverrideComm) AND ([KeyInBy] = @Original_KeyInBy) AND ([Ke"& _ 
                "yInDate] = @Original_KeyInDate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CloseDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qAgentcode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentcode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qSubAgentcode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentcode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCurrencyCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCurrencyCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentComm", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentComm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentSales", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentSales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentSalesCharge", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentSalesCharge", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OverrideRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OverrideBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideBasis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OverrideComm", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideComm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [_AgentOverrideHistory] ([CloseDate], [qAgentcode], [qSubAgentcode], "& _ 
                "[qCurrencyCode], [AgentRank], [SubAgentRank], [SubAgentComm], [SubAgentSales], ["& _ 
                "SubAgentSalesCharge], [OverrideRate], [OverrideBasis], [OverrideComm], [KeyInBy]"& _ 
                ", [KeyInDate]) VALUES (@CloseDate, @qAgentcode, @qSubAgentcode, @qCurrencyCode, "& _ 
                "@AgentRank, @SubAgentRank, @SubAgentComm, @SubAgentSales, @SubAgentSalesCharge, @"& _ 
                "OverrideRate, @OverrideBasis, @OverrideComm, @KeyInBy, @KeyInDate);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT CloseDate, qAgentcode, qSubAgentcode, qCurrencyCode, AgentRank, SubAgentR"& _ 
                "ank, SubAgentComm, SubAgentSales, SubAgentSalesCharge, OverrideRate, OverrideBas"& _ 
                "is, OverrideComm, KeyInBy, KeyInDate FROM _AgentOverrideHistory WHERE (CloseDate"& _ 
                " = @CloseDate) AND (qAgentcode = @qAgentcode) AND (qCurrencyCode = @qCurrencyCod"& _ 
                "e) AND (qSubAgentcode = @qSubAgentcode)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAgentcode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qSubAgentcode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCurrencyCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCurrencyCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentComm", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentComm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentSales", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentSales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentSalesCharge", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentSalesCharge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OverrideRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OverrideBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideBasis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OverrideComm", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideComm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [_AgentOverrideHistory] SET [CloseDate] = @CloseDate, [qAgentcode] = @qAge"& _ 
                "ntcode, [qSubAgentcode] = @qSubAgentcode, [qCurrencyCode] = @qCurrencyCode, [Age"& _ 
                "ntRank] = @AgentRank, [SubAgentRank] = @SubAgentRank, [SubAgentComm] = @SubAgent"& _ 
                "Comm, [SubAgentSales] = @SubAgentSales, [SubAgentSalesCharge] = @SubAgentSalesCh"& _ 
                "arge, [OverrideRate] = @OverrideRate, [OverrideBasis] = @OverrideBasis, [Overrid"& _ 
                "eComm] = @OverrideComm, [KeyInBy] = @KeyInBy, [KeyInDate] = @KeyInDate WHERE (([C"& _ 
                "loseDate] = @Original_CloseDate) AND ([qAgentcode] = @Original_qAgentcode) AND (["& _ 
                "qSubAgentcode] = @Original_qSubAgentcode) AND ([qCurrencyCode] = @Original_qCurr"& _ 
                "encyCode) AND ([AgentRank] = @Original_AgentRank) AND ([SubAgentRank] = @Origina"& _ 
                "l_SubAgentRank) AND ([SubAgentComm] = @Original_SubAgentComm) AND ([SubAgentSale"& _ 
                "s] = @Original_SubAgentSales) AND ([SubAgentSalesCharge] = @Original_SubAgentSale"& _ 
                "sCharge) AND ([OverrideRate] = @Original_OverrideRate) AND ([OverrideBasis] = @O"& _ 
                "riginal_OverrideBasis) AND ([OverrideComm] = @Original_OverrideComm) AND ([KeyIn"& _ 
                "By] = @Original_KeyInBy) AND ([KeyInDate] = @Original_KeyInDate));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "CloseDate, qAgentcode, qSubAgentcode, qCurrencyCode, AgentRank, SubAgentRank, Su"& _ 
                "bAgentComm, SubAgentSales, SubAgentSalesCharge, OverrideRate, OverrideBasis, Over"& _ 
                "rideComm, KeyInBy, KeyInDate FROM _AgentOverrideHistory WHERE (CloseDate = @Clos"& _ 
                "eDate) AND (qAgentcode = @qAgentcode) AND (qCurrencyCode = @qCurrencyCode) AND (q"& _ 
                "SubAgentcode = @qSubAgentcode)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAgentcode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qSubAgentcode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCurrencyCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCurrencyCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentRank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentComm", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentComm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentSales", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentSales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubAgentSalesCharge", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentSalesCharge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OverrideRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OverrideBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideBasis", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OverrideComm", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideComm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CloseDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qAgentcode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAgentcode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qSubAgentcode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qSubAgentcode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCurrencyCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCurrencyCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentRank", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentRank", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentComm", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentComm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentSales", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentSales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubAgentSalesCharge", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubAgentSalesCharge", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OverrideRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OverrideBasis", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideBasis", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OverrideComm", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OverrideComm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT _AgentOverrideHistory.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     _AgentOverrideHistory"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProAgyBo._AgentOverrideHistoryDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsProAgyBo._AgentOverrideHistoryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProAgyBo._AgentOverrideHistoryDataTable = New DsProAgyBo._AgentOverrideHistoryDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProAgyBo._AgentOverrideHistoryDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProAgyBo) As Integer
            Return Me.Adapter.Update(dataSet, "_AgentOverrideHistory")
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
        Public Overloads Overridable Function Delete(ByVal Original_CloseDate As Date, ByVal Original_qAgentcode As String, ByVal Original_qSubAgentcode As String, ByVal Original_qCurrencyCode As String, ByVal Original_AgentRank As Integer, ByVal Original_SubAgentRank As Integer, ByVal Original_SubAgentComm As Decimal, ByVal Original_SubAgentSales As Decimal, ByVal Original_SubAgentSalesCharge As Decimal, ByVal Original_OverrideRate As Double, ByVal Original_OverrideBasis As String, ByVal Original_OverrideComm As Decimal, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CloseDate,Date)
            If (Original_qAgentcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAgentcode")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qAgentcode,String)
            End If
            If (Original_qSubAgentcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qSubAgentcode")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_qSubAgentcode,String)
            End If
            If (Original_qCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCurrencyCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_qCurrencyCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AgentRank,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_SubAgentRank,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_SubAgentComm,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_SubAgentSales,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SubAgentSalesCharge,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_OverrideRate,Double)
            If (Original_OverrideBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OverrideBasis")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_OverrideBasis,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_OverrideComm,Decimal)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_KeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_KeyInDate,Date)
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
        Public Overloads Overridable Function Insert(ByVal CloseDate As Date, ByVal qAgentcode As String, ByVal qSubAgentcode As String, ByVal qCurrencyCode As String, ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal SubAgentComm As Decimal, ByVal SubAgentSales As Decimal, ByVal SubAgentSalesCharge As Decimal, ByVal OverrideRate As Double, ByVal OverrideBasis As String, ByVal OverrideComm As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CloseDate,Date)
            If (qAgentcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAgentcode")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qAgentcode,String)
            End If
            If (qSubAgentcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qSubAgentcode")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(qSubAgentcode,String)
            End If
            If (qCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCurrencyCode")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(qCurrencyCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(AgentRank,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(SubAgentRank,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(SubAgentComm,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(SubAgentSales,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(SubAgentSalesCharge,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(OverrideRate,Double)
            If (OverrideBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OverrideBasis")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(OverrideBasis,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(OverrideComm,Decimal)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(KeyInDate,Date)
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
        Public Overloads Overridable Function Update(ByVal CloseDate As Date, ByVal qAgentcode As String, ByVal qSubAgentcode As String, ByVal qCurrencyCode As String, ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal SubAgentComm As Decimal, ByVal SubAgentSales As Decimal, ByVal SubAgentSalesCharge As Decimal, ByVal OverrideRate As Double, ByVal OverrideBasis As String, ByVal OverrideComm As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal Original_CloseDate As Date, ByVal Original_qAgentcode As String, ByVal Original_qSubAgentcode As String, ByVal Original_qCurrencyCode As String, ByVal Original_AgentRank As Integer, ByVal Original_SubAgentRank As Integer, ByVal Original_SubAgentComm As Decimal, ByVal Original_SubAgentSales As Decimal, ByVal Original_SubAgentSalesCharge As Decimal, ByVal Original_OverrideRate As Double, ByVal Original_OverrideBasis As String, ByVal Original_OverrideComm As Decimal, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CloseDate,Date)
            If (qAgentcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAgentcode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qAgentcode,String)
            End If
            If (qSubAgentcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qSubAgentcode")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qSubAgentcode,String)
            End If
            If (qCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCurrencyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(qCurrencyCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SubAgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SubAgentComm,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SubAgentSales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SubAgentSalesCharge,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(OverrideRate,Double)
            If (OverrideBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OverrideBasis")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(OverrideBasis,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(OverrideComm,Decimal)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(KeyInDate,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_CloseDate,Date)
            If (Original_qAgentcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qAgentcode")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_qAgentcode,String)
            End If
            If (Original_qSubAgentcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qSubAgentcode")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_qSubAgentcode,String)
            End If
            If (Original_qCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCurrencyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_qCurrencyCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_AgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_SubAgentRank,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_SubAgentComm,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_SubAgentSales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_SubAgentSalesCharge,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_OverrideRate,Double)
            If (Original_OverrideBasis Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OverrideBasis")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_OverrideBasis,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_OverrideComm,Decimal)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_KeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_KeyInDate,Date)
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
        Public Overloads Overridable Function Update(ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal SubAgentComm As Decimal, ByVal SubAgentSales As Decimal, ByVal SubAgentSalesCharge As Decimal, ByVal OverrideRate As Double, ByVal OverrideBasis As String, ByVal OverrideComm As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal Original_CloseDate As Date, ByVal Original_qAgentcode As String, ByVal Original_qSubAgentcode As String, ByVal Original_qCurrencyCode As String, ByVal Original_AgentRank As Integer, ByVal Original_SubAgentRank As Integer, ByVal Original_SubAgentComm As Decimal, ByVal Original_SubAgentSales As Decimal, ByVal Original_SubAgentSalesCharge As Decimal, ByVal Original_OverrideRate As Double, ByVal Original_OverrideBasis As String, ByVal Original_OverrideComm As Decimal, ByVal Original_KeyInBy As String, ByVal Original_KeyInDate As Date) As Integer
            Return Me.Update(Original_CloseDate, Original_qAgentcode, Original_qSubAgentcode, Original_qCurrencyCode, AgentRank, SubAgentRank, SubAgentComm, SubAgentSales, SubAgentSalesCharge, OverrideRate, OverrideBasis, OverrideComm, KeyInBy, KeyInDate, Original_CloseDate, Original_qAgentcode, Original_qSubAgentcode, Original_qCurrencyCode, Original_AgentRank, Original_SubAgentRank, Original_SubAgentComm, Original_SubAgentSales, Original_SubAgentSalesCharge, Original_OverrideRate, Original_OverrideBasis, Original_OverrideComm, Original_KeyInBy, Original_KeyInDate)
        End Function
    End Class
    
End Namespace
