Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProGenBoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockTableAdapter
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
            tableMapping.DataSetTable = "pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStock"
            tableMapping.ColumnMappings.Add("qMasterFlag", "qMasterFlag")
            tableMapping.ColumnMappings.Add("HistoryDate", "HistoryDate")
            tableMapping.ColumnMappings.Add("ParcelID", "ParcelID")
            tableMapping.ColumnMappings.Add("qMasterID", "qMasterID")
            tableMapping.ColumnMappings.Add("PurchaseDate", "PurchaseDate")
            tableMapping.ColumnMappings.Add("MarketValueDate", "MarketValueDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("FundName", "FundName")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("CostSC", "CostSC")
            tableMapping.ColumnMappings.Add("CostFC", "CostFC")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("BookValue", "BookValue")
            tableMapping.ColumnMappings.Add("BookValue1Int", "BookValue1Int")
            tableMapping.ColumnMappings.Add("MarketValueSC", "MarketValueSC")
            tableMapping.ColumnMappings.Add("MarketValueFC", "MarketValueFC")
            tableMapping.ColumnMappings.Add("LastMarketValue", "LastMarketValue")
            tableMapping.ColumnMappings.Add("AccruedInterest", "AccruedInterest")
            tableMapping.ColumnMappings.Add("LCD", "LCD")
            tableMapping.ColumnMappings.Add("NCD", "NCD")
            tableMapping.ColumnMappings.Add("UTFlag", "UTFlag")
            tableMapping.ColumnMappings.Add("PurchaseYTM", "PurchaseYTM")
            tableMapping.ColumnMappings.Add("PriceCurr", "PriceCurr")
            tableMapping.ColumnMappings.Add("Frequency", "Frequency")
            tableMapping.ColumnMappings.Add("DayCountBasis", "DayCountBasis")
            tableMapping.ColumnMappings.Add("FixedRate", "FixedRate")
            tableMapping.ColumnMappings.Add("ValueYTM", "ValueYTM")
            tableMapping.ColumnMappings.Add("fRefPrice", "fRefPrice")
            tableMapping.ColumnMappings.Add("WSPrice", "WSPrice")
            tableMapping.ColumnMappings.Add("ValCode", "ValCode")
            tableMapping.ColumnMappings.Add("FloatIndex", "FloatIndex")
            tableMapping.ColumnMappings.Add("SecFixedRate", "SecFixedRate")
            tableMapping.ColumnMappings.Add("SecFloatIndex", "SecFloatIndex")
            tableMapping.ColumnMappings.Add("SecondPrincipal", "SecondPrincipal")
            tableMapping.ColumnMappings.Add("DerType", "DerType")
            tableMapping.ColumnMappings.Add("SwapExRate", "SwapExRate")
            tableMapping.ColumnMappings.Add("StockCurrency", "StockCurrency")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT qMasterFlag, HistoryDate,ParcelID, Mst.qMasterID, PurchaseDate, MarketVal"& _ 
                "ueDate, MaturityDate, Mst.qFundCode as qFundCode, Fund.FundName, SecSdf.qStockCo"& _ 
                "de,  UnitFaceValue, CostSC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"CostFC, Status, Mst.BookValue, BookValue1Int, "& _ 
                "MarketValueSC, MarketValueFC, LastMarketValue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AccruedInterest, Mst.LCD, Mst."& _ 
                "NCD, Fund.UTFlag,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Mst.PurchaseYTM, Mst.ValueYTM, Mst.PriceCurr, MstExt.Freq"& _ 
                "uency , MstExt.DayCountBasis, MstExt.FixedRate, MstExt.SecFixedRate, Mst.fRefPri"& _ 
                "ce, MstExt.WSPrice, MstExt.ValCode, MstExt.FloatIndex, MstExt.SecFloatIndex, Mst"& _ 
                "Ext.SecondPrincipal, MstExt.DerType, MstExt.SwapExRate, SecSdf.StockCurrency"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM BoDORDAVIOP"& _ 
                "ositionMstHst AS Mst INNER JOIN dbo.fn_GetFundListByCompany(@CompanyID)as Fund O"& _ 
                "N Mst.qFundCode = Fund.qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN aaDORDAVIOSecuritySdf SecSdf ON Mst.q"& _ 
                "StockCode = SecSdf.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"LEFT OUTER JOIN BoDORDAVIOMasterExt MstExt ON Mst.qM"& _ 
                "asterID = MstExt.qMasterID AND Mst.qMasterID = MstExt.qEventTrxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (qMast"& _ 
                "erFlag = 1) AND (mst.qProductType = 'IRS') AND Fund.ShadowFlag = 0"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT qMasterFlag, HistoryDate,ParcelID, Mst.qMasterID, PurchaseDate, MarketVal"& _ 
                "ueDate, MaturityDate, Mst.qFundCode as qFundCode, Fund.FundName, Mst.qStockCode,"& _ 
                "  UnitFaceValue, CostSC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"CostFC, Status, Mst.BookValue, BookValue1Int, Mark"& _ 
                "etValueSC, MarketValueFC, LastMarketValue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AccruedInterest, Mst.LCD, Mst.NCD, "& _ 
                "Fund.UTFlag,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Mst.PurchaseYTM, Mst.ValueYTM, Mst.PriceCurr, MstExt.Frequency "& _ 
                ", MstExt.DayCountBasis, MstExt.FixedRate, MstExt.SecFixedRate, Mst.fRefPrice, Ms"& _ 
                "tExt.WSPrice, MstExt.ValCode, MstExt.FloatIndex, MstExt.SecFloatIndex,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"MstExt.Seco"& _ 
                "ndPrincipal, MstExt.DerType, MstExt.SwapExRate, SecSdf.StockCurrency"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM BoDORDAVIOP"& _ 
                "ositionMstHst AS Mst INNER JOIN dbo.fn_GetFundListByCompany(@CompanyID) as Fund "& _ 
                "ON Mst.qFundCode = Fund.qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN aaDORDAVIOSecuritySdf SecSdf ON Mst."& _ 
                "qStockCode = SecSdf.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"LEFT OUTER JOIN BoDORDAVIOMasterExt MstExt ON Mst"& _ 
                ".qMasterID = MstExt.qMasterID AND Mst.qMasterID = MstExt.qEventTrxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (qM"& _ 
                "asterFlag = 1) AND (Mst.qProductType = 'IRS') AND (Mst.qFundCode LIKE @FundCode)"& _ 
                " AND (Mst.qStockCode LIKE @StockCode) AND Fund.ShadowFlag = 0"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT qMasterFlag, HistoryDate,ParcelID, Mst.qMasterID, PurchaseDate, MarketVal"& _ 
                "ueDate, MaturityDate, Mst.qFundCode as qFundCode, Fund.FundName, SecSdf.qStockCo"& _ 
                "de,  UnitFaceValue, CostSC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"CostFC, Status, Mst.BookValue, BookValue1Int, "& _ 
                "MarketValueSC, MarketValueFC, LastMarketValue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AccruedInterest, Mst.LCD, Mst."& _ 
                "NCD, Fund.UTFlag,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Mst.PurchaseYTM, Mst.ValueYTM, Mst.PriceCurr, MstExt.Freq"& _ 
                "uency , MstExt.DayCountBasis, MstExt.FixedRate, MstExt.SecFixedRate, Mst.fRefPri"& _ 
                "ce, MstExt.WSPrice, MstExt.ValCode, MstExt.FloatIndex, MstExt.SecFloatIndex, Mst"& _ 
                "Ext.SecondPrincipal, MstExt.DerType, MstExt.SwapExRate, SecSdf.StockCurrency "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FR"& _ 
                "OM BoDORDAVIOPositionMstHst AS Mst INNER JOIN dbo.fn_GetFundListByCompany(@CompanyID)"& _ 
                "as Fund ON Mst.qFundCode = Fund.qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN aaDORDAVIOSecuritySdf SecSdf O"& _ 
                "N Mst.qStockCode = SecSdf.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"LEFT OUTER JOIN BoDORDAVIOMasterExt MstExt "& _ 
                "ON Mst.qMasterID = MstExt.qMasterID AND Mst.qMasterID = MstExt.qEventTrxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE ("& _ 
                "qMasterFlag = 1) AND (mst.qProductType = 'IRS') AND (Mst.qStockCode = @StockCode)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AN"& _ 
                "D Fund.ShadowFlag = 0"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT qMasterFlag, HistoryDate,ParcelID, Mst.qMasterID, PurchaseDate, MarketVal"& _ 
                "ueDate, MaturityDate, Mst.qFundCode as qFundCode, Fund.FundName, SecSdf.qStockCo"& _ 
                "de,  UnitFaceValue, CostSC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"CostFC, Status, Mst.BookValue, BookValue1Int, "& _ 
                "MarketValueSC, MarketValueFC, LastMarketValue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AccruedInterest, Mst.LCD, Mst."& _ 
                "NCD, Fund.UTFlag,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Mst.PurchaseYTM, Mst.ValueYTM, Mst.PriceCurr, MstExt.Freq"& _ 
                "uency , MstExt.DayCountBasis, MstExt.FixedRate, MstExt.SecFixedRate, Mst.fRefPri"& _ 
                "ce, MstExt.WSPrice, MstExt.ValCode, MstExt.FloatIndex, MstExt.SecFloatIndex, Mst"& _ 
                "Ext.SecondPrincipal, MstExt.DerType, MstExt.SwapExRate, SecSdf.StockCurrency"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                " BoDORDAVIOPositionMstHst AS Mst INNER JOIN dbo.fn_GetFundListByCompany(@CompanyID)as"& _ 
                " Fund ON Mst.qFundCode = Fund.qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN aaDORDAVIOSecuritySdf SecSdf ON "& _ 
                "Mst.qStockCode = SecSdf.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"LEFT OUTER JOIN BoDORDAVIOMasterExt MstExt ON "& _ 
                "Mst.qMasterID = MstExt.qMasterID AND Mst.qMasterID = MstExt.qEventTrxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE ("& _ 
                "qMasterFlag = 1) AND (mst.qProductType = 'IRS') AND Mst.NCD = @NCDDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND Mst"& _ 
                "Ext.DerType LIKE @DerType AND Mst.qFundCode LIKE @FundCode AND Mst.qStockCode LI"& _ 
                "KE @StockCode AND Mst.NCD <Mst.MaturityDate AND Mst.CloseCycle = @iCycle AND Mst"& _ 
                ".Status = 'A'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND Fund.ShadowFlag = 0"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCDDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "NCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DerType", Global.System.Data.SqlDbType.NVarChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "DerType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iCycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseCycle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal CompanyID As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (CompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyID,String)
            End If
            Dim dataTable As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable = New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetCurrentIRSHoldingByFundNStock(ByVal CompanyID As String, ByVal FundCode As String, ByVal StockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyID,String)
            End If
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FundCode,String)
            End If
            If (StockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(StockCode,String)
            End If
            Dim dataTable As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable = New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetCurrentIRSHoldingByStock(ByVal CompanyID As String, ByVal StockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyID,String)
            End If
            If (StockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StockCode,String)
            End If
            Dim dataTable As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable = New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetFixingCurrentIRSHolding(ByVal CompanyID As String, ByVal NCDDate As Date, ByVal DerType As String, ByVal FundCode As String, ByVal StockCode As String, ByVal iCycle As Integer) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (CompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyID,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(NCDDate,Date)
            If (DerType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DerType")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DerType,String)
            End If
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(FundCode,String)
            End If
            If (StockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCode")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(StockCode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(5).Value = CType(iCycle,Integer)
            Dim dataTable As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable = New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
