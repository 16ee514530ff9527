Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProGenBoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pvBoDORDAVIOPositionMstExtHstTableAdapter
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
            tableMapping.DataSetTable = "pvBoDORDAVIOPositionMstExtHst"
            tableMapping.ColumnMappings.Add("qMasterFlag", "qMasterFlag")
            tableMapping.ColumnMappings.Add("HistoryDate", "HistoryDate")
            tableMapping.ColumnMappings.Add("qMasterID", "qMasterID")
            tableMapping.ColumnMappings.Add("qProductType", "qProductType")
            tableMapping.ColumnMappings.Add("PurchaseDate", "PurchaseDate")
            tableMapping.ColumnMappings.Add("MarketValueDate", "MarketValueDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("ParcelID", "ParcelID")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("CostSC", "CostSC")
            tableMapping.ColumnMappings.Add("CostFC", "CostFC")
            tableMapping.ColumnMappings.Add("DevCostFC", "DevCostFC")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("BookValue", "BookValue")
            tableMapping.ColumnMappings.Add("BookValue1Int", "BookValue1Int")
            tableMapping.ColumnMappings.Add("MarketValueSC", "MarketValueSC")
            tableMapping.ColumnMappings.Add("MarketValueFC", "MarketValueFC")
            tableMapping.ColumnMappings.Add("RefMarketValueFC", "RefMarketValueFC")
            tableMapping.ColumnMappings.Add("LastMarketValue", "LastMarketValue")
            tableMapping.ColumnMappings.Add("ExchgRate", "ExchgRate")
            tableMapping.ColumnMappings.Add("UnrealisedGainsStock", "UnrealisedGainsStock")
            tableMapping.ColumnMappings.Add("DRGainsStock", "DRGainsStock")
            tableMapping.ColumnMappings.Add("CRGainsStock", "CRGainsStock")
            tableMapping.ColumnMappings.Add("UnrealisedGainsExchg", "UnrealisedGainsExchg")
            tableMapping.ColumnMappings.Add("DRGainsExchg", "DRGainsExchg")
            tableMapping.ColumnMappings.Add("CRGainsExchg", "CRGainsExchg")
            tableMapping.ColumnMappings.Add("TIncome", "TIncome")
            tableMapping.ColumnMappings.Add("TRealisedGain", "TRealisedGain")
            tableMapping.ColumnMappings.Add("TRealisedGainFX", "TRealisedGainFX")
            tableMapping.ColumnMappings.Add("TUnrealisedGainsStock", "TUnrealisedGainsStock")
            tableMapping.ColumnMappings.Add("TUnrealisedGainsExchg", "TUnrealisedGainsExchg")
            tableMapping.ColumnMappings.Add("ValGains", "ValGains")
            tableMapping.ColumnMappings.Add("CheckValReturn", "CheckValReturn")
            tableMapping.ColumnMappings.Add("Ratio", "Ratio")
            tableMapping.ColumnMappings.Add("PriceCurr", "PriceCurr")
            tableMapping.ColumnMappings.Add("PurchaseYTM", "PurchaseYTM")
            tableMapping.ColumnMappings.Add("ValueYTM", "ValueYTM")
            tableMapping.ColumnMappings.Add("AccruedInterest", "AccruedInterest")
            tableMapping.ColumnMappings.Add("DRAccruedInt", "DRAccruedInt")
            tableMapping.ColumnMappings.Add("CRAccruedInt", "CRAccruedInt")
            tableMapping.ColumnMappings.Add("AmortAccreation", "AmortAccreation")
            tableMapping.ColumnMappings.Add("DRAmortAccre", "DRAmortAccre")
            tableMapping.ColumnMappings.Add("CRAmortAccre", "CRAmortAccre")
            tableMapping.ColumnMappings.Add("Diminution", "Diminution")
            tableMapping.ColumnMappings.Add("DRDiminution", "DRDiminution")
            tableMapping.ColumnMappings.Add("CRDiminution", "CRDiminution")
            tableMapping.ColumnMappings.Add("qBankAccNo", "qBankAccNo")
            tableMapping.ColumnMappings.Add("qIntSector", "qIntSector")
            tableMapping.ColumnMappings.Add("qRank", "qRank")
            tableMapping.ColumnMappings.Add("Board", "Board")
            tableMapping.ColumnMappings.Add("CloseCycle", "CloseCycle")
            tableMapping.ColumnMappings.Add("LCD", "LCD")
            tableMapping.ColumnMappings.Add("NCD", "NCD")
            tableMapping.ColumnMappings.Add("BndCalc_c", "BndCalc_c")
            tableMapping.ColumnMappings.Add("ExFaceValue", "ExFaceValue")
            tableMapping.ColumnMappings.Add("ExPreAcq", "ExPreAcq")
            tableMapping.ColumnMappings.Add("ExPreAcqSC", "ExPreAcqSC")
            tableMapping.ColumnMappings.Add("PreAcqSC", "PreAcqSC")
            tableMapping.ColumnMappings.Add("TestValue", "TestValue")
            tableMapping.ColumnMappings.Add("vaHedgeTagKey", "vaHedgeTagKey")
            tableMapping.ColumnMappings.Add("iMultiEvtFlag", "iMultiEvtFlag")
            tableMapping.ColumnMappings.Add("fPriceMultiple", "fPriceMultiple")
            tableMapping.ColumnMappings.Add("fRefPrice", "fRefPrice")
            tableMapping.ColumnMappings.Add("iDelta", "iDelta")
            tableMapping.ColumnMappings.Add("ValFlag", "ValFlag")
            tableMapping.ColumnMappings.Add("Duration", "Duration")
            tableMapping.ColumnMappings.Add("MaturityProfit", "MaturityProfit")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("qLoanAccCode", "qLoanAccCode")
            tableMapping.ColumnMappings.Add("IntEarned", "IntEarned")
            tableMapping.ColumnMappings.Add("IntPaid", "IntPaid")
            tableMapping.ColumnMappings.Add("IntCapitalise", "IntCapitalise")
            tableMapping.ColumnMappings.Add("PenaltyIntPaid", "PenaltyIntPaid")
            tableMapping.ColumnMappings.Add("ExpensePaid", "ExpensePaid")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT        BoDORDAVIOPositionMstHst.*, BoDORDAVIOMasterExtHst.qLoanAccCode, BoDORDAVIOMaster"& _ 
                "ExtHst.IntEarned, BoDORDAVIOMasterExtHst.IntPaid, BoDORDAVIOMasterExtHst.IntCapitalise, Bo"& _ 
                "DORDAVIOMasterExtHst.PenaltyIntPaid, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BoDORDAVIOMasterExtHst.ExpensePaid"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionMstHst INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BoDORDAVIOMasterExt"& _ 
                "Hst ON BoDORDAVIOPositionMstHst.qMasterFlag = BoDORDAVIOMasterExtHst.qMasterFlag AND BoDORDAVIOP"& _ 
                "ositionMstHst.qMasterID = BoDORDAVIOMasterExtHst.qMasterID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND BoDORDAVIOPositionMstHst.HistoryDate = BoDORDAVIOMasterExtHst.HistoryDate"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        BoDORDAVIOPositionMstHst.*, BoDORDAVIOMasterExtHst.qLoanAccCode, BoDORDAVIOMaster"& _ 
                "ExtHst.IntEarned, BoDORDAVIOMasterExtHst.IntPaid, BoDORDAVIOMasterExtHst.IntCapitalise, Bo"& _ 
                "DORDAVIOMasterExtHst.PenaltyIntPaid, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BoDORDAVIOMasterExtHst.ExpensePaid"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionMstHst INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BoDORDAVIOMasterExt"& _ 
                "Hst ON BoDORDAVIOPositionMstHst.qMasterFlag = BoDORDAVIOMasterExtHst.qMasterFlag AND BoDORDAVIOP"& _ 
                "ositionMstHst.qMasterID = BoDORDAVIOMasterExtHst.qMasterID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND BoDORDAVIOPositionMstHst.HistoryDate = BoDORDAVIOMasterExtHst.HistoryDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE qLoanAcc"& _ 
                "Code LIKE @LoanAccCode AND qFundCode LIKE @FundCode AND BoDORDAVIOPositionMstHst.qMas"& _ 
                "terFlag = 1 AND qProductType = 'LON' AND Status = 'A'"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoanAccCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qLoanAccCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        BoDORDAVIOPositionMstHst.*, BoDORDAVIOMasterExtHst.qLoanAccCode, BoDORDAVIOMaster"& _ 
                "ExtHst.IntEarned, BoDORDAVIOMasterExtHst.IntPaid, BoDORDAVIOMasterExtHst.IntCapitalise, Bo"& _ 
                "DORDAVIOMasterExtHst.PenaltyIntPaid, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BoDORDAVIOMasterExtHst.ExpensePaid"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoDORDAVIOPositionMstHst INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BoDORDAVIOMasterExt"& _ 
                "Hst ON BoDORDAVIOPositionMstHst.qMasterFlag = BoDORDAVIOMasterExtHst.qMasterFlag AND BoDORDAVIOP"& _ 
                "ositionMstHst.qMasterID = BoDORDAVIOMasterExtHst.qMasterID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND BoDORDAVIOPositionMstHst.HistoryDate = BoDORDAVIOMasterExtHst.HistoryDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE qLoanAcc"& _ 
                "Code LIKE @LoanAccCode AND qFundCode LIKE @FundCode AND MaturityDate = @dtMaturi"& _ 
                "tyDate AND BoDORDAVIOPositionMstHst.qMasterFlag = 1 AND qProductType = 'LON' AND Stat"& _ 
                "us = 'A'"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoanAccCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qLoanAccCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtMaturityDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MaturityDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable = New DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetCurLoanHoldingByLoanAccCodeNFundCode(ByVal LoanAccCode As String, ByVal FundCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (LoanAccCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoanAccCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LoanAccCode,String)
            End If
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            Dim dataTable As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable = New DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetCurLoanHoldingByLoanAccCodeNFundCodeNMatDate(ByVal LoanAccCode As String, ByVal FundCode As String, ByVal dtMaturityDate As Date) As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (LoanAccCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoanAccCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LoanAccCode,String)
            End If
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(dtMaturityDate,Date)
            Dim dataTable As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable = New DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
