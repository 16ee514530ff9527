Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProGenGSTTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class BoAAAGSTGAFTrnTableAdapter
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
            tableMapping.DataSetTable = "BoAAAGSTGAFTrn"
            tableMapping.ColumnMappings.Add("qGAFTrnID", "qGAFTrnID")
            tableMapping.ColumnMappings.Add("qScrTrnID", "qScrTrnID")
            tableMapping.ColumnMappings.Add("qScrPolicyNo", "qScrPolicyNo")
            tableMapping.ColumnMappings.Add("ScrUnderlyingValue", "ScrUnderlyingValue")
            tableMapping.ColumnMappings.Add("TaxInvoice", "TaxInvoice")
            tableMapping.ColumnMappings.Add("qRecType", "qRecType")
            tableMapping.ColumnMappings.Add("qClientCode", "qClientCode")
            tableMapping.ColumnMappings.Add("ItemType", "ItemType")
            tableMapping.ColumnMappings.Add("qTaxCode", "qTaxCode")
            tableMapping.ColumnMappings.Add("TrnDate", "TrnDate")
            tableMapping.ColumnMappings.Add("Currency", "Currency")
            tableMapping.ColumnMappings.Add("ExchangeRateSF", "ExchangeRateSF")
            tableMapping.ColumnMappings.Add("ValueOfGood", "ValueOfGood")
            tableMapping.ColumnMappings.Add("GSTRate", "GSTRate")
            tableMapping.ColumnMappings.Add("GSTValue", "GSTValue")
            tableMapping.ColumnMappings.Add("SubmitPeriod", "SubmitPeriod")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BoAAAGSTGAFTrn] WHERE (([qGAFTrnID] = @Original_qGAFTrnID) AND (["& _ 
                "qScrTrnID] = @Original_qScrTrnID) AND ([qScrPolicyNo] = @Original_qScrPolicyNo) "& _ 
                "AND ([ScrUnderlyingValue] = @Original_ScrUnderlyingValue) AND ([TaxInvoice] = @O"& _ 
                "riginal_TaxInvoice) AND ([qRecType] = @Original_qRecType) AND ([qClientCode] = @"& _ 
                "Original_qClientCode) AND ([ItemType] = @Original_ItemType) AND ([qTaxCode] = @O"& _ 
                "riginal_qTaxCode) AND ([TrnDate] = @Original_TrnDate) AND ([Currency] = @Origina"& _ 
                "l_Currency) AND ([ExchangeRateSF] = @Original_ExchangeRateSF) AND ([ValueOfGood]"& _ 
                " = @Original_ValueOfGood) AND ([GSTRate] = @Original_GSTRate) AND ([GSTValue] = "& _ 
                "@Original_GSTValue) AND ([SubmitPeriod] = @Original_SubmitPeriod))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qGAFTrnID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qGAFTrnID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qScrTrnID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qScrTrnID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qScrPolicyNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qScrPolicyNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ScrUnderlyingValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ScrUnderlyingValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxInvoice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxInvoice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qRecType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qRecType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qClientCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qClientCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qTaxCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTaxCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TrnDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrnDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Currency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Currency", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExchangeRateSF", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRateSF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ValueOfGood", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueOfGood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubmitPeriod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubmitPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BoAAAGSTGAFTrn] ([qGAFTrnID], [qScrTrnID], [qScrPolicyNo], [ScrUnde"& _ 
                "rlyingValue], [TaxInvoice], [qRecType], [qClientCode], [ItemType], [qTaxCode], ["& _ 
                "TrnDate], [Currency], [ExchangeRateSF], [ValueOfGood], [GSTRate], [GSTValue], [S"& _ 
                "ubmitPeriod]) VALUES (@qGAFTrnID, @qScrTrnID, @qScrPolicyNo, @ScrUnderlyingValue"& _ 
                ", @TaxInvoice, @qRecType, @qClientCode, @ItemType, @qTaxCode, @TrnDate, @Currency"& _ 
                ", @ExchangeRateSF, @ValueOfGood, @GSTRate, @GSTValue, @SubmitPeriod);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qGAFTrnID, q"& _ 
                "ScrTrnID, qScrPolicyNo, ScrUnderlyingValue, TaxInvoice, qRecType, qClientCode, It"& _ 
                "emType, qTaxCode, TrnDate, Currency, ExchangeRateSF, ValueOfGood, GSTRate, GSTVa"& _ 
                "lue, SubmitPeriod FROM BoAAAGSTGAFTrn WHERE (qGAFTrnID = @qGAFTrnID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qGAFTrnID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qGAFTrnID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qScrTrnID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qScrTrnID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qScrPolicyNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qScrPolicyNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ScrUnderlyingValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ScrUnderlyingValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxInvoice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxInvoice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qRecType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qRecType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qClientCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qClientCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTaxCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTaxCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrnDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Currency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Currency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRateSF", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRateSF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValueOfGood", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueOfGood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubmitPeriod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubmitPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BoAAAGSTGAFTrn] SET [qGAFTrnID] = @qGAFTrnID, [qScrTrnID] = @qScrTrnID, "& _ 
                "[qScrPolicyNo] = @qScrPolicyNo, [ScrUnderlyingValue] = @ScrUnderlyingValue, [Tax"& _ 
                "Invoice] = @TaxInvoice, [qRecType] = @qRecType, [qClientCode] = @qClientCode, [I"& _ 
                "temType] = @ItemType, [qTaxCode] = @qTaxCode, [TrnDate] = @TrnDate, [Currency] ="& _ 
                " @Currency, [ExchangeRateSF] = @ExchangeRateSF, [ValueOfGood] = @ValueOfGood, [G"& _ 
                "STRate] = @GSTRate, [GSTValue] = @GSTValue, [SubmitPeriod] = @SubmitPeriod WHERE"& _ 
                " (([qGAFTrnID] = @Original_qGAFTrnID) AND ([qScrTrnID] = @Original_qScrTrnID) AN"& _ 
                "D ([qScrPolicyNo] = @Original_qScrPolicyNo) AND ([ScrUnderlyingValue] = @Origina"& _ 
                "l_ScrUnderlyingValue) AND ([TaxInvoice] = @Original_TaxInvoice) AND ([qRecType] "& _ 
                "= @Original_qRecType) AND ([qClientCode] = @Original_qClientCode) AND ([ItemType"& _ 
                "] = @Original_ItemType) AND ([qTaxCode] = @Original_qTaxCode) AND ([TrnDate] = @"& _ 
                "Original_TrnDate) AND ([Currency] = @Original_Currency) AND ([ExchangeRateSF] = "& _ 
                "@Original_ExchangeRateSF) AND ([ValueOfGood] = @Original_ValueOfGood) AND ([GSTR"& _ 
                "ate] = @Original_GSTRate) AND ([GSTValue] = @Original_GSTValue) AND ([SubmitPeri"& _ 
                "od] = @Original_SubmitPeriod));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qGAFTrnID, qScrTrnID, qScrPolicyNo, Scr"& _ 
                "UnderlyingValue, TaxInvoice, qRecType, qClientCode, ItemType, qTaxCode, TrnDate,"& _ 
                " Currency, ExchangeRateSF, ValueOfGood, GSTRate, GSTValue, SubmitPeriod FROM Bo"& _ 
                "AAAGSTGAFTrn WHERE (qGAFTrnID = @qGAFTrnID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qGAFTrnID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qGAFTrnID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qScrTrnID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qScrTrnID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qScrPolicyNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qScrPolicyNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ScrUnderlyingValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ScrUnderlyingValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxInvoice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxInvoice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qRecType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qRecType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qClientCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qClientCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTaxCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTaxCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrnDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrnDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Currency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Currency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExchangeRateSF", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRateSF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValueOfGood", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueOfGood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubmitPeriod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubmitPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qGAFTrnID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qGAFTrnID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qScrTrnID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qScrTrnID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qScrPolicyNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qScrPolicyNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ScrUnderlyingValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ScrUnderlyingValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxInvoice", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxInvoice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qRecType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qRecType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qClientCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qClientCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qTaxCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTaxCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TrnDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrnDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Currency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Currency", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExchangeRateSF", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExchangeRateSF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ValueOfGood", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueOfGood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubmitPeriod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubmitPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT BoAAAGSTGAFTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     BoAAAGSTGAFTrn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM BoAAAGSTGAFTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (SubmitPeriod = @Original_SubmitPeriod)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubmitPeriod", Global.System.Data.SqlDbType.NVarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "SubmitPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProGenGST.BoAAAGSTGAFTrnDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsProGenGST.BoAAAGSTGAFTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProGenGST.BoAAAGSTGAFTrnDataTable = New DsProGenGST.BoAAAGSTGAFTrnDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProGenGST.BoAAAGSTGAFTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProGenGST) As Integer
            Return Me.Adapter.Update(dataSet, "BoAAAGSTGAFTrn")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_qGAFTrnID As String,  _
                    ByVal Original_qScrTrnID As String,  _
                    ByVal Original_qScrPolicyNo As String,  _
                    ByVal Original_ScrUnderlyingValue As Decimal,  _
                    ByVal Original_TaxInvoice As String,  _
                    ByVal Original_qRecType As String,  _
                    ByVal Original_qClientCode As String,  _
                    ByVal Original_ItemType As String,  _
                    ByVal Original_qTaxCode As String,  _
                    ByVal Original_TrnDate As Date,  _
                    ByVal Original_Currency As String,  _
                    ByVal Original_ExchangeRateSF As Double,  _
                    ByVal Original_ValueOfGood As Decimal,  _
                    ByVal Original_GSTRate As Double,  _
                    ByVal Original_GSTValue As Decimal,  _
                    ByVal Original_SubmitPeriod As String) As Integer
            If (Original_qGAFTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qGAFTrnID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qGAFTrnID,String)
            End If
            If (Original_qScrTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qScrTrnID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qScrTrnID,String)
            End If
            If (Original_qScrPolicyNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qScrPolicyNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_qScrPolicyNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ScrUnderlyingValue,Decimal)
            If (Original_TaxInvoice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TaxInvoice")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_TaxInvoice,String)
            End If
            If (Original_qRecType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qRecType")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_qRecType,String)
            End If
            If (Original_qClientCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qClientCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_qClientCode,String)
            End If
            If (Original_ItemType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemType")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ItemType,String)
            End If
            If (Original_qTaxCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTaxCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_qTaxCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_TrnDate,Date)
            If (Original_Currency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Currency")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Currency,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ExchangeRateSF,Double)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ValueOfGood,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_GSTRate,Double)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_GSTValue,Decimal)
            If (Original_SubmitPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubmitPeriod")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_SubmitPeriod,String)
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
        Public Overloads Overridable Function Insert( _
                    ByVal qGAFTrnID As String,  _
                    ByVal qScrTrnID As String,  _
                    ByVal qScrPolicyNo As String,  _
                    ByVal ScrUnderlyingValue As Decimal,  _
                    ByVal TaxInvoice As String,  _
                    ByVal qRecType As String,  _
                    ByVal qClientCode As String,  _
                    ByVal ItemType As String,  _
                    ByVal qTaxCode As String,  _
                    ByVal TrnDate As Date,  _
                    ByVal Currency As String,  _
                    ByVal ExchangeRateSF As Double,  _
                    ByVal ValueOfGood As Decimal,  _
                    ByVal GSTRate As Double,  _
                    ByVal GSTValue As Decimal,  _
                    ByVal SubmitPeriod As String) As Integer
            If (qGAFTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qGAFTrnID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qGAFTrnID,String)
            End If
            If (qScrTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qScrTrnID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qScrTrnID,String)
            End If
            If (qScrPolicyNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qScrPolicyNo")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(qScrPolicyNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ScrUnderlyingValue,Decimal)
            If (TaxInvoice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxInvoice")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TaxInvoice,String)
            End If
            If (qRecType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qRecType")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(qRecType,String)
            End If
            If (qClientCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qClientCode")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(qClientCode,String)
            End If
            If (ItemType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemType")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ItemType,String)
            End If
            If (qTaxCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTaxCode")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(qTaxCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(TrnDate,Date)
            If (Currency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Currency")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Currency,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(ExchangeRateSF,Double)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(ValueOfGood,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(GSTRate,Double)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(GSTValue,Decimal)
            If (SubmitPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SubmitPeriod")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SubmitPeriod,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal qGAFTrnID As String,  _
                    ByVal qScrTrnID As String,  _
                    ByVal qScrPolicyNo As String,  _
                    ByVal ScrUnderlyingValue As Decimal,  _
                    ByVal TaxInvoice As String,  _
                    ByVal qRecType As String,  _
                    ByVal qClientCode As String,  _
                    ByVal ItemType As String,  _
                    ByVal qTaxCode As String,  _
                    ByVal TrnDate As Date,  _
                    ByVal Currency As String,  _
                    ByVal ExchangeRateSF As Double,  _
                    ByVal ValueOfGood As Decimal,  _
                    ByVal GSTRate As Double,  _
                    ByVal GSTValue As Decimal,  _
                    ByVal SubmitPeriod As String,  _
                    ByVal Original_qGAFTrnID As String,  _
                    ByVal Original_qScrTrnID As String,  _
                    ByVal Original_qScrPolicyNo As String,  _
                    ByVal Original_ScrUnderlyingValue As Decimal,  _
                    ByVal Original_TaxInvoice As String,  _
                    ByVal Original_qRecType As String,  _
                    ByVal Original_qClientCode As String,  _
                    ByVal Original_ItemType As String,  _
                    ByVal Original_qTaxCode As String,  _
                    ByVal Original_TrnDate As Date,  _
                    ByVal Original_Currency As String,  _
                    ByVal Original_ExchangeRateSF As Double,  _
                    ByVal Original_ValueOfGood As Decimal,  _
                    ByVal Original_GSTRate As Double,  _
                    ByVal Original_GSTValue As Decimal,  _
                    ByVal Original_SubmitPeriod As String) As Integer
            If (qGAFTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qGAFTrnID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qGAFTrnID,String)
            End If
            If (qScrTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qScrTrnID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qScrTrnID,String)
            End If
            If (qScrPolicyNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qScrPolicyNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qScrPolicyNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ScrUnderlyingValue,Decimal)
            If (TaxInvoice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxInvoice")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TaxInvoice,String)
            End If
            If (qRecType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qRecType")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(qRecType,String)
            End If
            If (qClientCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qClientCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(qClientCode,String)
            End If
            If (ItemType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemType")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ItemType,String)
            End If
            If (qTaxCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTaxCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(qTaxCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TrnDate,Date)
            If (Currency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Currency")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Currency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ExchangeRateSF,Double)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ValueOfGood,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(GSTRate,Double)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(GSTValue,Decimal)
            If (SubmitPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SubmitPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SubmitPeriod,String)
            End If
            If (Original_qGAFTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qGAFTrnID")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_qGAFTrnID,String)
            End If
            If (Original_qScrTrnID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qScrTrnID")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_qScrTrnID,String)
            End If
            If (Original_qScrPolicyNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qScrPolicyNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_qScrPolicyNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ScrUnderlyingValue,Decimal)
            If (Original_TaxInvoice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TaxInvoice")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_TaxInvoice,String)
            End If
            If (Original_qRecType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qRecType")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_qRecType,String)
            End If
            If (Original_qClientCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qClientCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_qClientCode,String)
            End If
            If (Original_ItemType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemType")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_ItemType,String)
            End If
            If (Original_qTaxCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTaxCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_qTaxCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_TrnDate,Date)
            If (Original_Currency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Currency")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Currency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_ExchangeRateSF,Double)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ValueOfGood,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_GSTRate,Double)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_GSTValue,Decimal)
            If (Original_SubmitPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubmitPeriod")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_SubmitPeriod,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal qScrTrnID As String,  _
                    ByVal qScrPolicyNo As String,  _
                    ByVal ScrUnderlyingValue As Decimal,  _
                    ByVal TaxInvoice As String,  _
                    ByVal qRecType As String,  _
                    ByVal qClientCode As String,  _
                    ByVal ItemType As String,  _
                    ByVal qTaxCode As String,  _
                    ByVal TrnDate As Date,  _
                    ByVal Currency As String,  _
                    ByVal ExchangeRateSF As Double,  _
                    ByVal ValueOfGood As Decimal,  _
                    ByVal GSTRate As Double,  _
                    ByVal GSTValue As Decimal,  _
                    ByVal SubmitPeriod As String,  _
                    ByVal Original_qGAFTrnID As String,  _
                    ByVal Original_qScrTrnID As String,  _
                    ByVal Original_qScrPolicyNo As String,  _
                    ByVal Original_ScrUnderlyingValue As Decimal,  _
                    ByVal Original_TaxInvoice As String,  _
                    ByVal Original_qRecType As String,  _
                    ByVal Original_qClientCode As String,  _
                    ByVal Original_ItemType As String,  _
                    ByVal Original_qTaxCode As String,  _
                    ByVal Original_TrnDate As Date,  _
                    ByVal Original_Currency As String,  _
                    ByVal Original_ExchangeRateSF As Double,  _
                    ByVal Original_ValueOfGood As Decimal,  _
                    ByVal Original_GSTRate As Double,  _
                    ByVal Original_GSTValue As Decimal,  _
                    ByVal Original_SubmitPeriod As String) As Integer
            Return Me.Update(Original_qGAFTrnID, qScrTrnID, qScrPolicyNo, ScrUnderlyingValue, TaxInvoice, qRecType, qClientCode, ItemType, qTaxCode, TrnDate, Currency, ExchangeRateSF, ValueOfGood, GSTRate, GSTValue, SubmitPeriod, Original_qGAFTrnID, Original_qScrTrnID, Original_qScrPolicyNo, Original_ScrUnderlyingValue, Original_TaxInvoice, Original_qRecType, Original_qClientCode, Original_ItemType, Original_qTaxCode, Original_TrnDate, Original_Currency, Original_ExchangeRateSF, Original_ValueOfGood, Original_GSTRate, Original_GSTValue, Original_SubmitPeriod)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteGAFBySubmitPeriod(ByVal Original_SubmitPeriod As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Original_SubmitPeriod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubmitPeriod")
            Else
                command.Parameters(0).Value = CType(Original_SubmitPeriod,String)
            End If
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
