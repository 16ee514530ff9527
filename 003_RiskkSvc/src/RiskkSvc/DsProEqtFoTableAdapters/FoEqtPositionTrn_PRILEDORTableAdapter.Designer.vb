Namespace RiskkSvc.DsProEqtFoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class FoEqtPositionTrn_PRILEDORTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FoEqtPositionTrn_PRILEDOR"
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qTrnCode", "qTrnCode")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("SettCurrency", "SettCurrency")
            tableMapping.ColumnMappings.Add("OrderGrpID", "OrderGrpID")
            tableMapping.ColumnMappings.Add("AlloQty", "AlloQty")
            tableMapping.ColumnMappings.Add("AlloPrice", "AlloPrice")
            tableMapping.ColumnMappings.Add("GrossProceed", "GrossProceed")
            tableMapping.ColumnMappings.Add("NetProceed", "NetProceed")
            tableMapping.ColumnMappings.Add("TradeDate", "TradeDate")
            tableMapping.ColumnMappings.Add("SettleDate", "SettleDate")
            tableMapping.ColumnMappings.Add("BrokerageFee", "BrokerageFee")
            tableMapping.ColumnMappings.Add("ClearingFee", "ClearingFee")
            tableMapping.ColumnMappings.Add("StampDuty", "StampDuty")
            tableMapping.ColumnMappings.Add("VAT", "VAT")
            tableMapping.ColumnMappings.Add("OtherFee", "OtherFee")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("Uploaded", "Uploaded")
            tableMapping.ColumnMappings.Add("Inactive", "Inactive")
            tableMapping.ColumnMappings.Add("Omnibus", "Omnibus")
            tableMapping.ColumnMappings.Add("qStkTrnID", "qStkTrnID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Result.qFundCode, Result.qTrnCode, Result.qStockCode, Result.SettCu" & _
                "rrency, Result.OrderGrpID, Result.AlloQty, Result.AlloPrice, Result.GrossProceed" & _
                ", Result.NetProceed, Result.TradeDate, Result.SettleDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Result.Brokera" & _
                "geFee, Result.ClearingFee, Result.StampDuty, Result.VAT, Result.OtherFee, Result." & _
                "qCPCode, Result.Uploaded, Result.Inactive, Result.Omnibus, Result.qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (SELEC" & _
                "T        qFundCode, qTrnCode, qStockCode, SettCurrency, OrderGrpID, AlloQty, Allo" & _
                "Price, GrossProceed, NetProceed, TradeDate, SettleDate, BrokerageFee, ClearingFe" & _
                "e, StampDuty, VAT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    OtherFee + VATF + SalesTax + TransactionL" & _
                "evy AS OtherFee, qCPCode, Uploaded, Inactive, 0 AS Omnibus, qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _
                "  FROM            FoEqtPositionTrn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          WHERE        (qOrderID NOT IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & _
                "                            (SELECT        Trn.qOrderID"
            Me._commandCollection(0).CommandText = Me._commandCollection(0).CommandText & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          FROM            FoEqtPositionTr" & _
                "n AS Trn LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                " & _
                "                    aaDORDAVIOFundGrpAssignSdf AS FGA ON Trn.qFundCode = FGA.qFun" & _
                "dCode LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          " & _
                "                          aaDORDAVIOFundGrpSdf AS FG ON FGA.qFundGrpCode = FG.qFundGr" & _
                "pCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          WHERE " & _
                "       (FG.FundGrpType = 'OMNIBUS')))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          UNION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          SEL" & _
                "ECT        FG.qFundGrpCode AS qFundCode, Trn.qTrnCode, Trn.qStockCode, Trn.Sett" & _
                "Currency, Trn.OrderGrpID, SUM(Trn.AlloQty) AS AlloQty, Trn.AlloPrice, SUM(Trn.Gr" & _
                "ossProceed) AS GrossProceed, SUM(Trn.NetProceed) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandText = Me._commandCollection(0).CommandText & "                                                   AS NetProceed, Trn.TradeDa" & _
                "te, Trn.SettleDate, SUM(Trn.BrokerageFee) AS BrokerageFee, SUM(Trn.ClearingFee) A" & _
                "S ClearingFee, SUM(Trn.StampDuty) AS StampDuty, SUM(Trn.VAT) AS VAT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & _
                "                        SUM(Trn.OtherFee + Trn.VATF + Trn.SalesTax + Trn.Tran" & _
                "sactionLevy) AS OtherFee, Trn.qCPCode, Trn.Uploaded, Trn.Inactive, 1 AS Omnibus," & _
                " 'OMNIBUS' AS qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          FROM            FoEqtPositionTrn AS Tr" & _
                "n LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            " & _
                "       aaDORDAVIOFundGrpAssignSdf AS FGA ON Trn.qFundCode = FGA.qFundCode LEFT O" & _
                "UTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   aaDORDAVIOFundGrpSdf AS FG ON FG" & _
                "A.qFundGrpCode = FG.qFundGrpCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          WHERE        (FG.FundGrpType =" & _
                " 'OMNIBUS')" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          GROUP BY Trn.OrderGrpID, FG.qFundGrpCode, Trn" & _
                ".qTrnCode, Trn.qStockCode, Trn.SettCurrency, Trn.AlloPrice, Trn.TradeDate, Trn.Se" & _
                "ttleDate, Trn.qCPCode, Trn.Uploaded, Trn.Inactive) AS Result LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _
                "                   aaDORDAVIOCounterPartySdf AS CP ON Result.qCPCode = CP.qCPCode L" & _
                "EFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         aaDORDAVIOSecuritySdf AS SEC ON Result.qStoc" & _
                "kCode = SEC.qStockCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (CP.CommunicationMethod = 'PRILEDOR') AND (SEC.StockC" & _
                "ycle = @Cycle) AND (Result.Uploaded IN ('F', 'T')) AND (Result.qCPCode = @CPCode)" & _
                " AND (Result.TradeDate = @TradeDate) AND (Result.Inactive = 0)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "Select Count(*) As TradeCount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "From" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FoEqtPositionTrn F Left Outer Join" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aaDORDAVIOSecuritySdf S On F.qStockCo" & _
                "de = S.qStockCode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Where F.OrderGrpID = 'PRILEDOR' And F.qCPCode = @sCPCode and S.StockCycle" & _
                " = @iCycle"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sCPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iCycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        Result.qFundCode, Result.qTrnCode, Result.qStockCode, Result.SettCu" & _
                "rrency, Result.OrderGrpID, Result.AlloQty, Result.AlloPrice, Result.GrossProceed" & _
                ", Result.NetProceed, Result.TradeDate, Result.SettleDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Result.Brokera" & _
                "geFee, Result.ClearingFee, Result.StampDuty, Result.VAT, Result.OtherFee, Result." & _
                "qCPCode, Result.Uploaded, Result.Inactive, Result.Omnibus, Result.qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (SELEC" & _
                "T        qFundCode, qTrnCode, qStockCode, SettCurrency, OrderGrpID, AlloQty, Allo" & _
                "Price, GrossProceed, NetProceed, TradeDate, SettleDate, BrokerageFee, ClearingFe" & _
                "e, StampDuty, VAT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    OtherFee + VATF + SalesTax + TransactionL" & _
                "evy AS OtherFee, qCPCode, Uploaded, Inactive, 0 AS Omnibus, qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _
                "  FROM            FoEqtPositionTrn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          WHERE        (qOrderID NOT IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & _
                "                            (SELECT        Trn.qOrderID"
            Me._commandCollection(2).CommandText = Me._commandCollection(2).CommandText & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          FROM            FoEqtPositionTr" & _
                "n AS Trn LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                " & _
                "                    aaDORDAVIOFundGrpAssignSdf AS FGA ON Trn.qFundCode = FGA.qFun" & _
                "dCode LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          " & _
                "                          aaDORDAVIOFundGrpSdf AS FG ON FGA.qFundGrpCode = FG.qFundGr" & _
                "pCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          WHERE " & _
                "       (FG.FundGrpType = 'OMNIBUS')))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          UNION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          SEL" & _
                "ECT        FG.qFundGrpCode AS qFundCode, Trn.qTrnCode, Trn.qStockCode, Trn.Sett" & _
                "Currency, Trn.OrderGrpID, SUM(Trn.AlloQty) AS AlloQty, Trn.AlloPrice, SUM(Trn.Gr" & _
                "ossProceed) AS GrossProceed, SUM(Trn.NetProceed) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(2).CommandText = Me._commandCollection(2).CommandText & "                                                   AS NetProceed, Trn.TradeDa" & _
                "te, Trn.SettleDate, SUM(Trn.BrokerageFee) AS BrokerageFee, SUM(Trn.ClearingFee) A" & _
                "S ClearingFee, SUM(Trn.StampDuty) AS StampDuty, SUM(Trn.VAT) AS VAT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & _
                "                        SUM(Trn.OtherFee + Trn.VATF + Trn.SalesTax + Trn.Tran" & _
                "sactionLevy) AS OtherFee, Trn.qCPCode, Trn.Uploaded, Trn.Inactive, 1 AS Omnibus," & _
                " 'OMNIBUS' AS qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          FROM            FoEqtPositionTrn AS Tr" & _
                "n LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            " & _
                "       aaDORDAVIOFundGrpAssignSdf AS FGA ON Trn.qFundCode = FGA.qFundCode LEFT O" & _
                "UTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   aaDORDAVIOFundGrpSdf AS FG ON FG" & _
                "A.qFundGrpCode = FG.qFundGrpCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          WHERE        (FG.FundGrpType =" & _
                " 'OMNIBUS')" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          GROUP BY Trn.OrderGrpID, FG.qFundGrpCode, Trn" & _
                ".qTrnCode, Trn.qStockCode, Trn.SettCurrency, Trn.AlloPrice, Trn.TradeDate, Trn.Se" & _
                "ttleDate, Trn.qCPCode, Trn.Uploaded, Trn.Inactive) AS Result LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _
                "                   aaDORDAVIOCounterPartySdf AS CP ON Result.qCPCode = CP.qCPCode L" & _
                "EFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         aaDORDAVIOSecuritySdf AS SEC ON Result.qStoc" & _
                "kCode = SEC.qStockCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (CP.CommunicationMethod = 'PRILEDOR') AND (SEC.StockC" & _
                "ycle = @Cycle) AND (Result.Uploaded IN ('F', 'T')) AND (Result.qCPCode = @CPCode)" & _
                " AND (Result.TradeDate = @TradeDate) AND (Result.Inactive = 0)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        Result.qFundCode, Result.qTrnCode, Result.qStockCode, Result.SettCu" & _
                "rrency, Result.OrderGrpID, Result.AlloQty, Result.AlloPrice, Result.GrossProceed" & _
                ", Result.NetProceed, Result.TradeDate, Result.SettleDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Result.Brokera" & _
                "geFee, Result.ClearingFee, Result.StampDuty, Result.VAT, Result.OtherFee, Result." & _
                "qCPCode, Result.Uploaded, Result.Inactive, Result.Omnibus, Result.qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (SELEC" & _
                "T        qFundCode, qTrnCode, qStockCode, SettCurrency, OrderGrpID, AlloQty, Allo" & _
                "Price, GrossProceed, NetProceed, TradeDate, SettleDate, BrokerageFee, ClearingFe" & _
                "e, StampDuty, VAT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    OtherFee + VATF + SalesTax + TransactionL" & _
                "evy AS OtherFee, qCPCode, Uploaded, Inactive, 0 AS Omnibus, qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _
                "  FROM            FoEqtPositionTrnHst" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          WHERE        (qOrderID NOT " & _
                "IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        (SELECT        Trn.qOrderID"
            Me._commandCollection(3).CommandText = Me._commandCollection(3).CommandText & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          FROM            FoEqtPositionTr" & _
                "nHst AS Trn LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                               " & _
                "                                     aaDORDAVIOFundGrpAssignSdf AS FGA ON Trn.qFundCode = FGA" & _
                ".qFundCode LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                      " & _
                "                              aaDORDAVIOFundGrpSdf AS FG ON FGA.qFundGrpCode = FG.qFund" & _
                "GrpCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          WHERE     " & _
                "   (FG.FundGrpType = 'OMNIBUS')))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          UNION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     " & _
                "     SELECT        FG.qFundGrpCode AS qFundCode, Trn.qTrnCode, Trn.qStockCode," & _
                " Trn.SettCurrency, Trn.OrderGrpID, SUM(Trn.AlloQty) AS AlloQty, Trn.AlloPrice, SU" & _
                "M(Trn.GrossProceed) AS GrossProceed, SUM(Trn.NetProceed) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(3).CommandText = Me._commandCollection(3).CommandText & "                                                   AS NetProceed, Trn.TradeDa" & _
                "te, Trn.SettleDate, SUM(Trn.BrokerageFee) AS BrokerageFee, SUM(Trn.ClearingFee) A" & _
                "S ClearingFee, SUM(Trn.StampDuty) AS StampDuty, SUM(Trn.VAT) AS VAT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & _
                "                        SUM(Trn.OtherFee + Trn.VATF + Trn.SalesTax + Trn.Tran" & _
                "sactionLevy) AS OtherFee, Trn.qCPCode, Trn.Uploaded, Trn.Inactive, 1 AS Omnibus," & _
                " 'OMNIBUS' AS qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          FROM            FoEqtPositionTrnHst " & _
                "AS Trn LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   aaDORDAVIOFund" & _
                "GrpAssignSdf AS FGA ON Trn.qFundCode = FGA.qFundCode LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                  " & _
                "                 aaDORDAVIOFundGrpSdf AS FG ON FGA.qFundGrpCode = FG.qFundGrpCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          WHERE        " & _
                "(FG.FundGrpType = 'OMNIBUS')" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          GROUP BY Trn.OrderGrpID, FG.qFundGrpCo" & _
                "de, Trn.qTrnCode, Trn.qStockCode, Trn.SettCurrency, Trn.AlloPrice, Trn.TradeDate," & _
                " Trn.SettleDate, Trn.qCPCode, Trn.Uploaded, Trn.Inactive) AS Result LEFT OUTER JO" & _
                "IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         aaDORDAVIOCounterPartySdf AS CP ON Result.qCPCode = CP.qCPCo" & _
                "de LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         aaDORDAVIOSecuritySdf AS SEC ON Result.qStock" & _
                "Code = SEC.qStockCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (CP.CommunicationMethod = 'PRILEDOR') AND (SEC.Stock" & _
                "Cycle = @Cycle) AND (Result.Uploaded IN ('F', 'T')) AND (Result.qCPCode = @CPCode" & _
                ") AND (Result.TradeDate = @TradeDate) AND (Result.Inactive = 0)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        Result.qFundCode, Result.qTrnCode, Result.qStockCode, Result.SettCu" & _
                "rrency, Result.OrderGrpID, Result.AlloQty, Result.AlloPrice, Result.GrossProceed" & _
                ", Result.NetProceed, Result.TradeDate, Result.SettleDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Result.Brokera" & _
                "geFee, Result.ClearingFee, Result.StampDuty, Result.VAT, Result.OtherFee, Result." & _
                "qCPCode, Result.Uploaded, Result.Inactive, Result.Omnibus, Result.qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (SELEC" & _
                "T        qFundCode, qTrnCode, qStockCode, SettCurrency, OrderGrpID, AlloQty, Allo" & _
                "Price, GrossProceed, NetProceed, TradeDate, SettleDate, BrokerageFee, ClearingFe" & _
                "e, StampDuty, VAT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    OtherFee + VATF + SalesTax + TransactionL" & _
                "evy AS OtherFee, qCPCode, Uploaded, Inactive, 0 AS Omnibus, qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _
                "  FROM            FoEqtPositionTrnHst" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          WHERE        (qOrderID NOT " & _
                "IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        (SELECT        Trn.qOrderID"
            Me._commandCollection(4).CommandText = Me._commandCollection(4).CommandText & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          FROM            FoEqtPositionTr" & _
                "nHst AS Trn LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                               " & _
                "                                     aaDORDAVIOFundGrpAssignSdf AS FGA ON Trn.qFundCode = FGA" & _
                ".qFundCode LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                      " & _
                "                              aaDORDAVIOFundGrpSdf AS FG ON FGA.qFundGrpCode = FG.qFund" & _
                "GrpCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                          WHERE     " & _
                "   (FG.FundGrpType = 'OMNIBUS')))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          UNION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     " & _
                "     SELECT        FG.qFundGrpCode AS qFundCode, Trn.qTrnCode, Trn.qStockCode," & _
                " Trn.SettCurrency, Trn.OrderGrpID, SUM(Trn.AlloQty) AS AlloQty, Trn.AlloPrice, SU" & _
                "M(Trn.GrossProceed) AS GrossProceed, SUM(Trn.NetProceed) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(4).CommandText = Me._commandCollection(4).CommandText & "                                                   AS NetProceed, Trn.TradeDa" & _
                "te, Trn.SettleDate, SUM(Trn.BrokerageFee) AS BrokerageFee, SUM(Trn.ClearingFee) A" & _
                "S ClearingFee, SUM(Trn.StampDuty) AS StampDuty, SUM(Trn.VAT) AS VAT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & _
                "                        SUM(Trn.OtherFee + Trn.VATF + Trn.SalesTax + Trn.Tran" & _
                "sactionLevy) AS OtherFee, Trn.qCPCode, Trn.Uploaded, Trn.Inactive, 1 AS Omnibus," & _
                " 'OMNIBUS' AS qStkTrnID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          FROM            FoEqtPositionTrnHst " & _
                "AS Trn LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   aaDORDAVIOFund" & _
                "GrpAssignSdf AS FGA ON Trn.qFundCode = FGA.qFundCode LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                  " & _
                "                 aaDORDAVIOFundGrpSdf AS FG ON FGA.qFundGrpCode = FG.qFundGrpCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          WHERE        " & _
                "(FG.FundGrpType = 'OMNIBUS')" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          GROUP BY Trn.OrderGrpID, FG.qFundGrpCo" & _
                "de, Trn.qTrnCode, Trn.qStockCode, Trn.SettCurrency, Trn.AlloPrice, Trn.TradeDate," & _
                " Trn.SettleDate, Trn.qCPCode, Trn.Uploaded, Trn.Inactive) AS Result LEFT OUTER JO" & _
                "IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         aaDORDAVIOCounterPartySdf AS CP ON Result.qCPCode = CP.qCPCo" & _
                "de LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         aaDORDAVIOSecuritySdf AS SEC ON Result.qStock" & _
                "Code = SEC.qStockCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (CP.CommunicationMethod = 'PRILEDOR') AND (SEC.Stock" & _
                "Cycle = @Cycle) AND (Result.Uploaded IN ('F', 'T')) AND (Result.qCPCode = @CPCode" & _
                ") AND (Result.TradeDate = @TradeDate) AND (Result.Inactive = 0)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cycle", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCycle", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CPCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qCPCode", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TradeDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TradeDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData(ByVal Cycle As Integer, ByVal CPCode As String, ByVal TradeDate As Date) As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Cycle, Integer)
            If (CPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CPCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CPCode, String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TradeDate, Date)
            Dim dataTable As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable = New DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetData_Foreign(ByVal Cycle As Integer, ByVal CPCode As String, ByVal TradeDate As Date) As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Cycle, Integer)
            If (CPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CPCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CPCode, String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TradeDate, Date)
            Dim dataTable As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable = New DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetData_Hst(ByVal Cycle As Integer, ByVal CPCode As String, ByVal TradeDate As Date) As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Cycle, Integer)
            If (CPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CPCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CPCode, String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TradeDate, Date)
            Dim dataTable As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable = New DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetData_Hst_Foreign(ByVal Cycle As Integer, ByVal CPCode As String, ByVal TradeDate As Date) As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Cycle, Integer)
            If (CPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CPCode")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CPCode, String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TradeDate, Date)
            Dim dataTable As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable = New DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function GetPRILEDORDownloadTransactionCountByBroker_Cycle(ByVal sCPCode As String, ByVal iCycle As Integer) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (sCPCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sCPCode")
            Else
                command.Parameters(0).Value = CType(sCPCode, String)
            End If
            command.Parameters(1).Value = CType(iCycle, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue, Integer))
            End If
        End Function
    End Class

End Namespace
