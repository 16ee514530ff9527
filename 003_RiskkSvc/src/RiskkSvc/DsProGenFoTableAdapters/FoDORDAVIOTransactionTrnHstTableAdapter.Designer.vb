Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProGenFoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class FoDORDAVIOTransactionTrnHstTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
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
            tableMapping.DataSetTable = "FoDORDAVIOTransactionTrnHst"
            tableMapping.ColumnMappings.Add("HistoryDate", "HistoryDate")
            tableMapping.ColumnMappings.Add("qTempTrnID", "qTempTrnID")
            tableMapping.ColumnMappings.Add("qBatchID", "qBatchID")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("qTrnCode", "qTrnCode")
            tableMapping.ColumnMappings.Add("qTranMethod", "qTranMethod")
            tableMapping.ColumnMappings.Add("qProductType", "qProductType")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("qUniqueRef", "qUniqueRef")
            tableMapping.ColumnMappings.Add("AccDate", "AccDate")
            tableMapping.ColumnMappings.Add("TradeDate", "TradeDate")
            tableMapping.ColumnMappings.Add("SettleDate", "SettleDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("SettCurrency", "SettCurrency")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("TranPrice", "TranPrice")
            tableMapping.ColumnMappings.Add("ExchgRateSF", "ExchgRateSF")
            tableMapping.ColumnMappings.Add("GrossProceed", "GrossProceed")
            tableMapping.ColumnMappings.Add("NetProceed", "NetProceed")
            tableMapping.ColumnMappings.Add("NetProceedFC", "NetProceedFC")
            tableMapping.ColumnMappings.Add("SaleCostFC", "SaleCostFC")
            tableMapping.ColumnMappings.Add("SaleCostSC", "SaleCostSC")
            tableMapping.ColumnMappings.Add("BuyParcelID", "BuyParcelID")
            tableMapping.ColumnMappings.Add("YieldRate", "YieldRate")
            tableMapping.ColumnMappings.Add("AccInt", "AccInt")
            tableMapping.ColumnMappings.Add("InterestToMaturity", "InterestToMaturity")
            tableMapping.ColumnMappings.Add("RolloverFlag", "RolloverFlag")
            tableMapping.ColumnMappings.Add("IslamicFlag", "IslamicFlag")
            tableMapping.ColumnMappings.Add("ExpBrokerageFee", "ExpBrokerageFee")
            tableMapping.ColumnMappings.Add("ExpClearingFee", "ExpClearingFee")
            tableMapping.ColumnMappings.Add("ExpStampDuty", "ExpStampDuty")
            tableMapping.ColumnMappings.Add("ExpTax", "ExpTax")
            tableMapping.ColumnMappings.Add("ExpOtherFee", "ExpOtherFee")
            tableMapping.ColumnMappings.Add("CorpExIncome", "CorpExIncome")
            tableMapping.ColumnMappings.Add("CorpExTax", "CorpExTax")
            tableMapping.ColumnMappings.Add("CorpExFee", "CorpExFee")
            tableMapping.ColumnMappings.Add("CorpExSettCurrency", "CorpExSettCurrency")
            tableMapping.ColumnMappings.Add("OtherRef", "OtherRef")
            tableMapping.ColumnMappings.Add("ExercisePrice", "ExercisePrice")
            tableMapping.ColumnMappings.Add("ExerciseDate", "ExerciseDate")
            tableMapping.ColumnMappings.Add("CallDate", "CallDate")
            tableMapping.ColumnMappings.Add("LCD", "LCD")
            tableMapping.ColumnMappings.Add("NCD", "NCD")
            tableMapping.ColumnMappings.Add("NewStockCode", "NewStockCode")
            tableMapping.ColumnMappings.Add("CurrencyPair", "CurrencyPair")
            tableMapping.ColumnMappings.Add("UploadFlag", "UploadFlag")
            tableMapping.ColumnMappings.Add("ErrDesc", "ErrDesc")
            tableMapping.ColumnMappings.Add("ValidationResult", "ValidationResult")
            tableMapping.ColumnMappings.Add("FileCategory", "FileCategory")
            tableMapping.ColumnMappings.Add("RecordSeq", "RecordSeq")
            tableMapping.ColumnMappings.Add("qAssetAccType", "qAssetAccType")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT HistoryDate, qTempTrnID, qBatchID, qFundCode, qStockCode, qTrnCode, qTranMethod, qProductType, qCPCode, qUniqueRef, AccDate, TradeDate, SettleDate, MaturityDate, SettCurrency, UnitFaceValue, TranPrice, ExchgRateSF, GrossProceed, NetProceed, NetProceedFC, SaleCostFC, SaleCostSC, BuyParcelID, YieldRate, AccInt, InterestToMaturity, RolloverFlag, IslamicFlag, ExpBrokerageFee, ExpClearingFee, ExpStampDuty, ExpTax, ExpOtherFee, CorpExIncome, CorpExTax, CorpExFee, CorpExSettCurrency, OtherRef, ExercisePrice, ExerciseDate, CallDate, LCD, NCD, NewStockCode, CurrencyPair, UploadFlag, ErrDesc, ValidationResult, FileCategory, RecordSeq, qAssetAccType FROM FoDORDAVIOTransactionTrnHst"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.sp_ArchFoDORDAVIOTransactionTrn"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BizDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ArchFoDORDAVIOTransactionTrn(ByVal BizDate As Date) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(1).Value = CType(BizDate,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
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
