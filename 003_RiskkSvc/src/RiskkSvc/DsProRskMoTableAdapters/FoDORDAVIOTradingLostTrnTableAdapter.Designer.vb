Namespace RiskkSvc.DsProRskMoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FoDORDAVIOTradingLostTrnTableAdapter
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
            tableMapping.DataSetTable = "FoDORDAVIOTradingLostTrn"
            tableMapping.ColumnMappings.Add("qTradeLostID", "qTradeLostID")
            tableMapping.ColumnMappings.Add("qEventTrxID", "qEventTrxID")
            tableMapping.ColumnMappings.Add("TypeLosses", "TypeLosses")
            tableMapping.ColumnMappings.Add("MethodDeduct", "MethodDeduct")
            tableMapping.ColumnMappings.Add("DealerDesc", "DealerDesc")
            tableMapping.ColumnMappings.Add("DealerKeyInBy", "DealerKeyInBy")
            tableMapping.ColumnMappings.Add("DealerKeyInTime", "DealerKeyInTime")
            tableMapping.ColumnMappings.Add("ApprovalRemarks", "ApprovalRemarks")
            tableMapping.ColumnMappings.Add("ApprovalBy", "ApprovalBy")
            tableMapping.ColumnMappings.Add("ApprovalDateTime", "ApprovalDateTime")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FoDORDAVIOTradingLostTrn] WHERE (([qTradeLostID] = @Original_qTradeLos"& _ 
                "tID) AND ([qEventTrxID] = @Original_qEventTrxID) AND ([TypeLosses] = @Original_T"& _ 
                "ypeLosses) AND ([MethodDeduct] = @Original_MethodDeduct) AND ([DealerDesc] = @Or"& _ 
                "iginal_DealerDesc) AND ([DealerKeyInBy] = @Original_DealerKeyInBy) AND ([DealerK"& _ 
                "eyInTime] = @Original_DealerKeyInTime) AND ([ApprovalRemarks] = @Original_Approv"& _ 
                "alRemarks) AND ([ApprovalBy] = @Original_ApprovalBy) AND ([ApprovalDateTime] = @"& _ 
                "Original_ApprovalDateTime))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qTradeLostID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTradeLostID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TypeLosses", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TypeLosses", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MethodDeduct", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MethodDeduct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DealerDesc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerDesc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DealerKeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DealerKeyInTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ApprovalRemarks", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalRemarks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ApprovalBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ApprovalDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FoDORDAVIOTradingLostTrn] ([qTradeLostID], [qEventTrxID], [TypeLosses], "& _ 
                "[MethodDeduct], [DealerDesc], [DealerKeyInBy], [DealerKeyInTime], [ApprovalRemar"& _ 
                "ks], [ApprovalBy], [ApprovalDateTime]) VALUES (@qTradeLostID, @qEventTrxID, @Ty"& _ 
                "peLosses, @MethodDeduct, @DealerDesc, @DealerKeyInBy, @DealerKeyInTime, @Approval"& _ 
                "Remarks, @ApprovalBy, @ApprovalDateTime);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qTradeLostID, qEventTrxID, TypeLosse"& _ 
                "s, MethodDeduct, DealerDesc, DealerKeyInBy, DealerKeyInTime, ApprovalRemarks, Ap"& _ 
                "provalBy, ApprovalDateTime FROM FoDORDAVIOTradingLostTrn WHERE (qTradeLostID = @qTrad"& _ 
                "eLostID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTradeLostID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTradeLostID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TypeLosses", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TypeLosses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MethodDeduct", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MethodDeduct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerDesc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerKeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerKeyInTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalRemarks", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalRemarks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FoDORDAVIOTradingLostTrn] SET [qTradeLostID] = @qTradeLostID, [qEventTrxID] = @"& _ 
                "qEventTrxID, [TypeLosses] = @TypeLosses, [MethodDeduct] = @MethodDeduct, [DealerD"& _ 
                "esc] = @DealerDesc, [DealerKeyInBy] = @DealerKeyInBy, [DealerKeyInTime] = @Dealer"& _ 
                "KeyInTime, [ApprovalRemarks] = @ApprovalRemarks, [ApprovalBy] = @ApprovalBy, [Ap"& _ 
                "provalDateTime] = @ApprovalDateTime WHERE (([qTradeLostID] = @Original_qTradeLos"& _ 
                "tID) AND ([qEventTrxID] = @Original_qEventTrxID) AND ([TypeLosses] = @Original_T"& _ 
                "ypeLosses) AND ([MethodDeduct] = @Original_MethodDeduct) AND ([DealerDesc] = @Or"& _ 
                "iginal_DealerDesc) AND ([DealerKeyInBy] = @Original_DealerKeyInBy) AND ([DealerK"& _ 
                "eyInTime] = @Original_DealerKeyInTime) AND ([ApprovalRemarks] = @Original_Approv"& _ 
                "alRemarks) AND ([ApprovalBy] = @Original_ApprovalBy) AND ([ApprovalDateTime] = @"& _ 
                "Original_ApprovalDateTime));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qTradeLostID, qEventTrxID, TypeLosses, MethodDedu"& _ 
                "ct, DealerDesc, DealerKeyInBy, DealerKeyInTime, ApprovalRemarks, ApprovalBy, Appr"& _ 
                "ovalDateTime FROM FoDORDAVIOTradingLostTrn WHERE (qTradeLostID = @qTradeLostID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTradeLostID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTradeLostID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TypeLosses", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TypeLosses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MethodDeduct", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MethodDeduct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerDesc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerKeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DealerKeyInTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalRemarks", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalRemarks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qTradeLostID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTradeLostID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qEventTrxID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qEventTrxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TypeLosses", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TypeLosses", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MethodDeduct", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MethodDeduct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DealerDesc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerDesc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DealerKeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DealerKeyInTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DealerKeyInTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ApprovalRemarks", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalRemarks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ApprovalBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ApprovalDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        FoDORDAVIOTradingLostTrn.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FoDORDAVIOTradingLostTrn"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        qTradeLostID, qEventTrxID, TypeLosses, MethodDeduct, DealerDesc, Dea"& _ 
                "lerKeyInBy, DealerKeyInTime, ApprovalRemarks, ApprovalBy, ApprovalDateTime"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         FoDORDAVIOTradingLostTrn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (qTradeLostID = @qTradeLostID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTradeLostID", Global.System.Data.SqlDbType.NVarChar, 19, Global.System.Data.ParameterDirection.Input, 0, 0, "qTradeLostID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable = New DsProRskMo.FoDORDAVIOTradingLostTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable, ByVal qTradeLostID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (qTradeLostID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTradeLostID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(qTradeLostID,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal qTradeLostID As String) As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (qTradeLostID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTradeLostID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(qTradeLostID,String)
            End If
            Dim dataTable As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable = New DsProRskMo.FoDORDAVIOTradingLostTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProRskMo) As Integer
            Return Me.Adapter.Update(dataSet, "FoDORDAVIOTradingLostTrn")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_qTradeLostID As String,  _
                    ByVal Original_qEventTrxID As String,  _
                    ByVal Original_TypeLosses As String,  _
                    ByVal Original_MethodDeduct As String,  _
                    ByVal Original_DealerDesc As String,  _
                    ByVal Original_DealerKeyInBy As String,  _
                    ByVal Original_DealerKeyInTime As Date,  _
                    ByVal Original_ApprovalRemarks As String,  _
                    ByVal Original_ApprovalBy As String,  _
                    ByVal Original_ApprovalDateTime As Date) As Integer
            If (Original_qTradeLostID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTradeLostID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qTradeLostID,String)
            End If
            If (Original_qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEventTrxID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qEventTrxID,String)
            End If
            If (Original_TypeLosses Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TypeLosses")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TypeLosses,String)
            End If
            If (Original_MethodDeduct Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MethodDeduct")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_MethodDeduct,String)
            End If
            If (Original_DealerDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerDesc")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DealerDesc,String)
            End If
            If (Original_DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerKeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DealerKeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DealerKeyInTime,Date)
            If (Original_ApprovalRemarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ApprovalRemarks")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ApprovalRemarks,String)
            End If
            If (Original_ApprovalBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ApprovalBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ApprovalBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ApprovalDateTime,Date)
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
        Public Overloads Overridable Function Insert( _
                    ByVal qTradeLostID As String,  _
                    ByVal qEventTrxID As String,  _
                    ByVal TypeLosses As String,  _
                    ByVal MethodDeduct As String,  _
                    ByVal DealerDesc As String,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal DealerKeyInTime As Date,  _
                    ByVal ApprovalRemarks As String,  _
                    ByVal ApprovalBy As String,  _
                    ByVal ApprovalDateTime As Date) As Integer
            If (qTradeLostID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTradeLostID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qTradeLostID,String)
            End If
            If (qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEventTrxID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qEventTrxID,String)
            End If
            If (TypeLosses Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TypeLosses")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TypeLosses,String)
            End If
            If (MethodDeduct Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MethodDeduct")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MethodDeduct,String)
            End If
            If (DealerDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerDesc")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DealerDesc,String)
            End If
            If (DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerKeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DealerKeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(DealerKeyInTime,Date)
            If (ApprovalRemarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ApprovalRemarks")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ApprovalRemarks,String)
            End If
            If (ApprovalBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ApprovalBy")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ApprovalBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ApprovalDateTime,Date)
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
        Public Overloads Overridable Function Update( _
                    ByVal qTradeLostID As String,  _
                    ByVal qEventTrxID As String,  _
                    ByVal TypeLosses As String,  _
                    ByVal MethodDeduct As String,  _
                    ByVal DealerDesc As String,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal DealerKeyInTime As Date,  _
                    ByVal ApprovalRemarks As String,  _
                    ByVal ApprovalBy As String,  _
                    ByVal ApprovalDateTime As Date,  _
                    ByVal Original_qTradeLostID As String,  _
                    ByVal Original_qEventTrxID As String,  _
                    ByVal Original_TypeLosses As String,  _
                    ByVal Original_MethodDeduct As String,  _
                    ByVal Original_DealerDesc As String,  _
                    ByVal Original_DealerKeyInBy As String,  _
                    ByVal Original_DealerKeyInTime As Date,  _
                    ByVal Original_ApprovalRemarks As String,  _
                    ByVal Original_ApprovalBy As String,  _
                    ByVal Original_ApprovalDateTime As Date) As Integer
            If (qTradeLostID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qTradeLostID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qTradeLostID,String)
            End If
            If (qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qEventTrxID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qEventTrxID,String)
            End If
            If (TypeLosses Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TypeLosses")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TypeLosses,String)
            End If
            If (MethodDeduct Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MethodDeduct")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MethodDeduct,String)
            End If
            If (DealerDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerDesc")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DealerDesc,String)
            End If
            If (DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DealerKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DealerKeyInTime,Date)
            If (ApprovalRemarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ApprovalRemarks")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ApprovalRemarks,String)
            End If
            If (ApprovalBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ApprovalBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ApprovalBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ApprovalDateTime,Date)
            If (Original_qTradeLostID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qTradeLostID")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_qTradeLostID,String)
            End If
            If (Original_qEventTrxID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qEventTrxID")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_qEventTrxID,String)
            End If
            If (Original_TypeLosses Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TypeLosses")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_TypeLosses,String)
            End If
            If (Original_MethodDeduct Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MethodDeduct")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_MethodDeduct,String)
            End If
            If (Original_DealerDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerDesc")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_DealerDesc,String)
            End If
            If (Original_DealerKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DealerKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_DealerKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_DealerKeyInTime,Date)
            If (Original_ApprovalRemarks Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ApprovalRemarks")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_ApprovalRemarks,String)
            End If
            If (Original_ApprovalBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ApprovalBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ApprovalBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ApprovalDateTime,Date)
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
        Public Overloads Overridable Function Update( _
                    ByVal qEventTrxID As String,  _
                    ByVal TypeLosses As String,  _
                    ByVal MethodDeduct As String,  _
                    ByVal DealerDesc As String,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal DealerKeyInTime As Date,  _
                    ByVal ApprovalRemarks As String,  _
                    ByVal ApprovalBy As String,  _
                    ByVal ApprovalDateTime As Date,  _
                    ByVal Original_qTradeLostID As String,  _
                    ByVal Original_qEventTrxID As String,  _
                    ByVal Original_TypeLosses As String,  _
                    ByVal Original_MethodDeduct As String,  _
                    ByVal Original_DealerDesc As String,  _
                    ByVal Original_DealerKeyInBy As String,  _
                    ByVal Original_DealerKeyInTime As Date,  _
                    ByVal Original_ApprovalRemarks As String,  _
                    ByVal Original_ApprovalBy As String,  _
                    ByVal Original_ApprovalDateTime As Date) As Integer
            Return Me.Update(Original_qTradeLostID, qEventTrxID, TypeLosses, MethodDeduct, DealerDesc, DealerKeyInBy, DealerKeyInTime, ApprovalRemarks, ApprovalBy, ApprovalDateTime, Original_qTradeLostID, Original_qEventTrxID, Original_TypeLosses, Original_MethodDeduct, Original_DealerDesc, Original_DealerKeyInBy, Original_DealerKeyInTime, Original_ApprovalRemarks, Original_ApprovalBy, Original_ApprovalDateTime)
        End Function
    End Class
    
End Namespace
