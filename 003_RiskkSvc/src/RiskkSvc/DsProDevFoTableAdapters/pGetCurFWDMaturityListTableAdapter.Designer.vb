Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProDevFoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pGetCurFWDMaturityListTableAdapter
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
            tableMapping.DataSetTable = "pGetCurFWDMaturityList"
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("FundName", "FundName")
            tableMapping.ColumnMappings.Add("ExTradeDate", "ExTradeDate")
            tableMapping.ColumnMappings.Add("ExMaturityDate", "ExMaturityDate")
            tableMapping.ColumnMappings.Add("TranPrice", "TranPrice")
            tableMapping.ColumnMappings.Add("fTranRefPrice", "fTranRefPrice")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("SCNetProceed", "SCNetProceed")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("qCurrencyPair", "qCurrencyPair")
            tableMapping.ColumnMappings.Add("HedgeCurrency", "HedgeCurrency")
            tableMapping.ColumnMappings.Add("SettleCurrency", "SettleCurrency")
            tableMapping.ColumnMappings.Add("qMasterID", "qMasterID")
            tableMapping.ColumnMappings.Add("RollOvrFlag", "RollOvrFlag")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("TradeDate", "TradeDate")
            tableMapping.ColumnMappings.Add("RollTenor", "RollTenor")
            tableMapping.ColumnMappings.Add("FWDRefPrice", "FWDRefPrice")
            tableMapping.ColumnMappings.Add("OrderAmt", "OrderAmt")
            tableMapping.ColumnMappings.Add("Remarks", "Remarks")
            tableMapping.ColumnMappings.Add("iCalcMethod", "iCalcMethod")
            tableMapping.ColumnMappings.Add("qCurTrnID", "qCurTrnID")
            tableMapping.ColumnMappings.Add("Uploaded", "Uploaded")
            tableMapping.ColumnMappings.Add("FixingDate", "FixingDate")
            tableMapping.ColumnMappings.Add("SettFlag", "SettFlag")
            tableMapping.ColumnMappings.Add("qEventTrxID", "qEventTrxID")
            tableMapping.ColumnMappings.Add("ContractNote", "ContractNote")
            tableMapping.ColumnMappings.Add("ValCode", "ValCode")
            tableMapping.ColumnMappings.Add("ReferenceNo", "ReferenceNo")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT A.qFundCode, D.FundName, A.PurchaseDate as ExTradeDate, A.MaturityDate AS"& _ 
                " ExMaturityDate, A.TranPrice, A.fTranRefPrice, A.qStockCode, -(A.UnitFaceValue) "& _ 
                "AS UnitFaceValue,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"A.SCNetProceed, C.qCPCode, C.qCurrencyPair, "& _ 
                "C.qCurrencyCode AS HedgeCurrency, C.qFloatCurrency AS SettleCurrency, A.qMasterI"& _ 
                "D, CASE WHEN ISNULL(E.qCurTrnCloseID,"&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(39)&")="&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(39)&" THEN"& _ 
                " 0 ELSE 1 END AS RollOvrFlag,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ISNULL(E.DEV_MaturityDate,dbo.fn_Work"& _ 
                "Day(DATEADD(DAY,DATEDIFF(DAY,A.PurchaseDate,A.MaturityDate),A.MaturityDate),0,(S"& _ 
                "ELECT qCountryID FROM aaDORDAVIOCompanySdf WHERE qCompanyID = @VaCOID))) AS MaturityDa"& _ 
                "te, A.MaturityDate AS TradeDate,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ISNULL(DATEDIFF(DAY,E.Tra"& _ 
                "deDate,E.DEV_MaturityDate),ISNULL(DATEDIFF(DAY,E.TradeDate,E.DEV_MaturityDate),D"& _ 
                "ATEDIFF(DAY,A.PurchaseDate,A.MaturityDate))) AS RollTenor, ISNULL(E.RefPriceRetai"& _ 
                "l,A.fTranRefPrice) AS FWDRefPrice,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ISNULL(E.DEV_FaceValue,-(A.Unit"& _ 
                "FaceValue)) AS OrderAmt, ISNULL(E.Remarks,"&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(39)&") AS Remarks, C.iCalcMethod,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ISNULL(E.qCurTrn"& _ 
                "ID,"&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(39)&") AS qCurTrnID, ISNULL(E.Uploaded,"&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(39)&") AS Upload"& _ 
                "ed, ISNULL(E.FixingDate,dbo.fn_WorkDay(DATEADD(DAY,DATEDIFF(DAY,A.PurchaseDate,A."& _ 
                "MaturityDate)-2,A.MaturityDate),0,(SELECT qCountryID FROM aaDORDAVIOCompanySdf WHERE "& _ 
                "qCompanyID = @VaCOID))) AS FixingDate, A.SettFlag, A.qEventTrxID, A.ContractNote,"& _ 
                " ISNULL(E.ValCode,"&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(39)&") AS ValCode, ISNULL(E.ReferenceNo,"&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(39)&") AS Referenc"& _ 
                "eNo "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM BoDORDAVIOPositionTrn A"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN aaDORDAVIOSecuritySdf B ON A.qS"& _ 
                "tockCode = B.qStockCode "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN aaDerSecurityPdf C ON B.qDerLink ="& _ 
                " C.qDerLink"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN aaDORDAVIOFundSdf D ON A.qFundCode = D.qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"LEFT OUTER JOI"& _ 
                "N FoCurOrderTrn E ON A.qMasterID = E.qCurTrnCloseID AND E.qTrnCode = "&Global.Microsoft.VisualBasic.ChrW(39)&"WO"&Global.Microsoft.VisualBasic.ChrW(39)&" AND E.Uploaded <> "&Global.Microsoft.VisualBasic.ChrW(39)&"C"&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE A.qTrnCode ="& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(39)&"WC"&Global.Microsoft.VisualBasic.ChrW(39)&" AND A.qProductType = "&Global.Microsoft.VisualBasic.ChrW(39)&"FWD"&Global.Microsoft.VisualBasic.ChrW(39)&" AND A.AccDate =@MaturityDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND dbo.fn_G"& _ 
                "etMax(B.StockCycle,D.FundCycle) = @iCycle AND ReversalFlag = 0 AND A.qFundCode L"& _ 
                "IKE @FundCode AND (A.qFundCode IN (SELECT qFundCode  FROM dbo.fn_GetFundListByUs"& _ 
                "er(@User) AS Fund)) "
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaturityDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AccDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iCycle", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VaCOID", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData(ByVal MaturityDate As Date, ByVal iCycle As Double, ByVal FundCode As String, ByVal VaCOID As String, ByVal User As String) As DsProDevFo.pGetCurFWDMaturityListDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MaturityDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(iCycle,Double)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(FundCode,String)
            End If
            If (VaCOID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VaCOID")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(VaCOID,String)
            End If
            If (User Is Nothing) Then
                Throw New Global.System.ArgumentNullException("User")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(User,String)
            End If
            Dim dataTable As DsProDevFo.pGetCurFWDMaturityListDataTable = New DsProDevFo.pGetCurFWDMaturityListDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
