Namespace RiskkSvc.dsClReportWizardTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class aaDORDAVIORptUserRptProcSettingTableAdapter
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
            tableMapping.DataSetTable = "aaDORDAVIORptUserRptProcSetting"
            tableMapping.ColumnMappings.Add("qProcName", "qProcName")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("vaExternalLink", "vaExternalLink")
            tableMapping.ColumnMappings.Add("Param", "Param")
            tableMapping.ColumnMappings.Add("AutoValue", "AutoValue")
            tableMapping.ColumnMappings.Add("TemplatePath", "TemplatePath")
            tableMapping.ColumnMappings.Add("Template", "Template")
            tableMapping.ColumnMappings.Add("FileType", "FileType")
            tableMapping.ColumnMappings.Add("DefValue", "DefValue")
            tableMapping.ColumnMappings.Add("CaptionValue", "CaptionValue")
            tableMapping.ColumnMappings.Add("dtCreateOn", "dtCreateOn")
            tableMapping.ColumnMappings.Add("vaCreateBy", "vaCreateBy")
            tableMapping.ColumnMappings.Add("ModifiedBy", "ModifiedBy")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [aaDORDAVIORptUserRptProcSetting] WHERE (([qProcName] = @Original_qProcNam"& _ 
                "e) AND ([Type] = @Original_Type) AND ([Template] = @Original_Template) AND ([Fil"& _ 
                "eType] = @Original_FileType) AND ([dtCreateOn] = @Original_dtCreateOn) AND ([vaC"& _ 
                "reateBy] = @Original_vaCreateBy) AND ([ModifiedBy] = @Original_ModifiedBy))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qProcName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qProcName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Type", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Template", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Template", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FileType", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FileType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtCreateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtCreateOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vaCreateBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaCreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModifiedBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [aaDORDAVIORptUserRptProcSetting] ([qProcName], [Type], [vaExternalLink], "& _ 
                "[Param], [AutoValue], [TemplatePath], [Template], [FileType], [DefValue], [Capti"& _ 
                "onValue], [dtCreateOn], [vaCreateBy], [ModifiedBy]) VALUES (@qProcName, @Type, @"& _ 
                "vaExternalLink, @Param, @AutoValue, @TemplatePath, @Template, @FileType, @DefVa"& _ 
                "lue, @CaptionValue, @dtCreateOn, @vaCreateBy, @ModifiedBy);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qProcName, "& _ 
                "Type, vaExternalLink, Param, AutoValue, TemplatePath, Template, FileType, DefVal"& _ 
                "ue, CaptionValue, dtCreateOn, vaCreateBy, ModifiedBy FROM aaDORDAVIORptUserRptProcSet"& _ 
                "ting WHERE (qProcName = @qProcName)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qProcName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qProcName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaExternalLink", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaExternalLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Param", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutoValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TemplatePath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TemplatePath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Template", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Template", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FileType", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FileType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CaptionValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaptionValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtCreateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtCreateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaCreateBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaCreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [aaDORDAVIORptUserRptProcSetting] SET [qProcName] = @qProcName, [Type] = @Type,"& _ 
                " [vaExternalLink] = @vaExternalLink, [Param] = @Param, [AutoValue] = @AutoValue,"& _ 
                " [TemplatePath] = @TemplatePath, [Template] = @Template, [FileType] = @FileType,"& _ 
                " [DefValue] = @DefValue, [CaptionValue] = @CaptionValue, [dtCreateOn] = @dtCreat"& _ 
                "eOn, [vaCreateBy] = @vaCreateBy, [ModifiedBy] = @ModifiedBy WHERE (([qProcName] "& _ 
                "= @Original_qProcName) AND ([Type] = @Original_Type) AND ([Template] = @Original_"& _ 
                "Template) AND ([FileType] = @Original_FileType) AND ([dtCreateOn] = @Original_dt"& _ 
                "CreateOn) AND ([vaCreateBy] = @Original_vaCreateBy) AND ([ModifiedBy] = @Origina"& _ 
                "l_ModifiedBy));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qProcName, Type, vaExternalLink, Param, AutoValue, Tem"& _ 
                "platePath, Template, FileType, DefValue, CaptionValue, dtCreateOn, vaCreateBy, M"& _ 
                "odifiedBy FROM aaDORDAVIORptUserRptProcSetting WHERE (qProcName = @qProcName)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qProcName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qProcName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaExternalLink", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaExternalLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Param", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutoValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TemplatePath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TemplatePath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Template", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Template", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FileType", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FileType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CaptionValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaptionValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtCreateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtCreateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaCreateBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaCreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qProcName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qProcName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Type", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Template", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Template", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FileType", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FileType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtCreateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtCreateOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vaCreateBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaCreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModifiedBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.TAAMConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT aaDORDAVIORptUserRptProcSetting.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIORptUserRptProcSetting"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT aaDORDAVIORptUserRptProcSetting.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIORptUserRptProcSetting where qProcName =@qProcName"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qProcName", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "qProcName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable = New dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByProcName(ByVal qProcName As String) As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (qProcName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProcName")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(qProcName,String)
            End If
            Dim dataTable As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable = New dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsClReportWizard) As Integer
            Return Me.Adapter.Update(dataSet, "aaDORDAVIORptUserRptProcSetting")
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
        Public Overloads Overridable Function Delete(ByVal Original_qProcName As String, ByVal Original_Type As String, ByVal Original_Template As String, ByVal Original_FileType As String, ByVal Original_dtCreateOn As Date,  _
                    ByVal Original_vaCreateBy As String, ByVal Original_ModifiedBy As String) As Integer
            If (Original_qProcName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qProcName")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qProcName,String)
            End If
            If (Original_Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Type")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Type,String)
            End If
            If (Original_Template Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Template")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Template,String)
            End If
            If (Original_FileType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FileType")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_FileType,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_dtCreateOn,Date)
            If (Original_vaCreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_vaCreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_vaCreateBy,String)
            End If
            If (Original_ModifiedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModifiedBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ModifiedBy,String)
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
        Public Overloads Overridable Function Insert(ByVal qProcName As String, ByVal Type As String, ByVal vaExternalLink As String, ByVal Param As String, ByVal AutoValue As String, ByVal TemplatePath As String, ByVal Template As String,  _
                    ByVal FileType As String, ByVal DefValue As String, ByVal CaptionValue As String, ByVal dtCreateOn As Date, ByVal vaCreateBy As String, ByVal ModifiedBy As String) As Integer
            If (qProcName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProcName")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qProcName,String)
            End If
            If (Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Type")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Type,String)
            End If
            If (vaExternalLink Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaExternalLink")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(vaExternalLink,String)
            End If
            If (Param Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Param,String)
            End If
            If (AutoValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AutoValue")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AutoValue,String)
            End If
            If (TemplatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TemplatePath")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TemplatePath,String)
            End If
            If (Template Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Template")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Template,String)
            End If
            If (FileType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FileType")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(FileType,String)
            End If
            If (DefValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DefValue")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DefValue,String)
            End If
            If (CaptionValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CaptionValue")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CaptionValue,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(dtCreateOn,Date)
            If (vaCreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaCreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(vaCreateBy,String)
            End If
            If (ModifiedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModifiedBy")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ModifiedBy,String)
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
        Public Overloads Overridable Function Update(ByVal qProcName As String, ByVal Type As String, ByVal vaExternalLink As String, ByVal Param As String, ByVal AutoValue As String, ByVal TemplatePath As String, ByVal Template As String,  _
                    ByVal FileType As String, ByVal DefValue As String, ByVal CaptionValue As String, ByVal dtCreateOn As Date, ByVal vaCreateBy As String, ByVal ModifiedBy As String, ByVal Original_qProcName As String, ByVal Original_Type As String,  _
                    ByVal Original_Template As String, ByVal Original_FileType As String, ByVal Original_dtCreateOn As Date, ByVal Original_vaCreateBy As String, ByVal Original_ModifiedBy As String) As Integer
            If (qProcName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qProcName")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qProcName,String)
            End If
            If (Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Type")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Type,String)
            End If
            If (vaExternalLink Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaExternalLink")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(vaExternalLink,String)
            End If
            If (Param Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Param,String)
            End If
            If (AutoValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AutoValue")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AutoValue,String)
            End If
            If (TemplatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TemplatePath")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TemplatePath,String)
            End If
            If (Template Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Template")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Template,String)
            End If
            If (FileType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FileType")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FileType,String)
            End If
            If (DefValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DefValue")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DefValue,String)
            End If
            If (CaptionValue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CaptionValue")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CaptionValue,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(dtCreateOn,Date)
            If (vaCreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaCreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(vaCreateBy,String)
            End If
            If (ModifiedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ModifiedBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ModifiedBy,String)
            End If
            If (Original_qProcName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qProcName")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_qProcName,String)
            End If
            If (Original_Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Type")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Type,String)
            End If
            If (Original_Template Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Template")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Template,String)
            End If
            If (Original_FileType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FileType")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_FileType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_dtCreateOn,Date)
            If (Original_vaCreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_vaCreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_vaCreateBy,String)
            End If
            If (Original_ModifiedBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ModifiedBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ModifiedBy,String)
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
        Public Overloads Overridable Function Update(ByVal Type As String, ByVal vaExternalLink As String, ByVal Param As String, ByVal AutoValue As String, ByVal TemplatePath As String, ByVal Template As String, ByVal FileType As String,  _
                    ByVal DefValue As String, ByVal CaptionValue As String, ByVal dtCreateOn As Date, ByVal vaCreateBy As String, ByVal ModifiedBy As String, ByVal Original_qProcName As String, ByVal Original_Type As String, ByVal Original_Template As String,  _
                    ByVal Original_FileType As String, ByVal Original_dtCreateOn As Date, ByVal Original_vaCreateBy As String, ByVal Original_ModifiedBy As String) As Integer
            Return Me.Update(Original_qProcName, Type, vaExternalLink, Param, AutoValue, TemplatePath, Template, FileType, DefValue, CaptionValue, dtCreateOn, vaCreateBy, ModifiedBy, Original_qProcName, Original_Type, Original_Template, Original_FileType, Original_dtCreateOn, Original_vaCreateBy, Original_ModifiedBy)
        End Function
    End Class
    
End Namespace
