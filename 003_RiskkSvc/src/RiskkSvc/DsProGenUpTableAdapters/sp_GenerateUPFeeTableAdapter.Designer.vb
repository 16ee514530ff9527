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
    Public Class sp_GenerateUPFeeTableAdapter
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
            tableMapping.DataSetTable = "sp_GenerateUPFee"
            tableMapping.ColumnMappings.Add("ManagementFee", "ManagementFee")
            tableMapping.ColumnMappings.Add("TrusteeFee", "TrusteeFee")
            tableMapping.ColumnMappings.Add("AuditorFee", "AuditorFee")
            tableMapping.ColumnMappings.Add("CustodianFee", "CustodianFee")
            tableMapping.ColumnMappings.Add("BrokerageFee", "BrokerageFee")
            tableMapping.ColumnMappings.Add("MngRebate", "MngRebate")
            tableMapping.ColumnMappings.Add("OneDayCustodianFee", "OneDayCustodianFee")
            tableMapping.ColumnMappings.Add("OneDayMngRebate", "OneDayMngRebate")
            tableMapping.ColumnMappings.Add("OneDayBrokerageFee", "OneDayBrokerageFee")
            tableMapping.ColumnMappings.Add("OthCharges1Fee", "OthCharges1Fee")
            tableMapping.ColumnMappings.Add("OthCharges2Fee", "OthCharges2Fee")
            tableMapping.ColumnMappings.Add("LicenseFee", "LicenseFee")
            tableMapping.ColumnMappings.Add("GSTRevCharge", "GSTRevCharge")
            tableMapping.ColumnMappings.Add("GSTMngFee", "GSTMngFee")
            tableMapping.ColumnMappings.Add("GSTTrusteeFee", "GSTTrusteeFee")
            tableMapping.ColumnMappings.Add("GSTAuditorFee", "GSTAuditorFee")
            tableMapping.ColumnMappings.Add("GSTCustodianFee", "GSTCustodianFee")
            tableMapping.ColumnMappings.Add("GSTBrokerageFee", "GSTBrokerageFee")
            tableMapping.ColumnMappings.Add("GSTOthCharges1", "GSTOthCharges1")
            tableMapping.ColumnMappings.Add("GSTOthCharges2", "GSTOthCharges2")
            tableMapping.ColumnMappings.Add("GSTLicensesFee", "GSTLicensesFee")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NORROTORConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.sp_GenerateUPFee"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFundCode", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LstValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PGAV", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PBFNAV", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFeeCalcMethod", Global.System.Data.SqlDbType.[Char], 1, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PManagerFeeRate", Global.System.Data.SqlDbType.NVarChar, 300, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PTrusteeFeeRate", Global.System.Data.SqlDbType.NVarChar, 300, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCustodianFeeRate", Global.System.Data.SqlDbType.NVarChar, 300, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditorFeeAmt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokereageFeeRate", Global.System.Data.SqlDbType.NVarChar, 300, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFeeAmt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeForAmt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinTrusteeFeeAmt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrMngFee", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrMngRebate", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrTrusteeFee", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrCustodianFee", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFBrokerageFee", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFCustodianFee", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFTrusteeFee", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BFMngRebateFee", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LeapYearFeeCalc", Global.System.Data.SqlDbType.[Char], 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POthCharges1Rate", Global.System.Data.SqlDbType.NVarChar, 300, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POthCharges2Rate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLicenseFeeRate", Global.System.Data.SqlDbType.NVarChar, 300, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PGSTFeeRate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrAuditorFee", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrOthCharges1Amt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrOthCharges2Amt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrLicenseFeesAmt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrGSTRevChargeAmt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OvrBrokerageFeeAmt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagMngFee", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagTrusteeFee", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagCustodianFee", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagAuditorFee", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagOthCharges1", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagOthCharges2", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagLicenseFee", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagBrokerageFee", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeAmt", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VaCOID", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VaCountryID", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExRate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EquityMV", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalUnits", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cash", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Repo", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 19, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MCR", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillUPFee( _
                    ByVal dataTable As DsProGenUp.sp_GenerateUPFeeDataTable,  _
                    ByVal PFundCode As String,  _
                    ByVal ValDate As Global.System.Nullable(Of Date),  _
                    ByVal LstValDate As Global.System.Nullable(Of Date),  _
                    ByVal PGAV As Global.System.Nullable(Of Decimal),  _
                    ByVal PBFNAV As Global.System.Nullable(Of Decimal),  _
                    ByVal PFeeCalcMethod As String,  _
                    ByVal PManagerFeeRate As String,  _
                    ByVal PTrusteeFeeRate As String,  _
                    ByVal PCustodianFeeRate As String,  _
                    ByVal AuditorFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal BrokereageFeeRate As String,  _
                    ByVal BrokerageFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal CustodianFeeForAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MinTrusteeFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrMngFee As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrMngRebate As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrTrusteeFee As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrCustodianFee As Global.System.Nullable(Of Decimal),  _
                    ByVal BFBrokerageFee As Global.System.Nullable(Of Decimal),  _
                    ByVal BFCustodianFee As Global.System.Nullable(Of Decimal),  _
                    ByVal BFTrusteeFee As Global.System.Nullable(Of Decimal),  _
                    ByVal BFMngRebateFee As Global.System.Nullable(Of Decimal),  _
                    ByVal LeapYearFeeCalc As String,  _
                    ByVal POthCharges1Rate As String,  _
                    ByVal POthCharges2Rate As Global.System.Nullable(Of Double),  _
                    ByVal PLicenseFeeRate As String,  _
                    ByVal PGSTFeeRate As Global.System.Nullable(Of Double),  _
                    ByVal OvrAuditorFee As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrOthCharges1Amt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrOthCharges2Amt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrLicenseFeesAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrGSTRevChargeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrBrokerageFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal GSTFlagMngFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagTrusteeFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagCustodianFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagAuditorFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagOthCharges1 As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagOthCharges2 As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagLicenseFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagBrokerageFee As Global.System.Nullable(Of Boolean),  _
                    ByVal CustodianFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal VaCOID As String,  _
                    ByVal VaCountryID As String,  _
                    ByVal ExRate As Global.System.Nullable(Of Double),  _
                    ByVal EquityMV As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalUnits As Global.System.Nullable(Of Decimal),  _
                    ByVal Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Repo As Global.System.Nullable(Of Decimal),  _
                    ByVal MCR As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PFundCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PFundCode,String)
            End If
            If (ValDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ValDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (LstValDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(LstValDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PGAV.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(PGAV.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PBFNAV.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(PBFNAV.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PFeeCalcMethod Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(PFeeCalcMethod,String)
            End If
            If (PManagerFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(PManagerFeeRate,String)
            End If
            If (PTrusteeFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(PTrusteeFeeRate,String)
            End If
            If (PCustodianFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(PCustodianFeeRate,String)
            End If
            If (AuditorFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(AuditorFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (BrokereageFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(BrokereageFeeRate,String)
            End If
            If (BrokerageFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(BrokerageFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CustodianFeeForAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(CustodianFeeForAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MinTrusteeFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(MinTrusteeFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (OvrMngFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(OvrMngFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (OvrMngRebate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(OvrMngRebate.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (OvrTrusteeFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(OvrTrusteeFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (OvrCustodianFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(OvrCustodianFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (BFBrokerageFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(BFBrokerageFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (BFCustodianFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(20).Value = CType(BFCustodianFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (BFTrusteeFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(21).Value = CType(BFTrusteeFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BFMngRebateFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(22).Value = CType(BFMngRebateFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LeapYearFeeCalc Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(23).Value = CType(LeapYearFeeCalc,String)
            End If
            If (POthCharges1Rate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(24).Value = CType(POthCharges1Rate,String)
            End If
            If (POthCharges2Rate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(25).Value = CType(POthCharges2Rate.Value,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PLicenseFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(26).Value = CType(PLicenseFeeRate,String)
            End If
            If (PGSTFeeRate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(27).Value = CType(PGSTFeeRate.Value,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (OvrAuditorFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(28).Value = CType(OvrAuditorFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (OvrOthCharges1Amt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(29).Value = CType(OvrOthCharges1Amt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (OvrOthCharges2Amt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(30).Value = CType(OvrOthCharges2Amt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (OvrLicenseFeesAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(31).Value = CType(OvrLicenseFeesAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (OvrGSTRevChargeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(32).Value = CType(OvrGSTRevChargeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (OvrBrokerageFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(33).Value = CType(OvrBrokerageFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagMngFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(34).Value = CType(GSTFlagMngFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagTrusteeFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(35).Value = CType(GSTFlagTrusteeFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagCustodianFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(36).Value = CType(GSTFlagCustodianFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagAuditorFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(37).Value = CType(GSTFlagAuditorFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagOthCharges1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(38).Value = CType(GSTFlagOthCharges1.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagOthCharges2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(39).Value = CType(GSTFlagOthCharges2.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagLicenseFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(40).Value = CType(GSTFlagLicenseFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagBrokerageFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(41).Value = CType(GSTFlagBrokerageFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CustodianFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(42).Value = CType(CustodianFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (VaCOID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(43).Value = CType(VaCOID,String)
            End If
            If (VaCountryID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(44).Value = CType(VaCountryID,String)
            End If
            If (ExRate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(45).Value = CType(ExRate.Value,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (EquityMV.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(46).Value = CType(EquityMV.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (TotalUnits.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(47).Value = CType(TotalUnits.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Cash.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(48).Value = CType(Cash.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Repo.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(49).Value = CType(Repo.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (MCR.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(50).Value = CType(MCR.Value,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(50).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetUPFee( _
                    ByVal PFundCode As String,  _
                    ByVal ValDate As Global.System.Nullable(Of Date),  _
                    ByVal LstValDate As Global.System.Nullable(Of Date),  _
                    ByVal PGAV As Global.System.Nullable(Of Decimal),  _
                    ByVal PBFNAV As Global.System.Nullable(Of Decimal),  _
                    ByVal PFeeCalcMethod As String,  _
                    ByVal PManagerFeeRate As String,  _
                    ByVal PTrusteeFeeRate As String,  _
                    ByVal PCustodianFeeRate As String,  _
                    ByVal AuditorFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal BrokereageFeeRate As String,  _
                    ByVal BrokerageFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal CustodianFeeForAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MinTrusteeFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrMngFee As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrMngRebate As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrTrusteeFee As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrCustodianFee As Global.System.Nullable(Of Decimal),  _
                    ByVal BFBrokerageFee As Global.System.Nullable(Of Decimal),  _
                    ByVal BFCustodianFee As Global.System.Nullable(Of Decimal),  _
                    ByVal BFTrusteeFee As Global.System.Nullable(Of Decimal),  _
                    ByVal BFMngRebateFee As Global.System.Nullable(Of Decimal),  _
                    ByVal LeapYearFeeCalc As String,  _
                    ByVal POthCharges1Rate As String,  _
                    ByVal POthCharges2Rate As Global.System.Nullable(Of Double),  _
                    ByVal PLicenseFeeRate As String,  _
                    ByVal PGSTFeeRate As Global.System.Nullable(Of Double),  _
                    ByVal OvrAuditorFee As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrOthCharges1Amt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrOthCharges2Amt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrLicenseFeesAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrGSTRevChargeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal OvrBrokerageFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal GSTFlagMngFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagTrusteeFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagCustodianFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagAuditorFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagOthCharges1 As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagOthCharges2 As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagLicenseFee As Global.System.Nullable(Of Boolean),  _
                    ByVal GSTFlagBrokerageFee As Global.System.Nullable(Of Boolean),  _
                    ByVal CustodianFeeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal VaCOID As String,  _
                    ByVal VaCountryID As String,  _
                    ByVal ExRate As Global.System.Nullable(Of Double),  _
                    ByVal EquityMV As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalUnits As Global.System.Nullable(Of Decimal),  _
                    ByVal Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Repo As Global.System.Nullable(Of Decimal),  _
                    ByVal MCR As Global.System.Nullable(Of Double)) As DsProGenUp.sp_GenerateUPFeeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PFundCode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PFundCode,String)
            End If
            If (ValDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ValDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (LstValDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(LstValDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PGAV.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(PGAV.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PBFNAV.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(PBFNAV.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PFeeCalcMethod Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(PFeeCalcMethod,String)
            End If
            If (PManagerFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(PManagerFeeRate,String)
            End If
            If (PTrusteeFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(PTrusteeFeeRate,String)
            End If
            If (PCustodianFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(PCustodianFeeRate,String)
            End If
            If (AuditorFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(AuditorFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (BrokereageFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(BrokereageFeeRate,String)
            End If
            If (BrokerageFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(BrokerageFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CustodianFeeForAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(CustodianFeeForAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MinTrusteeFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(MinTrusteeFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (OvrMngFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(OvrMngFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (OvrMngRebate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(OvrMngRebate.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (OvrTrusteeFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(OvrTrusteeFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (OvrCustodianFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(OvrCustodianFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (BFBrokerageFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(BFBrokerageFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (BFCustodianFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(20).Value = CType(BFCustodianFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (BFTrusteeFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(21).Value = CType(BFTrusteeFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BFMngRebateFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(22).Value = CType(BFMngRebateFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LeapYearFeeCalc Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(23).Value = CType(LeapYearFeeCalc,String)
            End If
            If (POthCharges1Rate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(24).Value = CType(POthCharges1Rate,String)
            End If
            If (POthCharges2Rate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(25).Value = CType(POthCharges2Rate.Value,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PLicenseFeeRate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(26).Value = CType(PLicenseFeeRate,String)
            End If
            If (PGSTFeeRate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(27).Value = CType(PGSTFeeRate.Value,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (OvrAuditorFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(28).Value = CType(OvrAuditorFee.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (OvrOthCharges1Amt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(29).Value = CType(OvrOthCharges1Amt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (OvrOthCharges2Amt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(30).Value = CType(OvrOthCharges2Amt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (OvrLicenseFeesAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(31).Value = CType(OvrLicenseFeesAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (OvrGSTRevChargeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(32).Value = CType(OvrGSTRevChargeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (OvrBrokerageFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(33).Value = CType(OvrBrokerageFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagMngFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(34).Value = CType(GSTFlagMngFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagTrusteeFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(35).Value = CType(GSTFlagTrusteeFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagCustodianFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(36).Value = CType(GSTFlagCustodianFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagAuditorFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(37).Value = CType(GSTFlagAuditorFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagOthCharges1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(38).Value = CType(GSTFlagOthCharges1.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagOthCharges2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(39).Value = CType(GSTFlagOthCharges2.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagLicenseFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(40).Value = CType(GSTFlagLicenseFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (GSTFlagBrokerageFee.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(41).Value = CType(GSTFlagBrokerageFee.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CustodianFeeAmt.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(42).Value = CType(CustodianFeeAmt.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (VaCOID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(43).Value = CType(VaCOID,String)
            End If
            If (VaCountryID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(44).Value = CType(VaCountryID,String)
            End If
            If (ExRate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(45).Value = CType(ExRate.Value,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (EquityMV.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(46).Value = CType(EquityMV.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (TotalUnits.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(47).Value = CType(TotalUnits.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Cash.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(48).Value = CType(Cash.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Repo.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(49).Value = CType(Repo.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (MCR.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(50).Value = CType(MCR.Value,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DsProGenUp.sp_GenerateUPFeeDataTable = New DsProGenUp.sp_GenerateUPFeeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
