Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFDerTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pvaaDerSecurityPDFSelectTableAdapter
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
            tableMapping.DataSetTable = "pvaaDerSecurityPDFSelect"
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("qEqtLink", "qEqtLink")
            tableMapping.ColumnMappings.Add("qBndLink", "qBndLink")
            tableMapping.ColumnMappings.Add("qCshLink", "qCshLink")
            tableMapping.ColumnMappings.Add("qDerLink", "qDerLink")
            tableMapping.ColumnMappings.Add("ISINCode", "ISINCode")
            tableMapping.ColumnMappings.Add("qAssetClass", "qAssetClass")
            tableMapping.ColumnMappings.Add("ComplianceAssetClass", "ComplianceAssetClass")
            tableMapping.ColumnMappings.Add("StockName", "StockName")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("qProductType", "qProductType")
            tableMapping.ColumnMappings.Add("ValMethod", "ValMethod")
            tableMapping.ColumnMappings.Add("IssuedSize", "IssuedSize")
            tableMapping.ColumnMappings.Add("qIssuerCode", "qIssuerCode")
            tableMapping.ColumnMappings.Add("qKLSESector", "qKLSESector")
            tableMapping.ColumnMappings.Add("qIntSector", "qIntSector")
            tableMapping.ColumnMappings.Add("qAssetAccType", "qAssetAccType")
            tableMapping.ColumnMappings.Add("StockCurrency", "StockCurrency")
            tableMapping.ColumnMappings.Add("qCountryID", "qCountryID")
            tableMapping.ColumnMappings.Add("Inactive", "Inactive")
            tableMapping.ColumnMappings.Add("StockCycle", "StockCycle")
            tableMapping.ColumnMappings.Add("LowCostMV", "LowCostMV")
            tableMapping.ColumnMappings.Add("ListedFlag", "ListedFlag")
            tableMapping.ColumnMappings.Add("IslamicFlag", "IslamicFlag")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("RebatableFlag", "RebatableFlag")
            tableMapping.ColumnMappings.Add("RebateFeeRate", "RebateFeeRate")
            tableMapping.ColumnMappings.Add("IDSource", "IDSource")
            tableMapping.ColumnMappings.Add("qDerType", "qDerType")
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("Exchange", "Exchange")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("fPriceMultiple", "fPriceMultiple")
            tableMapping.ColumnMappings.Add("iContractMultiple", "iContractMultiple")
            tableMapping.ColumnMappings.Add("mnSpotMthDep", "mnSpotMthDep")
            tableMapping.ColumnMappings.Add("mnBackMthDep", "mnBackMthDep")
            tableMapping.ColumnMappings.Add("mnSpreadDep", "mnSpreadDep")
            tableMapping.ColumnMappings.Add("mnClearingFee", "mnClearingFee")
            tableMapping.ColumnMappings.Add("iMaxContractLimit", "iMaxContractLimit")
            tableMapping.ColumnMappings.Add("vaOptType_PutCall", "vaOptType_PutCall")
            tableMapping.ColumnMappings.Add("vaOptType_AE", "vaOptType_AE")
            tableMapping.ColumnMappings.Add("fStrikePrice", "fStrikePrice")
            tableMapping.ColumnMappings.Add("vaLinkedAsset", "vaLinkedAsset")
            tableMapping.ColumnMappings.Add("fIntRate", "fIntRate")
            tableMapping.ColumnMappings.Add("dtLCD", "dtLCD")
            tableMapping.ColumnMappings.Add("dtNCD", "dtNCD")
            tableMapping.ColumnMappings.Add("qCurrencyCode", "qCurrencyCode")
            tableMapping.ColumnMappings.Add("DerTypeDesc", "DerTypeDesc")
            tableMapping.ColumnMappings.Add("vaFloatIndex", "vaFloatIndex")
            tableMapping.ColumnMappings.Add("iFrecuency", "iFrecuency")
            tableMapping.ColumnMappings.Add("qFloatCurrency", "qFloatCurrency")
            tableMapping.ColumnMappings.Add("Basis", "Basis")
            tableMapping.ColumnMappings.Add("qCurrencyPair", "qCurrencyPair")
            tableMapping.ColumnMappings.Add("iCalcMethod", "iCalcMethod")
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
            Me._commandCollection(0).CommandText = "SELECT        B.*, A.qDerType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "       A.qCPCode, A.Exchange, A.MaturityDate, A.fPriceMultiple, A.iContractMultiple, A"& _ 
                ".mnSpotMthDep, A.mnBackMthDep, A.mnSpreadDep, A.mnClearingFee, A.iMaxContractLimi"& _ 
                "t, A.vaOptType_PutCall, A.vaOptType_AE, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                     A.fStrikePrice, A.vaLinkedAsset, A.fIntRate, A.dtLCD, A.dtNCD, A"& _ 
                ".qCurrencyCode, A.DerTypeDesc, A.vaFloatIndex, A.iFrecuency, A.qFloatCurrency, A"& _ 
                ".Basis, A.qCurrencyPair, A.iCalcMethod"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            aaDORDAVIO"& _ 
                "SecuritySdf AS B INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     v_aaDerSecPdf AS A ON A.qDerLink = B.qDerLink AND A.qStockCode <> 'N/A' AND B.qD"& _ 
                "erLink = @DerLink"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DerLink", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qDerLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByDerLink(ByVal DerLink As String) As dsSDFDer.pvaaDerSecurityPDFSelectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (DerLink Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DerLink")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DerLink,String)
            End If
            Dim dataTable As dsSDFDer.pvaaDerSecurityPDFSelectDataTable = New dsSDFDer.pvaaDerSecurityPDFSelectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
    
End Namespace
