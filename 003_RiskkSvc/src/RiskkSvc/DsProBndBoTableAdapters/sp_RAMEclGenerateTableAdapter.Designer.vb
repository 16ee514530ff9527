Option Strict Off
Option Explicit On

Namespace RiskkSvc.DsProBndBoTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class sp_RAMEclGenerateTableAdapter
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
            tableMapping.DataSetTable = "sp_RAMEclGenerate"
            tableMapping.ColumnMappings.Add("expyr21", "expyr21")
            tableMapping.ColumnMappings.Add("origindate", "origindate")
            tableMapping.ColumnMappings.Add("maturitydate", "maturitydate")
            tableMapping.ColumnMappings.Add("stockcode", "stockcode")
            tableMapping.ColumnMappings.Add("collateralvalue", "collateralvalue")
            tableMapping.ColumnMappings.Add("expyr12", "expyr12")
            tableMapping.ColumnMappings.Add("expyr4", "expyr4")
            tableMapping.ColumnMappings.Add("expyr11", "expyr11")
            tableMapping.ColumnMappings.Add("expyr2", "expyr2")
            tableMapping.ColumnMappings.Add("manualratingagency", "manualratingagency")
            tableMapping.ColumnMappings.Add("expyr29", "expyr29")
            tableMapping.ColumnMappings.Add("expyr22", "expyr22")
            tableMapping.ColumnMappings.Add("expyr17", "expyr17")
            tableMapping.ColumnMappings.Add("expyr8", "expyr8")
            tableMapping.ColumnMappings.Add("expyr7", "expyr7")
            tableMapping.ColumnMappings.Add("expyr14", "expyr14")
            tableMapping.ColumnMappings.Add("expyr19", "expyr19")
            tableMapping.ColumnMappings.Add("manualrating", "manualrating")
            tableMapping.ColumnMappings.Add("currentexposure", "currentexposure")
            tableMapping.ColumnMappings.Add("expyr13", "expyr13")
            tableMapping.ColumnMappings.Add("expyr16", "expyr16")
            tableMapping.ColumnMappings.Add("lgdoveride", "lgdoveride")
            tableMapping.ColumnMappings.Add("expyr10", "expyr10")
            tableMapping.ColumnMappings.Add("expyr3", "expyr3")
            tableMapping.ColumnMappings.Add("expyr24", "expyr24")
            tableMapping.ColumnMappings.Add("facilitycode", "facilitycode")
            tableMapping.ColumnMappings.Add("expyr23", "expyr23")
            tableMapping.ColumnMappings.Add("collateraltypeid", "collateraltypeid")
            tableMapping.ColumnMappings.Add("expyr30", "expyr30")
            tableMapping.ColumnMappings.Add("expyr18", "expyr18")
            tableMapping.ColumnMappings.Add("expyr5", "expyr5")
            tableMapping.ColumnMappings.Add("expyr9", "expyr9")
            tableMapping.ColumnMappings.Add("expyr6", "expyr6")
            tableMapping.ColumnMappings.Add("expyr20", "expyr20")
            tableMapping.ColumnMappings.Add("expyr15", "expyr15")
            tableMapping.ColumnMappings.Add("expyr1", "expyr1")
            tableMapping.ColumnMappings.Add("expyr27", "expyr27")
            tableMapping.ColumnMappings.Add("expyr25", "expyr25")
            tableMapping.ColumnMappings.Add("expyr28", "expyr28")
            tableMapping.ColumnMappings.Add("creditstage", "creditstage")
            tableMapping.ColumnMappings.Add("expyr26", "expyr26")
            tableMapping.ColumnMappings.Add("effectiveinterestrate", "effectiveinterestrate")
            tableMapping.ColumnMappings.Add("isin", "isin")
            tableMapping.ColumnMappings.Add("originexposure", "originexposure")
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
            Me._commandCollection(0).CommandText = "dbo.sp_RAMEclGenerate"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal GenDate As Date) As DsProBndBo.sp_RAMEclGenerateDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(GenDate,Date)
            Dim dataTable As DsProBndBo.sp_RAMEclGenerateDataTable = New DsProBndBo.sp_RAMEclGenerateDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
