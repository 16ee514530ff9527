Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProGenUpTableAdapters
    
    Partial Public Class BoAAAUPricingTrnTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateTrnByDateByFund(ByVal UnitCreationMethod As String, ByVal BuySellDiff As Decimal, ByVal CloseFlag As String, ByVal MinFeeRate As String, ByVal OtherFeeAmt As Decimal, ByVal FeeCalcMethod As String, ByVal BenchmarkIndex As String, ByVal TaxCalcMethod As String, ByVal RebateMethod As String, ByVal CustodianFeeRate As String, ByVal AuditorFeeAmt As Decimal, ByVal TrusteeFeeRate As String, ByVal MngFeeRate As String, ByVal TaxRate As Decimal, ByVal BrokerageFeeAmt As String, ByVal qFundCode As String, ByVal qValDate As Date, ByVal DistriStatus As String, ByVal OthCharges1Rate As String, ByVal OthCharges2Rate As Decimal, ByVal LicenseFeeRate As String, ByVal GSTFeeRate As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = New Global.System.Data.SqlClient.SqlCommand()
            command.Connection = Me.Connection
            command.CommandText = "UPDATE [BoAAAUPricingTrn] SET [UnitCreationMethod] = @UnitCreationMethod WHERE ([BuySellDiff] = @BuySellDiff) AND ([CloseFlag] = @CloseFlag) AND ([MinFeeRate] = @MinFeeRate) AND ([OtherFeeAmt] = @OtherFeeAmt) AND ([FeeCalcMethod] = @FeeCalcMethod) AND ([BenchmarkIndex] = @BenchmarkIndex) AND ([TaxCalcMethod] = @TaxCalcMethod) AND ([RebateMethod] = @RebateMethod) AND ([CustodianFeeRate] = @CustodianFeeRate) AND ([AuditorFeeAmt] = @AuditorFeeAmt) AND ([TrusteeFeeRate] = @TrusteeFeeRate) AND ([MngFeeRate] = @MngFeeRate) AND ([TaxRate] = @TaxRate) AND ([BrokerageFeeAmt] = @BrokerageFeeAmt) AND ([qFundCode] = @qFundCode) AND ([qValDate] = @qValDate) AND ([DistriStatus] = @DistriStatus) AND ([OthCharges1Rate] = @OthCharges1Rate) AND ([OthCharges2Rate] = @OthCharges2Rate) AND ([LicenseFeeRate] = @LicenseFeeRate) AND ([GSTFeeRate] = @GSTFeeRate)"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitCreationMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitCreationMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuySellDiff", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "BuySellDiff", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloseFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloseFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherFeeAmt", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherFeeAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FeeCalcMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FeeCalcMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BenchmarkIndex", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BenchmarkIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxCalcMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxCalcMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RebateMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RebateMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustodianFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustodianFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AuditorFeeAmt", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "AuditorFeeAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrusteeFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrusteeFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MngFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MngFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxRate", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BrokerageFeeAmt", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qValDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "qValDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DistriStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DistriStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges1Rate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges1Rate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OthCharges2Rate", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "OthCharges2Rate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LicenseFeeRate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LicenseFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFeeRate", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFeeRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            If (UnitCreationMethod Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(UnitCreationMethod,String)
            End If
            command.Parameters(1).Value = CType(BuySellDiff,Decimal)
            If (CloseFlag Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CloseFlag,String)
            End If
            If (MinFeeRate Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(MinFeeRate,String)
            End If
            command.Parameters(4).Value = CType(OtherFeeAmt,Decimal)
            If (FeeCalcMethod Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(FeeCalcMethod,String)
            End If
            If (BenchmarkIndex Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(BenchmarkIndex,String)
            End If
            If (TaxCalcMethod Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(TaxCalcMethod,String)
            End If
            If (RebateMethod Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(RebateMethod,String)
            End If
            If (CustodianFeeRate Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(CustodianFeeRate,String)
            End If
            command.Parameters(10).Value = CType(AuditorFeeAmt,Decimal)
            If (TrusteeFeeRate Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(TrusteeFeeRate,String)
            End If
            If (MngFeeRate Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(MngFeeRate,String)
            End If
            command.Parameters(13).Value = CType(TaxRate,Decimal)
            If (BrokerageFeeAmt Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(BrokerageFeeAmt,String)
            End If
            If (qFundCode Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(qFundCode,String)
            End If
            command.Parameters(16).Value = CType(qValDate,Date)
            If (DistriStatus Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(DistriStatus,String)
            End If
            If (OthCharges1Rate Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(OthCharges1Rate,String)
            End If
            command.Parameters(19).Value = CType(OthCharges2Rate,Decimal)
            If (LicenseFeeRate Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(LicenseFeeRate,String)
            End If
            command.Parameters(21).Value = CType(GSTFeeRate,Decimal)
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
