Option Strict Off
Option Explicit On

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
    Partial Public Class sp_BoGenerateGAVTableAdapter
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
            tableMapping.DataSetTable = "sp_BoGenerateGAV"
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("EQT_MVFC", "EQT_MVFC")
            tableMapping.ColumnMappings.Add("EQT_ForMVFC", "EQT_ForMVFC")
            tableMapping.ColumnMappings.Add("BND_MVFC", "BND_MVFC")
            tableMapping.ColumnMappings.Add("BND_ForMVFC", "BND_ForMVFC")
            tableMapping.ColumnMappings.Add("CIS_MVFC", "CIS_MVFC")
            tableMapping.ColumnMappings.Add("CSH_MVFC", "CSH_MVFC")
            tableMapping.ColumnMappings.Add("DEV_MVFC", "DEV_MVFC")
            tableMapping.ColumnMappings.Add("OTH_MVFC", "OTH_MVFC")
            tableMapping.ColumnMappings.Add("TOT_MVFC", "TOT_MVFC")
            tableMapping.ColumnMappings.Add("EQT_VGains", "EQT_VGains")
            tableMapping.ColumnMappings.Add("EQT_ForVGains", "EQT_ForVGains")
            tableMapping.ColumnMappings.Add("BND_VGains", "BND_VGains")
            tableMapping.ColumnMappings.Add("BND_ForVGains", "BND_ForVGains")
            tableMapping.ColumnMappings.Add("LRA_VGains", "LRA_VGains")
            tableMapping.ColumnMappings.Add("DEV_VGains", "DEV_VGains")
            tableMapping.ColumnMappings.Add("CIS_VGains", "CIS_VGains")
            tableMapping.ColumnMappings.Add("CSH_VGains", "CSH_VGains")
            tableMapping.ColumnMappings.Add("CF_CashC", "CF_CashC")
            tableMapping.ColumnMappings.Add("CF_CashFX", "CF_CashFX")
            tableMapping.ColumnMappings.Add("CF_TradeDebtor", "CF_TradeDebtor")
            tableMapping.ColumnMappings.Add("CF_TradeCreditor", "CF_TradeCreditor")
            tableMapping.ColumnMappings.Add("CF_MngtDebtor", "CF_MngtDebtor")
            tableMapping.ColumnMappings.Add("CF_MngtCreditor", "CF_MngtCreditor")
            tableMapping.ColumnMappings.Add("CF_DivAccrual", "CF_DivAccrual")
            tableMapping.ColumnMappings.Add("CF_DivAccrualFX", "CF_DivAccrualFX")
            tableMapping.ColumnMappings.Add("CF_DivTaxRec", "CF_DivTaxRec")
            tableMapping.ColumnMappings.Add("CF_OthDebtor", "CF_OthDebtor")
            tableMapping.ColumnMappings.Add("CF_OthCreditor", "CF_OthCreditor")
            tableMapping.ColumnMappings.Add("CF_ProTax", "CF_ProTax")
            tableMapping.ColumnMappings.Add("CF_ProDefTax", "CF_ProDefTax")
            tableMapping.ColumnMappings.Add("CF_ProDistri", "CF_ProDistri")
            tableMapping.ColumnMappings.Add("CF_MngFeeBF", "CF_MngFeeBF")
            tableMapping.ColumnMappings.Add("CF_MngRebateBF", "CF_MngRebateBF")
            tableMapping.ColumnMappings.Add("CF_TrusteeFeeBF", "CF_TrusteeFeeBF")
            tableMapping.ColumnMappings.Add("CF_AuditorFeeBF", "CF_AuditorFeeBF")
            tableMapping.ColumnMappings.Add("CF_CustodianFeeBF", "CF_CustodianFeeBF")
            tableMapping.ColumnMappings.Add("CF_BrokerageFeeBF", "CF_BrokerageFeeBF")
            tableMapping.ColumnMappings.Add("CF_Others", "CF_Others")
            tableMapping.ColumnMappings.Add("CF_Total", "CF_Total")
            tableMapping.ColumnMappings.Add("UP_GAV", "UP_GAV")
            tableMapping.ColumnMappings.Add("CF_OthCharges1BF", "CF_OthCharges1BF")
            tableMapping.ColumnMappings.Add("CF_OthCharges2BF", "CF_OthCharges2BF")
            tableMapping.ColumnMappings.Add("CF_LicensesFeeBF", "CF_LicensesFeeBF")
            tableMapping.ColumnMappings.Add("CF_GSTRevChargeBF", "CF_GSTRevChargeBF")
            tableMapping.ColumnMappings.Add("CF_PerfFeeBF", "CF_PerfFeeBF")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.sp_BoGenerateGAV"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.sp_BoGenerateGAV"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NavDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NavDate2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPricingFlag", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCurrency", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetDataAssetCFItem(ByVal NavDate As Date, ByVal NavDate2 As Date, ByVal UnitPricingFlag As Integer, ByVal qFundCode As String, ByVal CompanyID As String, ByVal FundCurrency As String) As DsProGenUp.sp_BoGenerateGAVDataTable
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(1).Value = CType(NavDate,Date)
            command.Parameters(2).Value = CType(NavDate2,Date)
            command.Parameters(3).Value = CType(UnitPricingFlag,Integer)
            If (qFundCode Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(qFundCode,String)
            End If
            If (CompanyID Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(CompanyID,String)
            End If
            If (FundCurrency Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(FundCurrency,String)
            End If
            Me.Adapter.SelectCommand = command
            Dim dataTable As DsProGenUp.sp_BoGenerateGAVDataTable = New DsProGenUp.sp_BoGenerateGAVDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
End Namespace
