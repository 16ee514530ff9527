Namespace RiskkSvc.DsProGenUpTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class BoDORDAVIOUnitPricingTrnTableAdapter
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
            tableMapping.DataSetTable = "BoDORDAVIOUnitPricingTrn"
            tableMapping.ColumnMappings.Add("UnitPricingFlag", "UnitPricingFlag")
            tableMapping.ColumnMappings.Add("qUPTID", "qUPTID")
            tableMapping.ColumnMappings.Add("ValDate", "ValDate")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("BuyPrice", "BuyPrice")
            tableMapping.ColumnMappings.Add("SellPrice", "SellPrice")
            tableMapping.ColumnMappings.Add("ValPrice", "ValPrice")
            tableMapping.ColumnMappings.Add("LastValPrice", "LastValPrice")
            tableMapping.ColumnMappings.Add("TWRRPrice", "TWRRPrice")
            tableMapping.ColumnMappings.Add("SecReturn", "SecReturn")
            tableMapping.ColumnMappings.Add("TranPnL", "TranPnL")
            tableMapping.ColumnMappings.Add("UnrealisedGains", "UnrealisedGains")
            tableMapping.ColumnMappings.Add("TotalUnits", "TotalUnits")
            tableMapping.ColumnMappings.Add("UnitsCreated", "UnitsCreated")
            tableMapping.ColumnMappings.Add("UnitsReInvest", "UnitsReInvest")
            tableMapping.ColumnMappings.Add("UnitsBonus", "UnitsBonus")
            tableMapping.ColumnMappings.Add("NetCapital", "NetCapital")
            tableMapping.ColumnMappings.Add("NetDistriEqual", "NetDistriEqual")
            tableMapping.ColumnMappings.Add("GAV", "GAV")
            tableMapping.ColumnMappings.Add("NAV", "NAV")
            tableMapping.ColumnMappings.Add("EquityLoc", "EquityLoc")
            tableMapping.ColumnMappings.Add("EquityFor", "EquityFor")
            tableMapping.ColumnMappings.Add("Bond", "Bond")
            tableMapping.ColumnMappings.Add("Repo", "Repo")
            tableMapping.ColumnMappings.Add("Cash", "Cash")
            tableMapping.ColumnMappings.Add("InvestDebtor", "InvestDebtor")
            tableMapping.ColumnMappings.Add("InvestCreditor", "InvestCreditor")
            tableMapping.ColumnMappings.Add("MngtDebtor", "MngtDebtor")
            tableMapping.ColumnMappings.Add("MngtCreditor", "MngtCreditor")
            tableMapping.ColumnMappings.Add("DivAccrual", "DivAccrual")
            tableMapping.ColumnMappings.Add("DivTaxRec", "DivTaxRec")
            tableMapping.ColumnMappings.Add("OthDebtor", "OthDebtor")
            tableMapping.ColumnMappings.Add("OthCreditor", "OthCreditor")
            tableMapping.ColumnMappings.Add("ProTax", "ProTax")
            tableMapping.ColumnMappings.Add("ProDistri", "ProDistri")
            tableMapping.ColumnMappings.Add("MngFeeBF", "MngFeeBF")
            tableMapping.ColumnMappings.Add("TrusteeFeeBF", "TrusteeFeeBF")
            tableMapping.ColumnMappings.Add("AuditorFeeBF", "AuditorFeeBF")
            tableMapping.ColumnMappings.Add("TaxAgentFeeBF", "TaxAgentFeeBF")
            tableMapping.ColumnMappings.Add("CustodianFeeBF", "CustodianFeeBF")
            tableMapping.ColumnMappings.Add("BrokerageFeeBF", "BrokerageFeeBF")
            tableMapping.ColumnMappings.Add("MngRebateBF", "MngRebateBF")
            tableMapping.ColumnMappings.Add("MngFee", "MngFee")
            tableMapping.ColumnMappings.Add("MngRebate", "MngRebate")
            tableMapping.ColumnMappings.Add("TrusteeFee", "TrusteeFee")
            tableMapping.ColumnMappings.Add("UnitsBonusRate", "UnitsBonusRate")
            tableMapping.ColumnMappings.Add("DistributionRate", "DistributionRate")
            tableMapping.ColumnMappings.Add("IncomeDistributed", "IncomeDistributed")
            tableMapping.ColumnMappings.Add("DivEqualisation", "DivEqualisation")
            tableMapping.ColumnMappings.Add("AISFee", "AISFee")
            tableMapping.ColumnMappings.Add("AIMFee", "AIMFee")
            tableMapping.ColumnMappings.Add("OtherCost", "OtherCost")
            tableMapping.ColumnMappings.Add("TaxableIncome", "TaxableIncome")
            tableMapping.ColumnMappings.Add("TaxAllowExpenses", "TaxAllowExpenses")
            tableMapping.ColumnMappings.Add("TaxPaid", "TaxPaid")
            tableMapping.ColumnMappings.Add("TaxRefund", "TaxRefund")
            tableMapping.ColumnMappings.Add("UnitsDistributed", "UnitsDistributed")
            tableMapping.ColumnMappings.Add("TWRR", "TWRR")
            tableMapping.ColumnMappings.Add("MER", "MER")
            tableMapping.ColumnMappings.Add("IncomeFundReturn", "IncomeFundReturn")
            tableMapping.ColumnMappings.Add("UnitHolderAsset", "UnitHolderAsset")
            tableMapping.ColumnMappings.Add("Reserve", "Reserve")
            tableMapping.ColumnMappings.Add("CIS", "CIS")
            tableMapping.ColumnMappings.Add("ForBank", "ForBank")
            tableMapping.ColumnMappings.Add("Auditor", "Auditor")
            tableMapping.ColumnMappings.Add("Custodian", "Custodian")
            tableMapping.ColumnMappings.Add("Brokerage", "Brokerage")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("UnitsRedeem", "UnitsRedeem")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.pBoDORDAVIOUnitPricingTrnSelectByDateFund"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ValDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProGenUp.BoDORDAVIOUnitPricingTrnDataTable, ByVal ValDate As Date, ByVal qFundCode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ValDate,Date)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(qFundCode,String)
            End If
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
        Public Overloads Overridable Function GetData(ByVal ValDate As Date, ByVal qFundCode As String) As DsProGenUp.BoDORDAVIOUnitPricingTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ValDate,Date)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(qFundCode,String)
            End If
            Dim dataTable As DsProGenUp.BoDORDAVIOUnitPricingTrnDataTable = New DsProGenUp.BoDORDAVIOUnitPricingTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
