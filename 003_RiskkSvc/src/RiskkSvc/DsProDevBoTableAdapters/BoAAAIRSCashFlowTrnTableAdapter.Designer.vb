Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProDevBoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class BoAAAIRSCashFlowTrnTableAdapter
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
            tableMapping.DataSetTable = "BoAAAIRSCashFlowTrn"
            tableMapping.ColumnMappings.Add("qMasterID", "qMasterID")
            tableMapping.ColumnMappings.Add("qEventTrxID", "qEventTrxID")
            tableMapping.ColumnMappings.Add("CashFlowNo", "CashFlowNo")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("dtLCD", "dtLCD")
            tableMapping.ColumnMappings.Add("dtNCD", "dtNCD")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("fFixRate", "fFixRate")
            tableMapping.ColumnMappings.Add("fFloatRate", "fFloatRate")
            tableMapping.ColumnMappings.Add("mnCashFlow", "mnCashFlow")
            tableMapping.ColumnMappings.Add("ImpCashFlow", "ImpCashFlow")
            tableMapping.ColumnMappings.Add("ValnCashFlow", "ValnCashFlow")
            tableMapping.ColumnMappings.Add("iActiveFlag", "iActiveFlag")
            tableMapping.ColumnMappings.Add("dtGenerateOn", "dtGenerateOn")
            tableMapping.ColumnMappings.Add("dtLastModified", "dtLastModified")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BoAAAIRSCashFlowTrn] WHERE (([qMasterID] = @Original_qMasterID) AND "& _ 
                "([qEventTrxID] = @Original_qEventTrxID) AND ([CashFlowNo] = @Original_CashFlowN"& _ 
                "o) AND ([qFundCode] = @Original_qFundCode) AND ([qStockCode] = @Original_qStock"& _ 
                "Code) AND ([dtLCD] = @Original_dtLCD) AND ([dtNCD] = @Original_dtNCD) AND ([Unit"& _ 
                "FaceValue] = @Original_UnitFaceValue) AND ([fFixRate] = @Original_fFixRate) AND "& _ 
                "([fFloatRate] = @Original_fFloatRate) AND ([mnCashFlow] = @Original_mnCashFlow)"& _ 
                " AND ([ImpCashFlow] = @Original_ImpCashFlow) AND ([ValnCashFlow] = @Original_Val"& _ 
                "nCashFlow) AND ([iActiveFlag] = @Original_iActiveFlag) AND ([dtGenerateOn] = @Or"& _ 
                "iginal_dtGenerateOn) AND ([dtLastModified] = @Original_dtLastModified) AND ([Key"& _ 
                "InBy] = @Original_KeyInBy))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qMasterID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashFlowNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashFlowNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qFundCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qStockCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtLCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtNCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtNCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitFaceValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitFaceValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fFixRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fFixRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fFloatRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fFloatRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mnCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mnCashFlow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpCashFlow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ValnCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValnCashFlow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iActiveFlag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iActiveFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtGenerateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtGenerateOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtLastModified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLastModified", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BoAAAIRSCashFlowTrn] ([qMasterID], [qEventTrxID], [CashFlowNo], [qFu"& _ 
                "ndCode], [qStockCode], [dtLCD], [dtNCD], [UnitFaceValue], [fFixRate], [fFloatRat"& _ 
                "e], [mnCashFlow], [ImpCashFlow], [ValnCashFlow], [iActiveFlag], [dtGenerateOn], "& _ 
                "[dtLastModified], [KeyInBy]) VALUES (@qMasterID, @qEventTrxID, @CashFlowNo, @qFu"& _ 
                "ndCode, @qStockCode, @dtLCD, @dtNCD, @UnitFaceValue, @fFixRate, @fFloatRate, @mn"& _ 
                "CashFlow, @ImpCashFlow, @ValnCashFlow, @iActiveFlag, @dtGenerateOn, @dtLastModif"& _ 
                "ied, @KeyInBy);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qMasterID, qEventTrxID, Cas"& _ 
                "hFlowNo, qFundCode, qStockCode, dtLCD, dtNCD, UnitFaceValue, fFixRate, fFloatRate"& _ 
                ", mnCashFlow, ImpCashFlow, ValnCashFlow, iActiveFlag, dtGenerateOn, dtLastModifi"& _ 
                "ed, KeyInBy FROM BoAAAIRSCashFlowTrn WHERE (CashFlowNo = @CashFlowNo) AND (qMast"& _ 
                "erID = @qMasterID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashFlowNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashFlowNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtLCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtNCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtNCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitFaceValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitFaceValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fFixRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fFixRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fFloatRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fFloatRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mnCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mnCashFlow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpCashFlow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValnCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValnCashFlow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iActiveFlag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iActiveFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtGenerateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtGenerateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtLastModified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLastModified", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BoAAAIRSCashFlowTrn] SET [qMasterID] = @qMasterID, [qEventTrxID] = @qEvent"& _ 
                "TrxID, [CashFlowNo] = @CashFlowNo, [qFundCode] = @qFundCode, [qStockCode] = @qSt"& _ 
                "ockCode, [dtLCD] = @dtLCD, [dtNCD] = @dtNCD, [UnitFaceValue] = @UnitFaceValue, ["& _ 
                "fFixRate] = @fFixRate, [fFloatRate] = @fFloatRate, [mnCashFlow] = @mnCashFlow, ["& _ 
                "ImpCashFlow] = @ImpCashFlow, [ValnCashFlow] = @ValnCashFlow, [iActiveFlag] = @iA"& _ 
                "ctiveFlag, [dtGenerateOn] = @dtGenerateOn, [dtLastModified] = @dtLastModified, [K"& _ 
                "eyInBy] = @KeyInBy WHERE (([qMasterID] = @Original_qMasterID) AND ([qEventTrxID]"& _ 
                " = @Original_qEventTrxID) AND ([CashFlowNo] = @Original_CashFlowNo) AND ([qFundC"& _ 
                "ode] = @Original_qFundCode) AND ([qStockCode] = @Original_qStockCode) AND ([dtLC"& _ 
                "D] = @Original_dtLCD) AND ([dtNCD] = @Original_dtNCD) AND ([UnitFaceValue] = @Or"& _ 
                "iginal_UnitFaceValue) AND ([fFixRate] = @Original_fFixRate) AND ([fFloatRate] = "& _ 
                "@Original_fFloatRate) AND ([mnCashFlow] = @Original_mnCashFlow) AND ([ImpCashFlo"& _ 
                "w] = @Original_ImpCashFlow) AND ([ValnCashFlow] = @Original_ValnCashFlow) AND (["& _ 
                "iActiveFlag] = @Original_iActiveFlag) AND ([dtGenerateOn] = @Original_dtGenerate"& _ 
                "On) AND ([dtLastModified] = @Original_dtLastModified) AND ([KeyInBy] = @Original"& _ 
                "_KeyInBy));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qMasterID, qEventTrxID, CashFlowNo, qFu"& _ 
                "ndCode, qStockCode, dtLCD, dtNCD, UnitFaceValue, fFixRate, fFloatRate, mnCashFlo"& _ 
                "w, ImpCashFlow, ValnCashFlow, iActiveFlag, dtGenerateOn, dtLastModified, KeyInBy"& _ 
                " FROM BoAAAIRSCashFlowTrn WHERE (CashFlowNo = @CashFlowNo) AND (qMasterID = @qMa"& _ 
                "sterID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashFlowNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashFlowNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtLCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtNCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtNCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitFaceValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitFaceValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fFixRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fFixRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fFloatRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fFloatRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mnCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mnCashFlow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpCashFlow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValnCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValnCashFlow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iActiveFlag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iActiveFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtGenerateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtGenerateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtLastModified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLastModified", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qMasterID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashFlowNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashFlowNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qFundCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qStockCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtLCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtNCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtNCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitFaceValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitFaceValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fFixRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fFixRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fFloatRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fFloatRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mnCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mnCashFlow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpCashFlow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ValnCashFlow", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValnCashFlow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iActiveFlag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iActiveFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtGenerateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtGenerateOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtLastModified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLastModified", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        BoAAAIRSCashFlowTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoAAAIRSCashFlowTrn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.pBoAAAIRSCashFlowTrnDeleteByMasterID"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "dbo.pBoAAAIRSCashFlowTrnSelectByEventID"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "dbo.pBoAAAIRSCashFlowTrnSelectByMasterID"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "dbo.pBoAAAIRSCashFlowTrnSelectNextNCDByMasterIDNCD"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtNCD", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsProDevBo.BoAAAIRSCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProDevBo.BoAAAIRSCashFlowTrnDataTable = New DsProDevBo.BoAAAIRSCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEventID(ByVal qEventTrxID As String) As DsProDevBo.BoAAAIRSCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (qEventTrxID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(qEventTrxID,String)
            End If
            Dim dataTable As DsProDevBo.BoAAAIRSCashFlowTrnDataTable = New DsProDevBo.BoAAAIRSCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByMasterID(ByVal qMasterID As String) As DsProDevBo.BoAAAIRSCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (qMasterID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(qMasterID,String)
            End If
            Dim dataTable As DsProDevBo.BoAAAIRSCashFlowTrnDataTable = New DsProDevBo.BoAAAIRSCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetNextNCDByMasterIDNNCD(ByVal qMasterID As String, ByVal dtNCD As Global.System.Nullable(Of Date)) As DsProDevBo.BoAAAIRSCashFlowTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (qMasterID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(qMasterID,String)
            End If
            If (dtNCD.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(dtNCD.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DsProDevBo.BoAAAIRSCashFlowTrnDataTable = New DsProDevBo.BoAAAIRSCashFlowTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProDevBo.BoAAAIRSCashFlowTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProDevBo) As Integer
            Return Me.Adapter.Update(dataSet, "BoAAAIRSCashFlowTrn")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_qMasterID As String, ByVal Original_qEventTrxID As String, ByVal Original_CashFlowNo As Integer, ByVal Original_qFundCode As String, ByVal Original_qStockCode As String, ByVal Original_dtLCD As Date, ByVal Original_dtNCD As Date, ByVal Original_UnitFaceValue As Decimal, ByVal Original_fFixRate As Double, ByVal Original_fFloatRate As Double, ByVal Original_mnCashFlow As Decimal, ByVal Original_ImpCashFlow As Decimal, ByVal Original_ValnCashFlow As Decimal, ByVal Original_iActiveFlag As Integer, ByVal Original_dtGenerateOn As Date, ByVal Original_dtLastModified As Date, ByVal Original_KeyInBy As String) As Integer
            If (Original_qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qMasterID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qMasterID,String)
            End If
            If (Original_qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEventTrxID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qEventTrxID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CashFlowNo,Integer)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_qFundCode,String)
            End If
            If (Original_qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStockCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_qStockCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_dtLCD,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_dtNCD,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_UnitFaceValue,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_fFixRate,Double)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_fFloatRate,Double)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_mnCashFlow,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ImpCashFlow,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ValnCashFlow,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_iActiveFlag,Integer)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_dtGenerateOn,Date)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_dtLastModified,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_KeyInBy,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal qMasterID As String, ByVal qEventTrxID As String, ByVal CashFlowNo As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal dtLCD As Date, ByVal dtNCD As Date, ByVal UnitFaceValue As Decimal, ByVal fFixRate As Double, ByVal fFloatRate As Double, ByVal mnCashFlow As Decimal, ByVal ImpCashFlow As Decimal, ByVal ValnCashFlow As Decimal, ByVal iActiveFlag As Integer, ByVal dtGenerateOn As Date, ByVal dtLastModified As Date, ByVal KeyInBy As String) As Integer
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qMasterID,String)
            End If
            If (qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEventTrxID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qEventTrxID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(CashFlowNo,Integer)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(qFundCode,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(qStockCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(dtLCD,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(dtNCD,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(UnitFaceValue,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(fFixRate,Double)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(fFloatRate,Double)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(mnCashFlow,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(ImpCashFlow,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(ValnCashFlow,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(iActiveFlag,Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(dtGenerateOn,Date)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(dtLastModified,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(KeyInBy,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal qMasterID As String, ByVal qEventTrxID As String, ByVal CashFlowNo As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal dtLCD As Date, ByVal dtNCD As Date, ByVal UnitFaceValue As Decimal, ByVal fFixRate As Double, ByVal fFloatRate As Double, ByVal mnCashFlow As Decimal, ByVal ImpCashFlow As Decimal, ByVal ValnCashFlow As Decimal, ByVal iActiveFlag As Integer, ByVal dtGenerateOn As Date, ByVal dtLastModified As Date, ByVal KeyInBy As String, ByVal Original_qMasterID As String, ByVal Original_qEventTrxID As String, ByVal Original_CashFlowNo As Integer, ByVal Original_qFundCode As String, ByVal Original_qStockCode As String, ByVal Original_dtLCD As Date, ByVal Original_dtNCD As Date, ByVal Original_UnitFaceValue As Decimal, ByVal Original_fFixRate As Double, ByVal Original_fFloatRate As Double, ByVal Original_mnCashFlow As Decimal, ByVal Original_ImpCashFlow As Decimal, ByVal Original_ValnCashFlow As Decimal, ByVal Original_iActiveFlag As Integer, ByVal Original_dtGenerateOn As Date, ByVal Original_dtLastModified As Date, ByVal Original_KeyInBy As String) As Integer
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qMasterID,String)
            End If
            If (qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEventTrxID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qEventTrxID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CashFlowNo,Integer)
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(qFundCode,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(qStockCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(dtLCD,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(dtNCD,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(UnitFaceValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(fFixRate,Double)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(fFloatRate,Double)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(mnCashFlow,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ImpCashFlow,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ValnCashFlow,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(iActiveFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(dtGenerateOn,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(dtLastModified,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(KeyInBy,String)
            End If
            If (Original_qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qMasterID")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_qMasterID,String)
            End If
            If (Original_qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEventTrxID")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_qEventTrxID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CashFlowNo,Integer)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_qFundCode,String)
            End If
            If (Original_qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_qStockCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_dtLCD,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_dtNCD,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_UnitFaceValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_fFixRate,Double)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_fFloatRate,Double)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_mnCashFlow,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ImpCashFlow,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_ValnCashFlow,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_iActiveFlag,Integer)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_dtGenerateOn,Date)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_dtLastModified,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_KeyInBy,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal qEventTrxID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal dtLCD As Date, ByVal dtNCD As Date, ByVal UnitFaceValue As Decimal, ByVal fFixRate As Double, ByVal fFloatRate As Double, ByVal mnCashFlow As Decimal, ByVal ImpCashFlow As Decimal, ByVal ValnCashFlow As Decimal, ByVal iActiveFlag As Integer, ByVal dtGenerateOn As Date, ByVal dtLastModified As Date, ByVal KeyInBy As String, ByVal Original_qMasterID As String, ByVal Original_qEventTrxID As String, ByVal Original_CashFlowNo As Integer, ByVal Original_qFundCode As String, ByVal Original_qStockCode As String, ByVal Original_dtLCD As Date, ByVal Original_dtNCD As Date, ByVal Original_UnitFaceValue As Decimal, ByVal Original_fFixRate As Double, ByVal Original_fFloatRate As Double, ByVal Original_mnCashFlow As Decimal, ByVal Original_ImpCashFlow As Decimal, ByVal Original_ValnCashFlow As Decimal, ByVal Original_iActiveFlag As Integer, ByVal Original_dtGenerateOn As Date, ByVal Original_dtLastModified As Date, ByVal Original_KeyInBy As String) As Integer
            Return Me.Update(Original_qMasterID, qEventTrxID, Original_CashFlowNo, qFundCode, qStockCode, dtLCD, dtNCD, UnitFaceValue, fFixRate, fFloatRate, mnCashFlow, ImpCashFlow, ValnCashFlow, iActiveFlag, dtGenerateOn, dtLastModified, KeyInBy, Original_qMasterID, Original_qEventTrxID, Original_CashFlowNo, Original_qFundCode, Original_qStockCode, Original_dtLCD, Original_dtNCD, Original_UnitFaceValue, Original_fFixRate, Original_fFloatRate, Original_mnCashFlow, Original_ImpCashFlow, Original_ValnCashFlow, Original_iActiveFlag, Original_dtGenerateOn, Original_dtLastModified, Original_KeyInBy)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteByMasterID(ByVal qMasterID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (qMasterID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(qMasterID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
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
