Option Strict Off
Option Explicit On

Namespace RiskkSvc.DSProLonBoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class pvBoLonApplicationMstSdfTableAdapter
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
            tableMapping.DataSetTable = "pvBoLonApplicationMstSdf"
            tableMapping.ColumnMappings.Add("qLoanAccCode", "qLoanAccCode")
            tableMapping.ColumnMappings.Add("LoanKind", "LoanKind")
            tableMapping.ColumnMappings.Add("LoanName", "LoanName")
            tableMapping.ColumnMappings.Add("LoanType", "LoanType")
            tableMapping.ColumnMappings.Add("LoanNature", "LoanNature")
            tableMapping.ColumnMappings.Add("LoanStructure", "LoanStructure")
            tableMapping.ColumnMappings.Add("PymtStructure", "PymtStructure")
            tableMapping.ColumnMappings.Add("AuthorizedAmt", "AuthorizedAmt")
            tableMapping.ColumnMappings.Add("CommencementDate", "CommencementDate")
            tableMapping.ColumnMappings.Add("LastPymtDate", "LastPymtDate")
            tableMapping.ColumnMappings.Add("NextPymtDate", "NextPymtDate")
            tableMapping.ColumnMappings.Add("IntAccrualDate", "IntAccrualDate")
            tableMapping.ColumnMappings.Add("IntType", "IntType")
            tableMapping.ColumnMappings.Add("qBenchmarkCode", "qBenchmarkCode")
            tableMapping.ColumnMappings.Add("IntPlus", "IntPlus")
            tableMapping.ColumnMappings.Add("IntRate", "IntRate")
            tableMapping.ColumnMappings.Add("IntCmpdFreq", "IntCmpdFreq")
            tableMapping.ColumnMappings.Add("PymtFreq", "PymtFreq")
            tableMapping.ColumnMappings.Add("FirstPymtDate", "FirstPymtDate")
            tableMapping.ColumnMappings.Add("LoanTerm", "LoanTerm")
            tableMapping.ColumnMappings.Add("AmortPeriod", "AmortPeriod")
            tableMapping.ColumnMappings.Add("PymtAmt", "PymtAmt")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("LoanCallable", "LoanCallable")
            tableMapping.ColumnMappings.Add("ConstEndDate", "ConstEndDate")
            tableMapping.ColumnMappings.Add("OtherTerms", "OtherTerms")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("AppDate", "AppDate")
            tableMapping.ColumnMappings.Add("qClientBankAcc", "qClientBankAcc")
            tableMapping.ColumnMappings.Add("qBorrowerCode", "qBorrowerCode")
            tableMapping.ColumnMappings.Add("qCountryCal", "qCountryCal")
            tableMapping.ColumnMappings.Add("CollateralFlag", "CollateralFlag")
            tableMapping.ColumnMappings.Add("qSecAgentCode", "qSecAgentCode")
            tableMapping.ColumnMappings.Add("qCurrencyCode", "qCurrencyCode")
            tableMapping.ColumnMappings.Add("AccPolicy", "AccPolicy")
            tableMapping.ColumnMappings.Add("HoldingBasis", "HoldingBasis")
            tableMapping.ColumnMappings.Add("RndOption", "RndOption")
            tableMapping.ColumnMappings.Add("RndDecPoint", "RndDecPoint")
            tableMapping.ColumnMappings.Add("Status", "Status")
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
            Me._commandCollection(0).CommandText = "SELECT        BoLonApplicationMstSdf.*, BoLonApplicationSdf.AppDate, BoLonApplicationSd"& _ 
                "f.qClientBankAcc, BoLonApplicationSdf.qBorrowerCode, BoLonApplicationSdf.qCountry"& _ 
                "Cal, BoLonApplicationSdf.CollateralFlag, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BoL"& _ 
                "onApplicationSdf.qSecAgentCode, BoLonApplicationSdf.qCurrencyCode, BoLonApplicat"& _ 
                "ionSdf.AccPolicy, BoLonApplicationSdf.HoldingBasis, BoLonApplicationSdf.RndOptio"& _ 
                "n, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BoLonApplicationSdf.RndDecPoint, BoLonApplicati"& _ 
                "onSdf.Status"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            BoLonApplicationMstSdf INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     BoLonApplicationSdf ON BoLonApplicationMstSdf.qLoanAccCode = BoLonApplicationSd"& _ 
                "f.qLoanAccCode WHERE BoLonApplicationMstSdf.qLoanAccCode = @LoanAccCode"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoanAccCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qLoanAccCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByLoanAccCode(ByVal LoanAccCode As String) As DSProLonBo.pvBoLonApplicationMstSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (LoanAccCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LoanAccCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LoanAccCode,String)
            End If
            Dim dataTable As DSProLonBo.pvBoLonApplicationMstSdfDataTable = New DSProLonBo.pvBoLonApplicationMstSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
