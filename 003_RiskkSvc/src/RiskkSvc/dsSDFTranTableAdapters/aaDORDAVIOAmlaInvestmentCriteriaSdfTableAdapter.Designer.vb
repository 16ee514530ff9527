Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFTranTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class aaDORDAVIOAmlaInvestmentCriteriaSdfTableAdapter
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
            tableMapping.DataSetTable = "aaDORDAVIOAmlaInvestmentCriteriaSdf"
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("InvestmentMandate", "InvestmentMandate")
            tableMapping.ColumnMappings.Add("InvestmentAmount", "InvestmentAmount")
            tableMapping.ColumnMappings.Add("CashInvestment", "CashInvestment")
            tableMapping.ColumnMappings.Add("BondInvestment", "BondInvestment")
            tableMapping.ColumnMappings.Add("StockInvestment", "StockInvestment")
            tableMapping.ColumnMappings.Add("UnitTrustInvestment", "UnitTrustInvestment")
            tableMapping.ColumnMappings.Add("ForeignSecInvestment", "ForeignSecInvestment")
            tableMapping.ColumnMappings.Add("EthicalFundInvestment", "EthicalFundInvestment")
            tableMapping.ColumnMappings.Add("SyariahStockInvestment", "SyariahStockInvestment")
            tableMapping.ColumnMappings.Add("IPOInvestment", "IPOInvestment")
            tableMapping.ColumnMappings.Add("OthersInvestment", "OthersInvestment")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [aaDORDAVIOAmlaInvestmentCriteriaSdf] WHERE (([qFundCode] = @Original_qFu"& _ 
                "ndCode) AND ([InvestmentMandate] = @Original_InvestmentMandate) AND ([Investment"& _ 
                "Amount] = @Original_InvestmentAmount) AND ([CashInvestment] = @Original_CashInve"& _ 
                "stment) AND ([BondInvestment] = @Original_BondInvestment) AND ([StockInvestment]"& _ 
                " = @Original_StockInvestment) AND ([UnitTrustInvestment] = @Original_UnitTrustIn"& _ 
                "vestment) AND ([ForeignSecInvestment] = @Original_ForeignSecInvestment) AND ([Et"& _ 
                "hicalFundInvestment] = @Original_EthicalFundInvestment) AND ([SyariahStockInvest"& _ 
                "ment] = @Original_SyariahStockInvestment) AND ([IPOInvestment] = @Original_IPOIn"& _ 
                "vestment) AND ([OthersInvestment] = @Original_OthersInvestment))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvestmentMandate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestmentMandate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvestmentAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestmentAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BondInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BondInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StockInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitTrustInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitTrustInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ForeignSecInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ForeignSecInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EthicalFundInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EthicalFundInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SyariahStockInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SyariahStockInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IPOInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPOInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OthersInvestment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthersInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [aaDORDAVIOAmlaInvestmentCriteriaSdf] ([qFundCode], [InvestmentMandate], ["& _ 
                "InvestmentAmount], [CashInvestment], [BondInvestment], [StockInvestment], [UnitT"& _ 
                "rustInvestment], [ForeignSecInvestment], [EthicalFundInvestment], [SyariahStockI"& _ 
                "nvestment], [IPOInvestment], [OthersInvestment]) VALUES (@qFundCode, @Investment"& _ 
                "Mandate, @InvestmentAmount, @CashInvestment, @BondInvestment, @StockInvestment, "& _ 
                "@UnitTrustInvestment, @ForeignSecInvestment, @EthicalFundInvestment, @SyariahSto"& _ 
                "ckInvestment, @IPOInvestment, @OthersInvestment);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qFundCode, Investmen"& _ 
                "tMandate, InvestmentAmount, CashInvestment, BondInvestment, StockInvestment, Uni"& _ 
                "tTrustInvestment, ForeignSecInvestment, EthicalFundInvestment, SyariahStockInves"& _ 
                "tment, IPOInvestment, OthersInvestment FROM aaDORDAVIOAmlaInvestmentCriteriaSdf WHERE"& _ 
                " (qFundCode = @qFundCode)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvestmentMandate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestmentMandate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvestmentAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestmentAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BondInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BondInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitTrustInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitTrustInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ForeignSecInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ForeignSecInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EthicalFundInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EthicalFundInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SyariahStockInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SyariahStockInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IPOInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPOInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthersInvestment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthersInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [aaDORDAVIOAmlaInvestmentCriteriaSdf] SET [qFundCode] = @qFundCode, [Investment"& _ 
                "Mandate] = @InvestmentMandate, [InvestmentAmount] = @InvestmentAmount, [CashInve"& _ 
                "stment] = @CashInvestment, [BondInvestment] = @BondInvestment, [StockInvestment]"& _ 
                " = @StockInvestment, [UnitTrustInvestment] = @UnitTrustInvestment, [ForeignSecIn"& _ 
                "vestment] = @ForeignSecInvestment, [EthicalFundInvestment] = @EthicalFundInvestm"& _ 
                "ent, [SyariahStockInvestment] = @SyariahStockInvestment, [IPOInvestment] = @IPOI"& _ 
                "nvestment, [OthersInvestment] = @OthersInvestment WHERE (([qFundCode] = @Origina"& _ 
                "l_qFundCode) AND ([InvestmentMandate] = @Original_InvestmentMandate) AND ([Inves"& _ 
                "tmentAmount] = @Original_InvestmentAmount) AND ([CashInvestment] = @Original_Cas"& _ 
                "hInvestment) AND ([BondInvestment] = @Original_BondInvestment) AND ([StockInvest"& _ 
                "ment] = @Original_StockInvestment) AND ([UnitTrustInvestment] = @Original_UnitTr"& _ 
                "ustInvestment) AND ([ForeignSecInvestment] = @Original_ForeignSecInvestment) AND"& _ 
                " ([EthicalFundInvestment] = @Original_EthicalFundInvestment) AND ([SyariahStockI"& _ 
                "nvestment] = @Original_SyariahStockInvestment) AND ([IPOInvestment] = @Original_"& _ 
                "IPOInvestment) AND ([OthersInvestment] = @Original_OthersInvestment));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SEL"& _ 
                "ECT qFundCode, InvestmentMandate, InvestmentAmount, CashInvestment, BondInvestme"& _ 
                "nt, StockInvestment, UnitTrustInvestment, ForeignSecInvestment, EthicalFundInves"& _ 
                "tment, SyariahStockInvestment, IPOInvestment, OthersInvestment FROM aaDORDAVIOAmlaInv"& _ 
                "estmentCriteriaSdf WHERE (qFundCode = @qFundCode)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvestmentMandate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestmentMandate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvestmentAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestmentAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BondInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BondInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitTrustInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitTrustInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ForeignSecInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ForeignSecInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EthicalFundInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EthicalFundInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SyariahStockInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SyariahStockInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IPOInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPOInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthersInvestment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthersInvestment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvestmentMandate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestmentMandate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvestmentAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvestmentAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BondInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BondInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StockInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitTrustInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitTrustInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ForeignSecInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ForeignSecInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EthicalFundInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EthicalFundInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SyariahStockInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SyariahStockInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IPOInvestment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPOInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OthersInvestment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthersInvestment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT aaDORDAVIOAmlaInvestmentCriteriaSdf.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOAmlaInvestmentCrit"& _ 
                "eriaSdf"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT qFundCode, InvestmentMandate, InvestmentAmount, CashInvestment, BondInvestm"& _ 
                "ent, StockInvestment, UnitTrustInvestment, ForeignSecInvestment, EthicalFundInve"& _ 
                "stment, SyariahStockInvestment, IPOInvestment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  OthersInves"& _ 
                "tment"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOAmlaInvestmentCriteriaSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qFundCode = @FundC"& _ 
                "ode)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable = New dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByFundCode(ByVal FundCode As String) As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundCode,String)
            End If
            Dim dataTable As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable = New dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsSDFTran.aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsSDFTran) As Integer
            Return Me.Adapter.Update(dataSet, "aaDORDAVIOAmlaInvestmentCriteriaSdf")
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
        Public Overloads Overridable Function Delete(ByVal Original_qFundCode As String, ByVal Original_InvestmentMandate As String, ByVal Original_InvestmentAmount As Decimal, ByVal Original_CashInvestment As Short, ByVal Original_BondInvestment As Short, ByVal Original_StockInvestment As Short, ByVal Original_UnitTrustInvestment As Short, ByVal Original_ForeignSecInvestment As Short, ByVal Original_EthicalFundInvestment As Short, ByVal Original_SyariahStockInvestment As Short, ByVal Original_IPOInvestment As Short, ByVal Original_OthersInvestment As String) As Integer
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qFundCode,String)
            End If
            If (Original_InvestmentMandate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvestmentMandate")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_InvestmentMandate,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_InvestmentAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CashInvestment,Short)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_BondInvestment,Short)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_StockInvestment,Short)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_UnitTrustInvestment,Short)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ForeignSecInvestment,Short)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_EthicalFundInvestment,Short)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_SyariahStockInvestment,Short)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_IPOInvestment,Short)
            If (Original_OthersInvestment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OthersInvestment")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_OthersInvestment,String)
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
        Public Overloads Overridable Function Insert(ByVal qFundCode As String, ByVal InvestmentMandate As String, ByVal InvestmentAmount As Decimal, ByVal CashInvestment As Short, ByVal BondInvestment As Short, ByVal StockInvestment As Short, ByVal UnitTrustInvestment As Short, ByVal ForeignSecInvestment As Short, ByVal EthicalFundInvestment As Short, ByVal SyariahStockInvestment As Short, ByVal IPOInvestment As Short, ByVal OthersInvestment As String) As Integer
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qFundCode,String)
            End If
            If (InvestmentMandate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvestmentMandate")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(InvestmentMandate,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(InvestmentAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CashInvestment,Short)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(BondInvestment,Short)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(StockInvestment,Short)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(UnitTrustInvestment,Short)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ForeignSecInvestment,Short)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(EthicalFundInvestment,Short)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(SyariahStockInvestment,Short)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(IPOInvestment,Short)
            If (OthersInvestment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OthersInvestment")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(OthersInvestment,String)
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
        Public Overloads Overridable Function Update(ByVal qFundCode As String, ByVal InvestmentMandate As String, ByVal InvestmentAmount As Decimal, ByVal CashInvestment As Short, ByVal BondInvestment As Short, ByVal StockInvestment As Short, ByVal UnitTrustInvestment As Short, ByVal ForeignSecInvestment As Short, ByVal EthicalFundInvestment As Short, ByVal SyariahStockInvestment As Short, ByVal IPOInvestment As Short, ByVal OthersInvestment As String, ByVal Original_qFundCode As String, ByVal Original_InvestmentMandate As String, ByVal Original_InvestmentAmount As Decimal, ByVal Original_CashInvestment As Short, ByVal Original_BondInvestment As Short, ByVal Original_StockInvestment As Short, ByVal Original_UnitTrustInvestment As Short, ByVal Original_ForeignSecInvestment As Short, ByVal Original_EthicalFundInvestment As Short, ByVal Original_SyariahStockInvestment As Short, ByVal Original_IPOInvestment As Short, ByVal Original_OthersInvestment As String) As Integer
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qFundCode,String)
            End If
            If (InvestmentMandate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvestmentMandate")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(InvestmentMandate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(InvestmentAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CashInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BondInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(StockInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(UnitTrustInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ForeignSecInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(EthicalFundInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SyariahStockInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IPOInvestment,Short)
            If (OthersInvestment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OthersInvestment")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(OthersInvestment,String)
            End If
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_qFundCode,String)
            End If
            If (Original_InvestmentMandate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvestmentMandate")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_InvestmentMandate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_InvestmentAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_CashInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_BondInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_StockInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_UnitTrustInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ForeignSecInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_EthicalFundInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_SyariahStockInvestment,Short)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_IPOInvestment,Short)
            If (Original_OthersInvestment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OthersInvestment")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_OthersInvestment,String)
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
        Public Overloads Overridable Function Update(ByVal InvestmentMandate As String, ByVal InvestmentAmount As Decimal, ByVal CashInvestment As Short, ByVal BondInvestment As Short, ByVal StockInvestment As Short, ByVal UnitTrustInvestment As Short, ByVal ForeignSecInvestment As Short, ByVal EthicalFundInvestment As Short, ByVal SyariahStockInvestment As Short, ByVal IPOInvestment As Short, ByVal OthersInvestment As String, ByVal Original_qFundCode As String, ByVal Original_InvestmentMandate As String, ByVal Original_InvestmentAmount As Decimal, ByVal Original_CashInvestment As Short, ByVal Original_BondInvestment As Short, ByVal Original_StockInvestment As Short, ByVal Original_UnitTrustInvestment As Short, ByVal Original_ForeignSecInvestment As Short, ByVal Original_EthicalFundInvestment As Short, ByVal Original_SyariahStockInvestment As Short, ByVal Original_IPOInvestment As Short, ByVal Original_OthersInvestment As String) As Integer
            Return Me.Update(Original_qFundCode, InvestmentMandate, InvestmentAmount, CashInvestment, BondInvestment, StockInvestment, UnitTrustInvestment, ForeignSecInvestment, EthicalFundInvestment, SyariahStockInvestment, IPOInvestment, OthersInvestment, Original_qFundCode, Original_InvestmentMandate, Original_InvestmentAmount, Original_CashInvestment, Original_BondInvestment, Original_StockInvestment, Original_UnitTrustInvestment, Original_ForeignSecInvestment, Original_EthicalFundInvestment, Original_SyariahStockInvestment, Original_IPOInvestment, Original_OthersInvestment)
        End Function
    End Class
    
End Namespace
