Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFCommonTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class aaDORDAVIOCompanySdfTableAdapter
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
            tableMapping.DataSetTable = "aaDORDAVIOCompanySdf"
            tableMapping.ColumnMappings.Add("qCompanyID", "qCompanyID")
            tableMapping.ColumnMappings.Add("CompanyCode", "CompanyCode")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("RegisterRef", "RegisterRef")
            tableMapping.ColumnMappings.Add("BizType", "BizType")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("qCityID", "qCityID")
            tableMapping.ColumnMappings.Add("PostCode", "PostCode")
            tableMapping.ColumnMappings.Add("qStateID", "qStateID")
            tableMapping.ColumnMappings.Add("qCountryID", "qCountryID")
            tableMapping.ColumnMappings.Add("Tel", "Tel")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("Website", "Website")
            tableMapping.ColumnMappings.Add("CompanyLogo", "CompanyLogo")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("LogoPath", "LogoPath")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [aaDORDAVIOCompanySdf] WHERE (([qCompanyID] = @Original_qCompanyID) AND (["& _ 
                "CompanyCode] = @Original_CompanyCode) AND ([CompanyName] = @Original_CompanyName"& _ 
                ") AND ([RegisterRef] = @Original_RegisterRef) AND ([BizType] = @Original_BizType"& _ 
                ") AND ([Address] = @Original_Address) AND ([qCityID] = @Original_qCityID) AND (["& _ 
                "PostCode] = @Original_PostCode) AND ([qStateID] = @Original_qStateID) AND ([qCoun"& _ 
                "tryID] = @Original_qCountryID) AND ([Tel] = @Original_Tel) AND ([Fax] = @Original"& _ 
                "_Fax) AND ([Email] = @Original_Email) AND ([Website] = @Original_Website) AND (["& _ 
                "KeyInDate] = @Original_KeyInDate) AND ([KeyInBy] = @Original_KeyInBy) AND ([LogoP"& _ 
                "ath] = @Original_LogoPath))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCompanyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CompanyCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CompanyName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegisterRef", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterRef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BizType", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BizType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCityID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCityID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PostCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qStateID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStateID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCountryID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCountryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fax", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Website", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Website", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogoPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogoPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [aaDORDAVIOCompanySdf] ([qCompanyID], [CompanyCode], [CompanyName], [Regis"& _ 
                "terRef], [BizType], [Address], [qCityID], [PostCode], [qStateID], [qCountryID], ["& _ 
                "Tel], [Fax], [Email], [Website], [CompanyLogo], [KeyInDate], [KeyInBy], [LogoPat"& _ 
                "h]) VALUES (@qCompanyID, @CompanyCode, @CompanyName, @RegisterRef, @BizType, @Ad"& _ 
                "dress, @qCityID, @PostCode, @qStateID, @qCountryID, @Tel, @Fax, @Email, @Website"& _ 
                ", @CompanyLogo, @KeyInDate, @KeyInBy, @LogoPath);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qCompanyID, CompanyCo"& _ 
                "de, CompanyName, RegisterRef, BizType, Address, qCityID, PostCode, qStateID, qCou"& _ 
                "ntryID, Tel, Fax, Email, Website, CompanyLogo, KeyInDate, KeyInBy, LogoPath FROM "& _ 
                "aaDORDAVIOCompanySdf WHERE (qCompanyID = @qCompanyID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegisterRef", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BizType", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BizType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCityID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCityID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStateID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStateID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCountryID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCountryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fax", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Website", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Website", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyLogo", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyLogo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LogoPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogoPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [aaDORDAVIOCompanySdf] SET [qCompanyID] = @qCompanyID, [CompanyCode] = @Compan"& _ 
                "yCode, [CompanyName] = @CompanyName, [RegisterRef] = @RegisterRef, [BizType] = @"& _ 
                "BizType, [Address] = @Address, [qCityID] = @qCityID, [PostCode] = @PostCode, [qS"& _ 
                "tateID] = @qStateID, [qCountryID] = @qCountryID, [Tel] = @Tel, [Fax] = @Fax, [Em"& _ 
                "ail] = @Email, [Website] = @Website, [CompanyLogo] = @CompanyLogo, [KeyInDate] ="& _ 
                " @KeyInDate, [KeyInBy] = @KeyInBy, [LogoPath] = @LogoPath WHERE (([qCompanyID] ="& _ 
                " @Original_qCompanyID) AND ([CompanyCode] = @Original_CompanyCode) AND ([Company"& _ 
                "Name] = @Original_CompanyName) AND ([RegisterRef] = @Original_RegisterRef) AND (["& _ 
                "BizType] = @Original_BizType) AND ([Address] = @Original_Address) AND ([qCityID] "& _ 
                "= @Original_qCityID) AND ([PostCode] = @Original_PostCode) AND ([qStateID] = @Or"& _ 
                "iginal_qStateID) AND ([qCountryID] = @Original_qCountryID) AND ([Tel] = @Origina"& _ 
                "l_Tel) AND ([Fax] = @Original_Fax) AND ([Email] = @Original_Email) AND ([Website]"& _ 
                " = @Original_Website) AND ([KeyInDate] = @Original_KeyInDate) AND ([KeyInBy] = @"& _ 
                "Original_KeyInBy) AND ([LogoPath] = @Original_LogoPath));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qCompanyID, Co"& _ 
                "mpanyCode, CompanyName, RegisterRef, BizType, Address, qCityID, PostCode, qState"& _ 
                "ID, qCountryID, Tel, Fax, Email, Website, CompanyLogo, KeyInDate, KeyInBy, LogoP"& _ 
                "ath FROM aaDORDAVIOCompanySdf WHERE (qCompanyID = @qCompanyID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegisterRef", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BizType", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BizType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCityID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCityID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStateID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStateID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qCountryID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCountryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fax", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Website", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Website", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyLogo", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyLogo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LogoPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogoPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCompanyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CompanyCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CompanyName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegisterRef", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterRef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BizType", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BizType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCityID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCityID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PostCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qStateID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStateID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qCountryID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qCountryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fax", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Website", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Website", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogoPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogoPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT aaDORDAVIOCompanySdf.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOCompanySdf"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT qCompanyID, CompanyCode, CompanyName, RegisterRef, BizType, Address, qCity"& _ 
                "ID, PostCode, qStateID, qCountryID, Tel, Fax, Email, Website, CompanyLogo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  KeyI"& _ 
                "nDate, KeyInBy, LogoPath"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOCompanySdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (qCompanyID = @CompanyID"& _ 
                ")"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.NVarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, "qCompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSDFCommon.aaDORDAVIOCompanySdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSDFCommon.aaDORDAVIOCompanySdfDataTable = New dsSDFCommon.aaDORDAVIOCompanySdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByID(ByVal CompanyID As String) As dsSDFCommon.aaDORDAVIOCompanySdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (CompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyID,String)
            End If
            Dim dataTable As dsSDFCommon.aaDORDAVIOCompanySdfDataTable = New dsSDFCommon.aaDORDAVIOCompanySdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsSDFCommon.aaDORDAVIOCompanySdfDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsSDFCommon) As Integer
            Return Me.Adapter.Update(dataSet, "aaDORDAVIOCompanySdf")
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
        Public Overloads Overridable Function Delete(ByVal Original_qCompanyID As String, ByVal Original_CompanyCode As String, ByVal Original_CompanyName As String, ByVal Original_RegisterRef As String, ByVal Original_BizType As String, ByVal Original_Address As String, ByVal Original_qCityID As String, ByVal Original_PostCode As String, ByVal Original_qStateID As String, ByVal Original_qCountryID As String, ByVal Original_Tel As String, ByVal Original_Fax As String, ByVal Original_Email As String, ByVal Original_Website As String, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String, ByVal Original_LogoPath As String) As Integer
            If (Original_qCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCompanyID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qCompanyID,String)
            End If
            If (Original_CompanyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CompanyCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CompanyCode,String)
            End If
            If (Original_CompanyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CompanyName")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CompanyName,String)
            End If
            If (Original_RegisterRef Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RegisterRef")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_RegisterRef,String)
            End If
            If (Original_BizType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BizType")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_BizType,String)
            End If
            If (Original_Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Address")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Address,String)
            End If
            If (Original_qCityID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCityID")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_qCityID,String)
            End If
            If (Original_PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PostCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PostCode,String)
            End If
            If (Original_qStateID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStateID")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_qStateID,String)
            End If
            If (Original_qCountryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCountryID")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_qCountryID,String)
            End If
            If (Original_Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Tel,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Fax,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Email,String)
            End If
            If (Original_Website Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Website")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Website,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_KeyInBy,String)
            End If
            If (Original_LogoPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LogoPath")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_LogoPath,String)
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
        Public Overloads Overridable Function Insert(ByVal qCompanyID As String, ByVal CompanyCode As String, ByVal CompanyName As String, ByVal RegisterRef As String, ByVal BizType As String, ByVal Address As String, ByVal qCityID As String, ByVal PostCode As String, ByVal qStateID As String, ByVal qCountryID As String, ByVal Tel As String, ByVal Fax As String, ByVal Email As String, ByVal Website As String, ByVal CompanyLogo() As Byte, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal LogoPath As String) As Integer
            If (qCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCompanyID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qCompanyID,String)
            End If
            If (CompanyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyCode")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CompanyCode,String)
            End If
            If (CompanyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (RegisterRef Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterRef")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RegisterRef,String)
            End If
            If (BizType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BizType")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BizType,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Address,String)
            End If
            If (qCityID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCityID")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(qCityID,String)
            End If
            If (PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PostCode")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PostCode,String)
            End If
            If (qStateID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStateID")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(qStateID,String)
            End If
            If (qCountryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCountryID")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(qCountryID,String)
            End If
            If (Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Tel,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Fax,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Email,String)
            End If
            If (Website Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Website")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Website,String)
            End If
            If (CompanyLogo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CompanyLogo,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(KeyInBy,String)
            End If
            If (LogoPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LogoPath")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LogoPath,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal qCompanyID As String,  _
                    ByVal CompanyCode As String,  _
                    ByVal CompanyName As String,  _
                    ByVal RegisterRef As String,  _
                    ByVal BizType As String,  _
                    ByVal Address As String,  _
                    ByVal qCityID As String,  _
                    ByVal PostCode As String,  _
                    ByVal qStateID As String,  _
                    ByVal qCountryID As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal CompanyLogo() As Byte,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal LogoPath As String,  _
                    ByVal Original_qCompanyID As String,  _
                    ByVal Original_CompanyCode As String,  _
                    ByVal Original_CompanyName As String,  _
                    ByVal Original_RegisterRef As String,  _
                    ByVal Original_BizType As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_qCityID As String,  _
                    ByVal Original_PostCode As String,  _
                    ByVal Original_qStateID As String,  _
                    ByVal Original_qCountryID As String,  _
                    ByVal Original_Tel As String,  _
                    ByVal Original_Fax As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_Website As String,  _
                    ByVal Original_KeyInDate As Date,  _
                    ByVal Original_KeyInBy As String,  _
                    ByVal Original_LogoPath As String) As Integer
            If (qCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qCompanyID,String)
            End If
            If (CompanyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CompanyCode,String)
            End If
            If (CompanyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (RegisterRef Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterRef")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RegisterRef,String)
            End If
            If (BizType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BizType")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BizType,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Address,String)
            End If
            If (qCityID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCityID")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(qCityID,String)
            End If
            If (PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PostCode,String)
            End If
            If (qStateID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStateID")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(qStateID,String)
            End If
            If (qCountryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qCountryID")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(qCountryID,String)
            End If
            If (Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Tel,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Fax,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Email,String)
            End If
            If (Website Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Website")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Website,String)
            End If
            If (CompanyLogo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CompanyLogo,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(KeyInBy,String)
            End If
            If (LogoPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LogoPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(LogoPath,String)
            End If
            If (Original_qCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_qCompanyID,String)
            End If
            If (Original_CompanyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CompanyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CompanyCode,String)
            End If
            If (Original_CompanyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CompanyName")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_CompanyName,String)
            End If
            If (Original_RegisterRef Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RegisterRef")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_RegisterRef,String)
            End If
            If (Original_BizType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BizType")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_BizType,String)
            End If
            If (Original_Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Address")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Address,String)
            End If
            If (Original_qCityID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCityID")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_qCityID,String)
            End If
            If (Original_PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_PostCode,String)
            End If
            If (Original_qStateID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qStateID")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_qStateID,String)
            End If
            If (Original_qCountryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qCountryID")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_qCountryID,String)
            End If
            If (Original_Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Tel,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Fax,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Email,String)
            End If
            If (Original_Website Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Website")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Website,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_KeyInBy,String)
            End If
            If (Original_LogoPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LogoPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_LogoPath,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal CompanyCode As String,  _
                    ByVal CompanyName As String,  _
                    ByVal RegisterRef As String,  _
                    ByVal BizType As String,  _
                    ByVal Address As String,  _
                    ByVal qCityID As String,  _
                    ByVal PostCode As String,  _
                    ByVal qStateID As String,  _
                    ByVal qCountryID As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal Website As String,  _
                    ByVal CompanyLogo() As Byte,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal LogoPath As String,  _
                    ByVal Original_qCompanyID As String,  _
                    ByVal Original_CompanyCode As String,  _
                    ByVal Original_CompanyName As String,  _
                    ByVal Original_RegisterRef As String,  _
                    ByVal Original_BizType As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_qCityID As String,  _
                    ByVal Original_PostCode As String,  _
                    ByVal Original_qStateID As String,  _
                    ByVal Original_qCountryID As String,  _
                    ByVal Original_Tel As String,  _
                    ByVal Original_Fax As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_Website As String,  _
                    ByVal Original_KeyInDate As Date,  _
                    ByVal Original_KeyInBy As String,  _
                    ByVal Original_LogoPath As String) As Integer
            Return Me.Update(Original_qCompanyID, CompanyCode, CompanyName, RegisterRef, BizType, Address, qCityID, PostCode, qStateID, qCountryID, Tel, Fax, Email, Website, CompanyLogo, KeyInDate, KeyInBy, LogoPath, Original_qCompanyID, Original_CompanyCode, Original_CompanyName, Original_RegisterRef, Original_BizType, Original_Address, Original_qCityID, Original_PostCode, Original_qStateID, Original_qCountryID, Original_Tel, Original_Fax, Original_Email, Original_Website, Original_KeyInDate, Original_KeyInBy, Original_LogoPath)
        End Function
    End Class
    
End Namespace
