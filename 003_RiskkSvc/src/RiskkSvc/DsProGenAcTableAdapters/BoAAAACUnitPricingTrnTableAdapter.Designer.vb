Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProGenAcTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class BoAAAACUnitPricingTrnTableAdapter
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
            tableMapping.DataSetTable = "BoAAAACUnitPricingTrn"
            tableMapping.ColumnMappings.Add("ValueDate", "ValueDate")
            tableMapping.ColumnMappings.Add("LastValueDate", "LastValueDate")
            tableMapping.ColumnMappings.Add("uFundCode", "uFundCode")
            tableMapping.ColumnMappings.Add("LastNAV", "LastNAV")
            tableMapping.ColumnMappings.Add("GAV", "GAV")
            tableMapping.ColumnMappings.Add("NAV", "NAV")
            tableMapping.ColumnMappings.Add("MgtFee", "MgtFee")
            tableMapping.ColumnMappings.Add("TrusteeFee", "TrusteeFee")
            tableMapping.ColumnMappings.Add("NewCapital", "NewCapital")
            tableMapping.ColumnMappings.Add("NewUnits", "NewUnits")
            tableMapping.ColumnMappings.Add("NAVPerUnit", "NAVPerUnit")
            tableMapping.ColumnMappings.Add("BuyPrice", "BuyPrice")
            tableMapping.ColumnMappings.Add("SellPrice", "SellPrice")
            tableMapping.ColumnMappings.Add("UnitsBF", "UnitsBF")
            tableMapping.ColumnMappings.Add("UnitsCF", "UnitsCF")
            tableMapping.ColumnMappings.Add("CapitalBF", "CapitalBF")
            tableMapping.ColumnMappings.Add("MgtFeeBF", "MgtFeeBF")
            tableMapping.ColumnMappings.Add("TrusteeFeeBF", "TrusteeFeeBF")
            tableMapping.ColumnMappings.Add("CapitalCF", "CapitalCF")
            tableMapping.ColumnMappings.Add("MgtFeeCF", "MgtFeeCF")
            tableMapping.ColumnMappings.Add("TrusteeFeeCF", "TrusteeFeeCF")
            tableMapping.ColumnMappings.Add("MgtFeeRate", "MgtFeeRate")
            tableMapping.ColumnMappings.Add("TrusteeFeeRate", "TrusteeFeeRate")
            tableMapping.ColumnMappings.Add("Margin", "Margin")
            tableMapping.ColumnMappings.Add("Check1", "Check1")
            tableMapping.ColumnMappings.Add("PubPriceRnding", "PubPriceRnding")
            tableMapping.ColumnMappings.Add("CloseFlag", "CloseFlag")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BoAAAACUnitPricingTrn] WHERE ([ValueDate] = @Original_ValueDate) AND ([uFundCode] = @Original_uFundCode)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ValueDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_uFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uFundCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BoAAAACUnitPricingTrn] ([ValueDate], [LastValueDate], [uFundCode], [LastNAV], [GAV], [NAV], [MgtFee], [TrusteeFee], [NewCapital], [NewUnits], [NAVPerUnit], [BuyPrice], [SellPrice], [UnitsBF], [UnitsCF], [CapitalBF], [MgtFeeBF], [TrusteeFeeBF], [CapitalCF], [MgtFeeCF], [TrusteeFeeCF], [MgtFeeRate], [TrusteeFeeRate], [Margin], [Check1], [PubPriceRnding], [CloseFlag], [KeyInDate], [KeyInBy]) VALUES (@ValueDate, @LastValueDate, @uFundCode, @LastNAV, @GAV, @NAV, @MgtFee, @TrusteeFee, @NewCapital, @NewUnits, @NAVPerUnit, @BuyPrice, @SellPrice, @UnitsBF, @UnitsCF, @CapitalBF, @MgtFeeBF, @TrusteeFeeBF, @CapitalCF, @MgtFeeCF, @TrusteeFeeCF, @MgtFeeRate, @TrusteeFeeRate, @Margin, @Check1, @PubPriceRnding, @CloseFlag, @KeyInDate, @KeyInBy)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValueDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastValueDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LastValueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastNAV", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "LastNAV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GAV", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "GAV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAV", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "NAV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MgtFee", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "MgtFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFee", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewCapital", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "NewCapital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewUnits", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "NewUnits", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVPerUnit", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuyPrice", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "BuyPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellPrice", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SellPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsBF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsCF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsCF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CapitalBF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "CapitalBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MgtFeeBF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "MgtFeeBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeBF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CapitalCF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "CapitalCF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MgtFeeCF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "MgtFeeCF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeCF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeCF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MgtFeeRate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MgtFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeRate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Margin", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Margin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Check1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "Check1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PubPriceRnding", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PubPriceRnding", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BoAAAACUnitPricingTrn] SET [ValueDate] = @ValueDate, [LastValueDate] = @LastValueDate, [uFundCode] = @uFundCode, [LastNAV] = @LastNAV, [GAV] = @GAV, [NAV] = @NAV, [MgtFee] = @MgtFee, [TrusteeFee] = @TrusteeFee, [NewCapital] = @NewCapital, [NewUnits] = @NewUnits, [NAVPerUnit] = @NAVPerUnit, [BuyPrice] = @BuyPrice, [SellPrice] = @SellPrice, [UnitsBF] = @UnitsBF, [UnitsCF] = @UnitsCF, [CapitalBF] = @CapitalBF, [MgtFeeBF] = @MgtFeeBF, [TrusteeFeeBF] = @TrusteeFeeBF, [CapitalCF] = @CapitalCF, [MgtFeeCF] = @MgtFeeCF, [TrusteeFeeCF] = @TrusteeFeeCF, [MgtFeeRate] = @MgtFeeRate, [TrusteeFeeRate] = @TrusteeFeeRate, [Margin] = @Margin, [Check1] = @Check1, [PubPriceRnding] = @PubPriceRnding, [CloseFlag] = @CloseFlag, [KeyInDate] = @KeyInDate, [KeyInBy] = @KeyInBy WHERE ([ValueDate] = @Original_ValueDate) AND ([uFundCode] = @Original_uFundCode)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValueDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastValueDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LastValueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastNAV", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "LastNAV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GAV", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "GAV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAV", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "NAV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MgtFee", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "MgtFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFee", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewCapital", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "NewCapital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewUnits", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "NewUnits", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAVPerUnit", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "NAVPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuyPrice", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "BuyPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellPrice", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SellPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsBF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsCF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsCF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CapitalBF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "CapitalBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MgtFeeBF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "MgtFeeBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeBF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeBF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CapitalCF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "CapitalCF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MgtFeeCF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "MgtFeeCF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeCF", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeCF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MgtFeeRate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MgtFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeRate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Margin", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Margin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Check1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "Check1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PubPriceRnding", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PubPriceRnding", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ValueDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_uFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uFundCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT ValueDate, LastValueDate, uFundCode, LastNAV, GAV, NAV, MgtFee, TrusteeFee, NewCapital, NewUnits, NAVPerUnit, BuyPrice, SellPrice, UnitsBF, UnitsCF, CapitalBF, MgtFeeBF, TrusteeFeeBF, CapitalCF, MgtFeeCF, TrusteeFeeCF, MgtFeeRate, TrusteeFeeRate, Margin, Check1, PubPriceRnding, CloseFlag, KeyInDate, KeyInBy FROM BoAAAACUnitPricingTrn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ValueDate, LastValueDate, uFundCode, LastNAV, GAV, NAV, MgtFee, TrusteeFee, NewCapital, NewUnits, NAVPerUnit, BuyPrice, SellPrice, UnitsBF, UnitsCF, CapitalBF, MgtFeeBF, TrusteeFeeBF, CapitalCF, MgtFeeCF, TrusteeFeeCF, MgtFeeRate, TrusteeFeeRate, Margin, Check1, PubPriceRnding, CloseFlag, KeyInDate, KeyInBy FROM BoAAAACUnitPricingTrn WHERE ([ValueDate] = @ValueDate) AND ([uFundCode] = @uFundCode)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValueDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ValueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@arrFund", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetDataByDate(ByVal ValueDate As Date, ByVal uFundCode As String, ByVal arrFund As String) As DsProGenAc.BoAAAACUnitPricingTrnDataTable
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(ValueDate,Date)
            If (uFundCode Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(uFundCode,String)
            End If
            If (arrFund Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(arrFund,String)
            End If
            Me.Adapter.SelectCommand = command
            Dim dataTable As DsProGenAc.BoAAAACUnitPricingTrnDataTable = New DsProGenAc.BoAAAACUnitPricingTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProGenAc.BoAAAACUnitPricingTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
    End Class
End Namespace
