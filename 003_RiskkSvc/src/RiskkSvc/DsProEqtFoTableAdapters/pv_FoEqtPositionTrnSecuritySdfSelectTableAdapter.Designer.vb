Namespace RiskkSvc.DsProEqtFoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pv_FoEqtPositionTrnSecuritySdfSelectTableAdapter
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
            tableMapping.DataSetTable = "pv_FoEqtPositionTrnSecuritySdfSelect"
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("StockName", "StockName")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT DISTINCT Trn.qStockCode, Sec.StockName"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FoEqtPositionTrn AS Trn LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"                         aaDORDAVIOSecuritySdf AS Sec ON Trn.qStockCode ="& _ 
                " Sec.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Trn.Uploaded ="& _ 
                " 'A') AND (Trn.AlloQty = 0) AND (Trn.Inactive = 0) AND (Trn.qFundCode IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "                       FROM            dbo.fn_GetFundListByUser(@User) AS F"& _ 
                "und)) AND (Trn.CrossTrade <> 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT DISTINCT Trn.qStockCode, Sec.StockName"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FoEqtPositionTrn AS Trn LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"                         aaDORDAVIOSecuritySdf AS Sec ON Trn.qStockCode ="& _ 
                " Sec.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Trn.Uploaded ="& _ 
                " 'A') AND (Trn.qOrderBreachID = 'N/A') AND (Trn.qFundCode IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                          (SELECT        qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                             FROM            dbo.fn_GetFundListByUser(@User) A"& _ 
                "S Fund)) AND (Trn.CrossTrade <> 1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT DISTINCT Trn.qStockCode, Sec.StockName"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FoEqtPositionTrn AS Trn LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"                         aaDORDAVIOSecuritySdf AS Sec ON Trn.qStockCode ="& _ 
                " Sec.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Trn.Uploaded <>"& _ 
                " 'C') AND (Trn.Uploaded <> 'CC') AND (Trn.Uploaded <> 'T') AND (Trn.qFundCode IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                            FROM            dbo.fn_GetFundListByUser(@User)"& _ 
                " AS Fund)) AND (Trn.CrossTrade <> 1)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT DISTINCT Trn.qStockCode, Sec.StockName"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FoEqtPositionTrn AS Trn LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"                         aaDORDAVIOSecuritySdf AS Sec ON Trn.qStockCode ="& _ 
                " Sec.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Trn.Uploaded <>"& _ 
                " 'C') AND (Trn.Uploaded <> 'CC') AND (Trn.qFundCode IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "                  (SELECT        qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "                FROM            dbo.fn_GetFundListByUser(@User) AS Fu"& _ 
                "nd)) AND (Trn.CrossTrade <> 1)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT DISTINCT Trn.qStockCode, Sec.StockName"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FoEqtPositionTrn AS Trn LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)& _ 
                Global.Microsoft.VisualBasic.ChrW(10)&"                         aaDORDAVIOSecuritySdf AS Sec ON Trn.qStockCode ="& _ 
                " Sec.qStockCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Trn.Uploaded = '"& _ 
                "F' OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Trn.Uploaded = 'OK') AND (Trn.qA"& _ 
                "lloBreachID = 'N/A') AND (Trn.qFundCode IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "        (SELECT        qFundCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                           "& _ 
                "    FROM            dbo.fn_GetFundListByUser(@User) AS Fund)) AND (Trn.Cros"& _ 
                "sTrade <> 1)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataForAllocation_CD(ByVal User As String) As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (User Is Nothing) Then
                Throw New Global.System.ArgumentNullException("User")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(User,String)
            End If
            Dim dataTable As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable = New DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForAmendment(ByVal User As String) As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (User Is Nothing) Then
                Throw New Global.System.ArgumentNullException("User")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(User,String)
            End If
            Dim dataTable As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable = New DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForCancellation_CD(ByVal User As String) As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (User Is Nothing) Then
                Throw New Global.System.ArgumentNullException("User")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(User,String)
            End If
            Dim dataTable As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable = New DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForCombination(ByVal User As String) As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (User Is Nothing) Then
                Throw New Global.System.ArgumentNullException("User")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(User,String)
            End If
            Dim dataTable As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable = New DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForReAllocation_CD(ByVal User As String) As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (User Is Nothing) Then
                Throw New Global.System.ArgumentNullException("User")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(User,String)
            End If
            Dim dataTable As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable = New DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
