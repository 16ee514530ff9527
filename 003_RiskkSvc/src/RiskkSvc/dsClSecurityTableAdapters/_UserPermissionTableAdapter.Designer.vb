Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsClSecurityTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class _UserPermissionTableAdapter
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
            tableMapping.DataSetTable = "_UserPermission"
            tableMapping.ColumnMappings.Add("qItemID", "qItemID")
            tableMapping.ColumnMappings.Add("ItemName", "ItemName")
            tableMapping.ColumnMappings.Add("WinForm", "WinForm")
            tableMapping.ColumnMappings.Add("PropertyName", "PropertyName")
            tableMapping.ColumnMappings.Add("PropertyValue", "PropertyValue")
            tableMapping.ColumnMappings.Add("ImgPath", "ImgPath")
            tableMapping.ColumnMappings.Add("IconPath", "IconPath")
            tableMapping.ColumnMappings.Add("ModuleName", "ModuleName")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [_UserPermission] WHERE (([qItemID] = @Original_qItemID) AND ([ItemNa"& _ 
                "me] = @Original_ItemName) AND ([WinForm] = @Original_WinForm) AND ([PropertyName]"& _ 
                " = @Original_PropertyName) AND ([PropertyValue] = @Original_PropertyValue) AND (["& _ 
                "ImgPath] = @Original_ImgPath) AND ([IconPath] = @Original_IconPath) AND ([ModuleN"& _ 
                "ame] = @Original_ModuleName))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qItemID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qItemID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WinForm", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WinForm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PropertyName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PropertyName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PropertyValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PropertyValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImgPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImgPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IconPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IconPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModuleName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModuleName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [_UserPermission] ([qItemID], [ItemName], [WinForm], [PropertyName], "& _ 
                "[PropertyValue], [ImgPath], [IconPath], [ModuleName]) VALUES (@qItemID, @ItemName"& _ 
                ", @WinForm, @PropertyName, @PropertyValue, @ImgPath, @IconPath, @ModuleName);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qItemID, ItemName,"& _ 
                " WinForm, PropertyName, PropertyValue, ImgPath, IconPath, ModuleName FROM _UserPe"& _ 
                "rmission WHERE (qItemID = @qItemID) ORDER BY ItemName"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qItemID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qItemID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WinForm", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WinForm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PropertyName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PropertyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PropertyValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PropertyValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImgPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImgPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IconPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IconPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModuleName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModuleName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [_UserPermission] SET [qItemID] = @qItemID, [ItemName] = @ItemName, [WinFo"& _ 
                "rm] = @WinForm, [PropertyName] = @PropertyName, [PropertyValue] = @PropertyValue"& _ 
                ", [ImgPath] = @ImgPath, [IconPath] = @IconPath, [ModuleName] = @ModuleName WHERE "& _ 
                "(([qItemID] = @Original_qItemID) AND ([ItemName] = @Original_ItemName) AND ([WinF"& _ 
                "orm] = @Original_WinForm) AND ([PropertyName] = @Original_PropertyName) AND ([Pro"& _ 
                "pertyValue] = @Original_PropertyValue) AND ([ImgPath] = @Original_ImgPath) AND (["& _ 
                "IconPath] = @Original_IconPath) AND ([ModuleName] = @Original_ModuleName));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "qItemID, ItemName, WinForm, PropertyName, PropertyValue, ImgPath, IconPath, Modul"& _ 
                "eName FROM _UserPermission WHERE (qItemID = @qItemID) ORDER BY ItemName"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qItemID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qItemID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WinForm", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WinForm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PropertyName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PropertyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PropertyValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PropertyValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImgPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImgPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IconPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IconPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModuleName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModuleName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qItemID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qItemID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WinForm", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WinForm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PropertyName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PropertyName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PropertyValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PropertyValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImgPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImgPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IconPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IconPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModuleName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModuleName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        qItemID, ItemName, WinForm, PropertyName, PropertyValue, ImgPath"& _ 
                ", IconPath, ModuleName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            _UserPermission"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY ItemName"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsClSecurity._UserPermissionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsClSecurity._UserPermissionDataTable = New dsClSecurity._UserPermissionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsClSecurity._UserPermissionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsClSecurity) As Integer
            Return Me.Adapter.Update(dataSet, "_UserPermission")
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
        Public Overloads Overridable Function Delete(ByVal Original_qItemID As String, ByVal Original_ItemName As String, ByVal Original_WinForm As String, ByVal Original_PropertyName As String, ByVal Original_PropertyValue As String, ByVal Original_ImgPath As String, ByVal Original_IconPath As String, ByVal Original_ModuleName As String) As Integer
            If (Original_qItemID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qItemID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qItemID,String)
            End If
            If (Original_ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemName")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ItemName,String)
            End If
            If (Original_WinForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WinForm")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_WinForm,String)
            End If
            If (Original_PropertyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyName")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PropertyName,String)
            End If
            If (Original_PropertyValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyValue")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_PropertyValue,String)
            End If
            If (Original_ImgPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImgPath")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ImgPath,String)
            End If
            If (Original_IconPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IconPath")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_IconPath,String)
            End If
            If (Original_ModuleName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModuleName")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ModuleName,String)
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
        Public Overloads Overridable Function Insert(ByVal qItemID As String, ByVal ItemName As String, ByVal WinForm As String, ByVal PropertyName As String, ByVal PropertyValue As String, ByVal ImgPath As String, ByVal IconPath As String, ByVal ModuleName As String) As Integer
            If (qItemID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qItemID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qItemID,String)
            End If
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemName,String)
            End If
            If (WinForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WinForm")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(WinForm,String)
            End If
            If (PropertyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyName")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PropertyName,String)
            End If
            If (PropertyValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyValue")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PropertyValue,String)
            End If
            If (ImgPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImgPath")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ImgPath,String)
            End If
            If (IconPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IconPath")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IconPath,String)
            End If
            If (ModuleName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModuleName")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ModuleName,String)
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
        Public Overloads Overridable Function Update(ByVal qItemID As String, ByVal ItemName As String, ByVal WinForm As String, ByVal PropertyName As String, ByVal PropertyValue As String, ByVal ImgPath As String, ByVal IconPath As String, ByVal ModuleName As String, ByVal Original_qItemID As String, ByVal Original_ItemName As String, ByVal Original_WinForm As String, ByVal Original_PropertyName As String, ByVal Original_PropertyValue As String, ByVal Original_ImgPath As String, ByVal Original_IconPath As String, ByVal Original_ModuleName As String) As Integer
            If (qItemID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qItemID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qItemID,String)
            End If
            If (ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemName,String)
            End If
            If (WinForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WinForm")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(WinForm,String)
            End If
            If (PropertyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyName")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PropertyName,String)
            End If
            If (PropertyValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyValue")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PropertyValue,String)
            End If
            If (ImgPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImgPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ImgPath,String)
            End If
            If (IconPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IconPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IconPath,String)
            End If
            If (ModuleName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModuleName")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ModuleName,String)
            End If
            If (Original_qItemID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qItemID")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_qItemID,String)
            End If
            If (Original_ItemName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemName")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ItemName,String)
            End If
            If (Original_WinForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_WinForm")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_WinForm,String)
            End If
            If (Original_PropertyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyName")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_PropertyName,String)
            End If
            If (Original_PropertyValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyValue")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_PropertyValue,String)
            End If
            If (Original_ImgPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImgPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ImgPath,String)
            End If
            If (Original_IconPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IconPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_IconPath,String)
            End If
            If (Original_ModuleName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModuleName")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ModuleName,String)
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
        Public Overloads Overridable Function Update(ByVal ItemName As String, ByVal WinForm As String, ByVal PropertyName As String, ByVal PropertyValue As String, ByVal ImgPath As String, ByVal IconPath As String, ByVal ModuleName As String, ByVal Original_qItemID As String, ByVal Original_ItemName As String, ByVal Original_WinForm As String, ByVal Original_PropertyName As String, ByVal Original_PropertyValue As String, ByVal Original_ImgPath As String, ByVal Original_IconPath As String, ByVal Original_ModuleName As String) As Integer
            Return Me.Update(Original_qItemID, ItemName, WinForm, PropertyName, PropertyValue, ImgPath, IconPath, ModuleName, Original_qItemID, Original_ItemName, Original_WinForm, Original_PropertyName, Original_PropertyValue, Original_ImgPath, Original_IconPath, Original_ModuleName)
        End Function
    End Class
    
End Namespace
