Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProCshBoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class aaDORDAVIOCashFlowTrnTableAdapter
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
            tableMapping.DataSetTable = "aaDORDAVIOCashFlowTrn"
            tableMapping.ColumnMappings.Add("qCshID", "qCshID")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("StockCurrency", "StockCurrency")
            tableMapping.ColumnMappings.Add("SetDate", "SetDate")
            tableMapping.ColumnMappings.Add("ClearDate", "ClearDate")
            tableMapping.ColumnMappings.Add("AmountFC", "AmountFC")
            tableMapping.ColumnMappings.Add("AmountSC", "AmountSC")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("NAVFlag", "NAVFlag")
            tableMapping.ColumnMappings.Add("qTranID", "qTranID")
            tableMapping.ColumnMappings.Add("StockCycle", "StockCycle")
            tableMapping.ColumnMappings.Add("qTrnCode", "qTrnCode")
            tableMapping.ColumnMappings.Add("SettlementLegFlag", "SettlementLegFlag")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("Details", "Details")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [aaDORDAVIOCashFlowTrn] WHERE (([qCshID] = @Original_qCshID) AND ([qFundC"& _ 
                "ode] = @Original_qFundCode) AND ([StockCurrency] = @Original_StockCurrency) AND "& _ 
                "([SetDate] = @Original_SetDate) AND ([ClearDate] = @Original_ClearDate) AND ([Am"& _ 
                "ountFC] = @Original_AmountFC) AND ([AmountSC] = @Original_AmountSC) AND ([Type] "& _ 
                "= @Original_Type) AND ([NAVFlag] = @Original_NAVFlag) AND ([qTranID] = @Original"& _ 
                "_qTranID) AND ([StockCycle] = @Original_StockCycle) AND ([qTrnCode] = @Original_"& _ 
                "qTrnCode) AND ([SettlementLegFlag] = @Original_SettlementLegFlag) AND ([qCPCode]"& _ 
                " = @Original_qCPCode))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCshID", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "qCshID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StockCurrency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCurrency", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SetDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SetDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClearDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClearDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AmountFC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountFC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AmountSC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountSC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NAVFlag", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qTranID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTranID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StockCycle", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qTrnCode", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SettlementLegFlag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SettlementLegFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCPCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [aaDORDAVIOCashFlowTrn] ([qFundCode], [StockCurrency], [SetDate], [ClearDa"& _ 
                "te], [AmountFC], [AmountSC], [Type], [NAVFlag], [qTranID], [StockCycle], [qTrnC"& _ 
                "ode], [SettlementLegFlag], [qCPCode], [Details]) VALUES (@qFundCode, @StockCurre"& _ 
                "ncy, @SetDate, @ClearDate, @AmountFC, @AmountSC, @Type, @NAVFlag, @qTranID, @Sto"& _ 
                "ckCycle, @qTrnCode, @SettlementLegFlag, @qCPCode, @Details);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qCshID, qFundCode,"& _ 
                " StockCurrency, SetDate, ClearDate, AmountFC, AmountSC, Type, NAVFlag, qTranID, "& _ 
                "StockCycle, qTrnCode, SettlementLegFlag, qCPCode, Details FROM aaDORDAVIOCashFlowTrn"& _ 
                " WHERE (qCshID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCurrency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SetDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SetDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClearDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClearDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountFC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountSC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVFlag", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTranID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTranID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCycle", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTrnCode", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettlementLegFlag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SettlementLegFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCPCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Details", Global.System.Data.SqlDbType.Text, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Details", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [aaDORDAVIOCashFlowTrn] SET [qFundCode] = @qFundCode, [StockCurrency] = @StockC"& _ 
                "urrency, [SetDate] = @SetDate, [ClearDate] = @ClearDate, [AmountFC] = @AmountFC,"& _ 
                " [AmountSC] = @AmountSC, [Type] = @Type, [NAVFlag] = @NAVFlag, [qTranID] = @qTra"& _ 
                "nID, [StockCycle] = @StockCycle, [qTrnCode] = @qTrnCode, [SettlementLegFlag] = @S"& _ 
                "ettlementLegFlag, [qCPCode] = @qCPCode, [Details] = @Details WHERE (([qCshID] = @"& _ 
                "Original_qCshID) AND ([qFundCode] = @Original_qFundCode) AND ([StockCurrency] = "& _ 
                "@Original_StockCurrency) AND ([SetDate] = @Original_SetDate) AND ([ClearDate] = "& _ 
                "@Original_ClearDate) AND ([AmountFC] = @Original_AmountFC) AND ([AmountSC] = @Or"& _ 
                "iginal_AmountSC) AND ([Type] = @Original_Type) AND ([NAVFlag] = @Original_NAVFla"& _ 
                "g) AND ([qTranID] = @Original_qTranID) AND ([StockCycle] = @Original_StockCycle)"& _ 
                " AND ([qTrnCode] = @Original_qTrnCode) AND ([SettlementLegFlag] = @Original_Sett"& _ 
                "lementLegFlag) AND ([qCPCode] = @Original_qCPCode));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qCshID, qFundCode, S"& _ 
                "tockCurrency, SetDate, ClearDate, AmountFC, AmountSC, Type, NAVFlag, qTranID, St"& _ 
                "ockCycle, qTrnCode, SettlementLegFlag, qCPCode, Details FROM aaDORDAVIOCashFlowTrn W"& _ 
                "HERE (qCshID = @qCshID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCurrency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SetDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SetDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClearDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClearDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountFC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountSC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVFlag", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTranID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTranID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCycle", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTrnCode", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettlementLegFlag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SettlementLegFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCPCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Details", Global.System.Data.SqlDbType.Text, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Details", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCshID", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "qCshID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StockCurrency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCurrency", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SetDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SetDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClearDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClearDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AmountFC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountFC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AmountSC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountSC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NAVFlag", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qTranID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTranID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StockCycle", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qTrnCode", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTrnCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SettlementLegFlag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SettlementLegFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCPCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCshID", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "qCshID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        aaDORDAVIOCashFlowTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            aaDORDAVIOCashFlowTrn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM [aaDORDAVIOCashFlowTrn]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(2).CommandText = "dbo.paaDORDAVIOCashFlowTrnDeleteByStockCycle"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaCoID", Global.System.Data.SqlDbType.[Char], 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(3).CommandText = "dbo.paaDORDAVIOCashFlowTrnSelectByBizDateNStockCurrNType"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sGlobalCurr", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtBizDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iCycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sFundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sCompanyID", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(4).CommandText = "SELECT * FROM aaDORDAVIOCashFlowTrn WHERE qTranID=@qTrnID AND SetDate=@SetDate AND qFun"& _ 
                "dCode=@qFundCode AND Type LIKE @Type"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTrnID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qTranID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SetDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SetDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(5).CommandText = "SELECT        aaDORDAVIOCashFlowTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            aaDORDAVIOCashFlowTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where "& _ 
                "qCshID=@CshID"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CshID", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "qCshID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.NEWRISKKNETConnectionString)
            Me._commandCollection(6).CommandText = "UPDATE aaDORDAVIOCashFlowTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET  SettlementLegFlag = @SettlementLegFlag"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (qCshID = "& _ 
                "@qCshID)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SettlementLegFlag", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SettlementLegFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCshID", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "qCshID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable = New DsProCshBo.aaDORDAVIOCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function DeleteByStockCycle(ByVal StockCycle As Global.System.Nullable(Of Integer), ByVal vaCoID As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (StockCycle.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StockCycle.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (vaCoID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(vaCoID,String)
            End If
            Dim dataTable As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable = New DsProCshBo.aaDORDAVIOCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetCashFlowTrnByBizDateNStockCurr(ByVal sGlobalCurr As String, ByVal dtBizDate As Global.System.Nullable(Of Date), ByVal iCycle As Global.System.Nullable(Of Integer), ByVal sFundCode As String, ByVal sCompanyID As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (sGlobalCurr Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(sGlobalCurr,String)
            End If
            If (dtBizDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(dtBizDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (iCycle.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(iCycle.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (sFundCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(sFundCode,String)
            End If
            If (sCompanyID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(sCompanyID,String)
            End If
            Dim dataTable As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable = New DsProCshBo.aaDORDAVIOCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByIDNSetDateNFundNType(ByVal qTrnID As String, ByVal SetDate As Date, ByVal qFundCode As String, ByVal Type As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (qTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTrnID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(qTrnID,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(SetDate,Date)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(qFundCode,String)
            End If
            If (Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Type")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Type,String)
            End If
            Dim dataTable As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable = New DsProCshBo.aaDORDAVIOCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByqCshID(ByVal CshID As Decimal) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CshID,Decimal)
            Dim dataTable As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable = New DsProCshBo.aaDORDAVIOCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProCshBo) As Integer
            Return Me.Adapter.Update(dataSet, "aaDORDAVIOCashFlowTrn")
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
        Public Overloads Overridable Function Delete(ByVal Original_qCshID As Decimal, ByVal Original_qFundCode As String, ByVal Original_StockCurrency As String, ByVal Original_SetDate As Date, ByVal Original_ClearDate As Date, ByVal Original_AmountFC As Double, ByVal Original_AmountSC As Double, ByVal Original_Type As String, ByVal Original_NAVFlag As Short, ByVal Original_qTranID As String, ByVal Original_StockCycle As Integer, ByVal Original_qTrnCode As String, ByVal Original_SettlementLegFlag As Integer, ByVal Original_qCPCode As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qCshID,Decimal)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qFundCode,String)
            End If
            If (Original_StockCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StockCurrency")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_StockCurrency,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_SetDate,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ClearDate,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AmountFC,Double)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_AmountSC,Double)
            If (Original_Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Type")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Type,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_NAVFlag,Short)
            If (Original_qTranID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTranID")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_qTranID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_StockCycle,Integer)
            If (Original_qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTrnCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_qTrnCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_SettlementLegFlag,Integer)
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_qCPCode,String)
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
        Public Overloads Overridable Function Insert(ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal ClearDate As Date, ByVal AmountFC As Double, ByVal AmountSC As Double, ByVal Type As String, ByVal NAVFlag As Short, ByVal qTranID As String, ByVal StockCycle As Integer, ByVal qTrnCode As String, ByVal SettlementLegFlag As Integer, ByVal qCPCode As String, ByVal Details As String) As Integer
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qFundCode,String)
            End If
            If (StockCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCurrency")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(StockCurrency,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(SetDate,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ClearDate,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(AmountFC,Double)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(AmountSC,Double)
            If (Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Type")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Type,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(NAVFlag,Short)
            If (qTranID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTranID")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(qTranID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(StockCycle,Integer)
            If (qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTrnCode")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(qTrnCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(SettlementLegFlag,Integer)
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(qCPCode,String)
            End If
            If (Details Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Details")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Details,String)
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
        Public Overloads Overridable Function Update(ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal ClearDate As Date, ByVal AmountFC As Double, ByVal AmountSC As Double, ByVal Type As String, ByVal NAVFlag As Short, ByVal qTranID As String, ByVal StockCycle As Integer, ByVal qTrnCode As String, ByVal SettlementLegFlag As Integer, ByVal qCPCode As String, ByVal Details As String, ByVal Original_qCshID As Decimal, ByVal Original_qFundCode As String, ByVal Original_StockCurrency As String, ByVal Original_SetDate As Date, ByVal Original_ClearDate As Date, ByVal Original_AmountFC As Double, ByVal Original_AmountSC As Double, ByVal Original_Type As String, ByVal Original_NAVFlag As Short, ByVal Original_qTranID As String, ByVal Original_StockCycle As Integer, ByVal Original_qTrnCode As String, ByVal Original_SettlementLegFlag As Integer, ByVal Original_qCPCode As String, ByVal qCshID As Decimal) As Integer
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qFundCode,String)
            End If
            If (StockCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(StockCurrency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SetDate,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ClearDate,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AmountFC,Double)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AmountSC,Double)
            If (Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Type")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Type,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(NAVFlag,Short)
            If (qTranID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTranID")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(qTranID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(StockCycle,Integer)
            If (qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(qTrnCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SettlementLegFlag,Integer)
            If (qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(qCPCode,String)
            End If
            If (Details Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Details")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Details,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_qCshID,Decimal)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_qFundCode,String)
            End If
            If (Original_StockCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StockCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_StockCurrency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_SetDate,Date)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ClearDate,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_AmountFC,Double)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_AmountSC,Double)
            If (Original_Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Type")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Type,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_NAVFlag,Short)
            If (Original_qTranID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTranID")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_qTranID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_StockCycle,Integer)
            If (Original_qTrnCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTrnCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_qTrnCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_SettlementLegFlag,Integer)
            If (Original_qCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCPCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_qCPCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(qCshID,Decimal)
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
        Public Overloads Overridable Function Update(ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal ClearDate As Date, ByVal AmountFC As Double, ByVal AmountSC As Double, ByVal Type As String, ByVal NAVFlag As Short, ByVal qTranID As String, ByVal StockCycle As Integer, ByVal qTrnCode As String, ByVal SettlementLegFlag As Integer, ByVal qCPCode As String, ByVal Details As String, ByVal Original_qCshID As Decimal, ByVal Original_qFundCode As String, ByVal Original_StockCurrency As String, ByVal Original_SetDate As Date, ByVal Original_ClearDate As Date, ByVal Original_AmountFC As Double, ByVal Original_AmountSC As Double, ByVal Original_Type As String, ByVal Original_NAVFlag As Short, ByVal Original_qTranID As String, ByVal Original_StockCycle As Integer, ByVal Original_qTrnCode As String, ByVal Original_SettlementLegFlag As Integer, ByVal Original_qCPCode As String) As Integer
            Return Me.Update(qFundCode, StockCurrency, SetDate, ClearDate, AmountFC, AmountSC, Type, NAVFlag, qTranID, StockCycle, qTrnCode, SettlementLegFlag, qCPCode, Details, Original_qCshID, Original_qFundCode, Original_StockCurrency, Original_SetDate, Original_ClearDate, Original_AmountFC, Original_AmountSC, Original_Type, Original_NAVFlag, Original_qTranID, Original_StockCycle, Original_qTrnCode, Original_SettlementLegFlag, Original_qCPCode, Original_qCshID)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAllCashFlow() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateCshFlowTrnSettlementLegByqCshID(ByVal SettlementLegFlag As Integer, ByVal qCshID As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(SettlementLegFlag,Integer)
            command.Parameters(1).Value = CType(qCshID,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
