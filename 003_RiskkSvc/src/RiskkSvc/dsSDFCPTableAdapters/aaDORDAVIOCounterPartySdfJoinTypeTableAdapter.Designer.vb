Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFCPTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class aaDORDAVIOCounterPartySdfJoinTypeTableAdapter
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
            tableMapping.DataSetTable = "aaDORDAVIOCounterPartySdfJoinType"
            tableMapping.ColumnMappings.Add("qCPCode", "qCPCode")
            tableMapping.ColumnMappings.Add("CPName", "CPName")
            tableMapping.ColumnMappings.Add("qCPType", "qCPType")
            tableMapping.ColumnMappings.Add("qCPGroup", "qCPGroup")
            tableMapping.ColumnMappings.Add("Inactive", "Inactive")
            tableMapping.ColumnMappings.Add("qFinancialInst", "qFinancialInst")
            tableMapping.ColumnMappings.Add("CPBankName", "CPBankName")
            tableMapping.ColumnMappings.Add("CPBankAcc", "CPBankAcc")
            tableMapping.ColumnMappings.Add("CPBankAdd", "CPBankAdd")
            tableMapping.ColumnMappings.Add("Dealer", "Dealer")
            tableMapping.ColumnMappings.Add("CPContactPerson", "CPContactPerson")
            tableMapping.ColumnMappings.Add("CPAddress", "CPAddress")
            tableMapping.ColumnMappings.Add("qCity", "qCity")
            tableMapping.ColumnMappings.Add("CPPostCode", "CPPostCode")
            tableMapping.ColumnMappings.Add("qState", "qState")
            tableMapping.ColumnMappings.Add("qCountry", "qCountry")
            tableMapping.ColumnMappings.Add("CPEmail", "CPEmail")
            tableMapping.ColumnMappings.Add("CPWebsite", "CPWebsite")
            tableMapping.ColumnMappings.Add("CPTel", "CPTel")
            tableMapping.ColumnMappings.Add("CPFax", "CPFax")
            tableMapping.ColumnMappings.Add("BICCode", "BICCode")
            tableMapping.ColumnMappings.Add("qRank", "qRank")
            tableMapping.ColumnMappings.Add("Agency", "Agency")
            tableMapping.ColumnMappings.Add("CommunicationMethod", "CommunicationMethod")
            tableMapping.ColumnMappings.Add("TradeAccount", "TradeAccount")
            tableMapping.ColumnMappings.Add("SwiftCode", "SwiftCode")
            tableMapping.ColumnMappings.Add("SwiftBankAccNo", "SwiftBankAccNo")
            tableMapping.ColumnMappings.Add("CPGSTNo", "CPGSTNo")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("CPTypeDesc", "CPTypeDesc")
            tableMapping.ColumnMappings.Add("InactiveDesc", "InactiveDesc")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NewFendarenNetConnectionStringAdmin
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT   aaDORDAVIOCounterPartySdf.qCPCode, aaDORDAVIOCounterPartySdf.CPName, aaDORDAVIOCounterP"& _ 
                "artySdf.qCPType, aaDORDAVIOCounterPartySdf.qCPGroup, aaDORDAVIOCounterPartySdf.Inactive, a"& _ 
                "aDORDAVIOCounterPartySdf.qFinancialInst, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                aaDORDAVIOCounterPartySdf.CPBankName, aaDORDAVIOCounterPartySdf.CPBankAcc,"& _ 
                " aaDORDAVIOCounterPartySdf.CPBankAdd, aaDORDAVIOCounterPartySdf.Dealer, aaDORDAVIOCounterPartyS"& _ 
                "df.CPContactPerson, aaDORDAVIOCounterPartySdf.CPAddress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                aaDORDAVIOCounterPartySdf.qCity, aaDORDAVIOCounterPartySdf.CPPostCode, aaDORDAVIO"& _ 
                "CounterPartySdf.qState, aaDORDAVIOCounterPartySdf.qCountry, aaDORDAVIOCounterPartySdf.CP"& _ 
                "Email, aaDORDAVIOCounterPartySdf.CPWebsite, aaDORDAVIOCounterPartySdf.CPTel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                aaDORDAVIOCounterPartySdf.CPFax, aaDORDAVIOCounterPartySdf.BICCode, aaDORDAVIOC"& _ 
                "ounterPartySdf.qRank, aaDORDAVIOCounterPartySdf.Agency, aaDORDAVIOCounterPartySdf.Communic"& _ 
                "ationMethod, aaDORDAVIOCounterPartySdf.TradeAccount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                aaDORDAVIOCounterPartySdf.SwiftCode, aaDORDAVIOCounterPartySdf.SwiftBankAcc"& _ 
                "No, aaDORDAVIOCounterPartySdf.CPGSTNo, aaDORDAVIOCounterPartySdf.KeyInDate, aaDORDAVIOCounterPar"& _ 
                "tySdf.KeyInBy, aaDORDAVIOCounterPartyTypeSdf.CPTypeDesc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                CASE aaDORDAVIOCounterPartySdf.Inactive WHEN 0 THEN 'False' ELSE 'True"& _ 
                "' END AS InactiveDesc"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      aaDORDAVIOCounterPartySdf LEFT "& _ 
                "OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                aaDORDAVIOCounterPartyTypeSdf ON aaDORDAVIOCounterPa"& _ 
                "rtySdf.qCPType = aaDORDAVIOCounterPartyTypeSdf.qCPType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSDFCP.aaDORDAVIOCounterPartySdfJoinTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSDFCP.aaDORDAVIOCounterPartySdfJoinTypeDataTable = New dsSDFCP.aaDORDAVIOCounterPartySdfJoinTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
