' Moves rows of the aaDORDAVIORptWizardTemplateSave table between SQL Server and the matching
' typed table in dsSDFGeneral, and runs a stored procedure for every read and every write. One
' SqlDataAdapter holds the delete, insert and update commands and a column mapping. A two-entry
' command array holds the select procedures. Both, and the SqlConnection they share, are built
' lazily the first time a property reads them. Fill and get methods point the adapter's
' SelectCommand at one array entry. The Update, Insert and Delete methods either let the adapter
' write changed rows or fill one command's parameters and execute it. Setting Connection or
' Transaction pushes the value into every command, so later calls all run on it.
Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFGeneralTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class aaDORDAVIORptWizardTemplateSaveTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first read of Adapter. It owns the table mapping and the delete, insert and
        ''' update commands. Its SelectCommand is not set here: each fill or get method assigns one
        ''' entry of the command collection just before filling, so the value left behind is
        ''' whichever select ran last.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The one connection that every command of this adapter uses. It is created from
        ''' application settings on first read of Connection, unless a caller assigns one first
        ''' through the Connection setter.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Kept only so the getter can return it. The setter pushes it into every command, so a
        ''' command created after that assignment would not see it unless Transaction is set again.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds exactly two select commands. Index 0 returns all rows with no input. Index 1
        ''' filters by report name through its parameter at index 1. Fill and GetData use index 0;
        ''' FillByRptName and GetDataByRptName use index 1.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill and FillByRptName empty the caller's table before loading, so the table
        ''' ends with only the rows just read. When False, loaded rows are merged into the existing
        ''' ones. GetData and GetDataByRptName ignore it because they always start from a new table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to replacing the table's contents on each fill, rather than adding to the
            ' rows already loaded.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' On first access InitAdapter runs, and it reads the Connection property for each
                ' command. So a connection is created at the same time, if none was assigned
                ' before.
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
                ' On first read a connection is created from settings. Assign Connection before
                ' any other member is used if a different connection is wanted, because the
                ' adapter and the select commands capture whatever connection exists when they are
                ' built.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter is read. If the adapter is not built yet,
                ' InitAdapter then reads the Connection getter, finds this value and gives it to
                ' the new commands, instead of creating a default connection from settings.
                Me._connection = value
                ' The adapter's SelectCommand needs no separate update here: it is always one of
                ' the command-collection entries, and the loop below reaches those.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection may build the select commands now. Because the field
                ' already holds the new value, they are created on this connection, and the loop
                ' then assigns the same value again.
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
                ' SqlClient requires a command's transaction to belong to that command's
                ' connection when it runs. Set Connection to the transaction's connection first,
                ' or the next command execution fails.
                Me._transaction = value
                Dim i As Integer = 0
                ' No null check is needed inside this loop, because InitCommandCollection always
                ' fills both slots of the array before it returns.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds it if needed. So the delete, insert and update commands
                ' always exist by the time these checks run, and all three receive the same
                ' transaction as the select commands.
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
                ' Built lazily, like the adapter. The getter always returns a two-element array
                ' whose entries are both filled.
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
            ' Sets up everything Update needs. The mapping places result columns in the typed
            ' table. The three commands each name a stored procedure, and their parameters read
            ' values from each row's columns when the adapter writes changes.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Each column maps to a column of the same name. If a select procedure renames a
            ' result column, its mapping here must change too, or that column will not reach the
            ' typed table.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the data adapter gives the first result set. Only the first
            ' result set of a select procedure is loaded into aaDORDAVIORptWizardTemplateSave.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "aaDORDAVIORptWizardTemplateSave"
            tableMapping.ColumnMappings.Add("vaRptName", "vaRptName")
            tableMapping.ColumnMappings.Add("qRptType", "qRptType")
            tableMapping.ColumnMappings.Add("vaRptTitle", "vaRptTitle")
            tableMapping.ColumnMappings.Add("nvTableName", "nvTableName")
            tableMapping.ColumnMappings.Add("nvProcedure", "nvProcedure")
            tableMapping.ColumnMappings.Add("nvDisplay", "nvDisplay")
            tableMapping.ColumnMappings.Add("nvLink", "nvLink")
            tableMapping.ColumnMappings.Add("nvParam", "nvParam")
            tableMapping.ColumnMappings.Add("nvOperator", "nvOperator")
            tableMapping.ColumnMappings.Add("nvVal", "nvVal")
            tableMapping.ColumnMappings.Add("File", "File")
            tableMapping.ColumnMappings.Add("EditorList", "EditorList")
            tableMapping.ColumnMappings.Add("ViewerList", "ViewerList")
            tableMapping.ColumnMappings.Add("UDParamList", "UDParamList")
            tableMapping.ColumnMappings.Add("UDParamControl", "UDParamControl")
            tableMapping.ColumnMappings.Add("UDParamDefVal", "UDParamDefVal")
            tableMapping.ColumnMappings.Add("UDParamTag", "UDParamTag")
            tableMapping.ColumnMappings.Add("dtCreateOn", "dtCreateOn")
            tableMapping.ColumnMappings.Add("CreateBy", "CreateBy")
            tableMapping.ColumnMappings.Add("dtLastModified", "dtLastModified")
            ' Only this single mapping is registered, so it is the one the adapter uses when it
            ' fills a table and when Update(dataSet) is called with the table name.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete procedure identifies the row by the original values of six columns only:
            ' vaRptName, qRptType, vaRptTitle, dtCreateOn, CreateBy and dtLastModified. None of
            ' the nv, list, UDParam or File columns take part in it.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "dbo.paaDORDAVIORptWizardTemplateSaveDelete"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
            ' The return-value parameter sits at index 0 in every command. So input parameters
            ' start at index 1, and the explicit Delete method fills indexes 1 through 6.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' DataRowVersion.Original makes the adapter send the value the row had when it was
            ' loaded or last accepted. A row changed and then deleted is still found by its values
            ' as last read.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vaRptName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaRptName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qRptType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qRptType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vaRptTitle", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaRptTitle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Both date columns are matched as DateTime. If the stored value has finer precision
            ' than what the client holds, the comparison may find no row to delete.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtCreateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtCreateOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtLastModified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLastModified", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert procedure receives all twenty mapped columns, in the same order as the
            ' column mapping above, taken from each row's current values.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "dbo.paaDORDAVIORptWizardTemplateSaveInsert"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
            ' Index 0 is again the return value. The explicit Insert method therefore fills
            ' positions 1 through 20; for example, File lands at index 11 and dtLastModified at
            ' index 20.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Size 0 lets SqlClient size each string parameter from the value being sent, so long
            ' values are not cut off at a fixed length.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaRptName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaRptName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qRptType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qRptType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaRptTitle", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaRptTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvTableName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvTableName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvProcedure", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvProcedure", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvDisplay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvDisplay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvLink", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvParam", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvParam", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvOperator", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvOperator", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvVal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvVal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' File is the one column the explicit Insert and Update methods let be Nothing,
            ' sending DBNull in its place. Every other string argument must be non-null there.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@File", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "File", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditorList", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditorList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ViewerList", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ViewerList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDParamList", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UDParamList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDParamControl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UDParamControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDParamDefVal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UDParamDefVal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDParamTag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UDParamTag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' dtCreateOn is sent with the rest of the row, so the caller supplies the creation
            ' time on insert. This command does not fill it in.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtCreateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtCreateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtLastModified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLastModified", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update procedure receives 20 current values at indexes 1 to 20 and 6 original
            ' values at 21 to 26. Counting the return value at index 0, the command holds 27
            ' parameters.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "dbo.paaDORDAVIORptWizardTemplateSaveUpdate"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Current versions carry the row's new values. vaRptName is among them, so a row may
            ' change its report name, while the original name below still locates the old row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaRptName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaRptName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qRptType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qRptType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaRptTitle", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaRptTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvTableName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvTableName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvProcedure", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvProcedure", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvDisplay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvDisplay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvLink", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvParam", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvParam", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvOperator", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvOperator", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nvVal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nvVal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@File", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "File", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditorList", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditorList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ViewerList", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ViewerList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDParamList", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UDParamList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDParamControl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UDParamControl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDParamDefVal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UDParamDefVal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDParamTag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UDParamTag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtCreateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtCreateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtLastModified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLastModified", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' These six originals match the delete command's key columns, read from the Original
            ' row version. The procedure can use them to find the row as it was before the change.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vaRptName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaRptName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qRptType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qRptType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vaRptTitle", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vaRptTitle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The originals start right after the last current value. Here Original_dtCreateOn is
            ' index 24, just as the explicit Update method expects.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtCreateOn", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtCreateOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dtLastModified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dtLastModified", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection string comes from the NEWRISKKNETConnectionString setting in the
            ' project's settings. To point the adapter elsewhere, assign Connection instead of
            ' changing this line.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection is only created here, not opened. Fill and Update open and close it
            ' as needed, and the explicit Delete, Insert and Update methods do the same
            ' themselves.
            Me._connection.ConnectionString = Global.My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic the bound 1 is the upper index, so this array has two slots: index 0
            ' and index 1.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.paaDORDAVIORptWizardTemplateSaveSelect"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            ' The all-rows select takes no inputs, only the return value. Fill and GetData
            ' therefore need to set no parameters before they run it.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.ReturnValue, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.paaDORDAVIORptWizardTemplateSaveSelectByRptName"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            ' This return value is typed as a 4-byte Int with precision 10, whereas the other
            ' commands declare a Variant return value.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' No source column is named, because FillByRptName and GetDataByRptName assign its
            ' value directly at index 1. With a fixed size of 100, a longer name is cut to 100
            ' characters when sent.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vaRptName", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable) As Integer
            ' SelectCommand is reassigned on every call because the by-name methods replace it.
            ' Without this line, Fill would run whichever select was used last, together with that
            ' select's stale parameter value.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The clear happens before the query runs. If the query then fails, the table is left
            ' empty rather than holding its old rows.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it afterwards. It
            ' returns the number of rows added or refreshed; for example, three returned rows give
            ' 3.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable
            ' Same select as Fill, but the result goes into a new table. ClearBeforeFill does not
            ' matter here, and the row count from Fill is discarded.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable = New dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRptName(ByVal dataTable As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable, ByVal vaRptName As String) As Integer
            ' Switches the shared SelectCommand to the by-name procedure. Its parameter at index 1
            ' is written before each run so that no value from an earlier call is reused.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' A Nothing name is sent as DBNull rather than rejected. What rows come back for a
            ' null name depends on the procedure.
            If (vaRptName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(vaRptName,String)
            End If
            ' Clearing takes place only after the parameter is set, so with the default setting an
            ' empty result still leaves the caller's table empty.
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
        Public Overloads Overridable Function GetDataByRptName(ByVal vaRptName As String) As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable
            ' Selects the same command and sets the same parameter as FillByRptName, but fills a
            ' fresh table and returns it, not a row count.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (vaRptName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(vaRptName,String)
            End If
            ' A new table is created on each call, so earlier results held by a caller are never
            ' changed by this method.
            Dim dataTable As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable = New dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsSDFGeneral.aaDORDAVIORptWizardTemplateSaveDataTable) As Integer
            ' The adapter walks the table's changed rows. Added rows run the insert command,
            ' Modified rows the update command, and Deleted rows the delete command. If a command
            ' reports zero affected rows, a concurrency exception is raised. The count of rows
            ' saved is returned.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsSDFGeneral) As Integer
            ' Only the aaDORDAVIORptWizardTemplateSave table of the set is saved here.
            Return Me.Adapter.Update(dataSet, "aaDORDAVIORptWizardTemplateSave")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in a one-element array and saved like the array overload.
            ' Its RowState picks which command runs, and an Unchanged row sends nothing.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows are saved in array order through the same adapter commands. Each one must
            ' belong to a table shaped like aaDORDAVIORptWizardTemplateSave, so the mapped column
            ' names resolve.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_vaRptName As String, ByVal Original_qRptType As String, ByVal Original_vaRptTitle As String, ByVal Original_dtCreateOn As System.DateTime, ByVal Original_CreateBy As String, ByVal Original_dtLastModified As System.DateTime) As Integer
            ' Every string key is checked before anything runs. A Nothing argument throws
            ' ArgumentNullException, and any parameters already set by this call stay on the
            ' shared command until the next call overwrites them.
            If (Original_vaRptName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_vaRptName")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_vaRptName,String)
            End If
            If (Original_qRptType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qRptType")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_qRptType,String)
            End If
            If (Original_vaRptTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_vaRptTitle")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_vaRptTitle,String)
            End If
            ' A Date cannot be Nothing, so it is sent unchecked. A default Date lies below the
            ' range of the SQL datetime type, and the call then fails when it executes rather than
            ' here.
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_dtCreateOn,Date)
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_dtLastModified,Date)
            ' The state is recorded before opening, so that only a connection this method opened
            ' is closed again afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the Open bit is tested with And, not with
            ' a plain equality check.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' If the caller already opened the connection, for example to use a transaction,
                ' it is left as it is and reused.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the rows affected as the server reports them. If the
                ' procedure runs with NOCOUNT on, the value is -1 whatever was deleted.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The close sits in Finally, so a connection opened here is closed even when the
                ' procedure throws. A connection the caller had open stays open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal vaRptName As String, ByVal qRptType As String, ByVal vaRptTitle As String, ByVal nvTableName As String, ByVal nvProcedure As String, ByVal nvDisplay As String, ByVal nvLink As String, ByVal nvParam As String, ByVal nvOperator As String, ByVal nvVal As String, ByVal File As String, ByVal EditorList As String, ByVal ViewerList As String, ByVal UDParamList As String, ByVal UDParamControl As String, ByVal UDParamDefVal As String, ByVal UDParamTag As String, ByVal dtCreateOn As System.DateTime, ByVal CreateBy As String, ByVal dtLastModified As System.DateTime) As Integer
            ' Arguments fill InsertCommand parameters 1 to 20 in declaration order. A Nothing in
            ' any string except File throws before the command runs, and nothing is written.
            If (vaRptName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaRptName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(vaRptName,String)
            End If
            If (qRptType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qRptType")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(qRptType,String)
            End If
            If (vaRptTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaRptTitle")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(vaRptTitle,String)
            End If
            If (nvTableName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvTableName")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(nvTableName,String)
            End If
            If (nvProcedure Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvProcedure")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(nvProcedure,String)
            End If
            If (nvDisplay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvDisplay")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(nvDisplay,String)
            End If
            If (nvLink Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvLink")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(nvLink,String)
            End If
            If (nvParam Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvParam")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(nvParam,String)
            End If
            If (nvOperator Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvOperator")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(nvOperator,String)
            End If
            If (nvVal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvVal")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(nvVal,String)
            End If
            ' File is optional. Nothing becomes DBNull, so the row is stored with no value for
            ' File instead of the call being rejected.
            If (File Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(File,String)
            End If
            If (EditorList Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditorList")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(EditorList,String)
            End If
            If (ViewerList Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ViewerList")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ViewerList,String)
            End If
            If (UDParamList Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UDParamList")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(UDParamList,String)
            End If
            If (UDParamControl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UDParamControl")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(UDParamControl,String)
            End If
            If (UDParamDefVal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UDParamDefVal")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(UDParamDefVal,String)
            End If
            If (UDParamTag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UDParamTag")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(UDParamTag,String)
            End If
            ' dtCreateOn goes at index 18, between the UDParamTag string at 17 and CreateBy at 19.
            ' That matches the parameter order in InitAdapter.
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(dtCreateOn,Date)
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(dtLastModified,Date)
            ' The same open-if-closed, close-only-if-opened pattern as Delete, applied to the
            ' insert command's connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The returned count is whatever the server reports for the insert procedure. It
                ' is -1 when that procedure suppresses row counts.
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
        Public Overloads Overridable Function Update(ByVal vaRptName As String, ByVal qRptType As String, ByVal vaRptTitle As String, ByVal nvTableName As String, ByVal nvProcedure As String, ByVal nvDisplay As String, ByVal nvLink As String, ByVal nvParam As String, ByVal nvOperator As String, ByVal nvVal As String, ByVal File As String, ByVal EditorList As String, ByVal ViewerList As String, ByVal UDParamList As String, ByVal UDParamControl As String, ByVal UDParamDefVal As String, ByVal UDParamTag As String, ByVal dtCreateOn As System.DateTime, ByVal CreateBy As String, ByVal dtLastModified As System.DateTime, ByVal Original_vaRptName As String, ByVal Original_qRptType As String, ByVal Original_vaRptTitle As String, ByVal Original_dtCreateOn As System.DateTime, ByVal Original_CreateBy As String, ByVal Original_dtLastModified As System.DateTime) As Integer
            ' Current values fill indexes 1 to 20 and originals fill 21 to 26, so the order of
            ' arguments must match the parameter order built in InitAdapter exactly.
            If (vaRptName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaRptName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(vaRptName,String)
            End If
            If (qRptType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qRptType")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qRptType,String)
            End If
            If (vaRptTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("vaRptTitle")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(vaRptTitle,String)
            End If
            If (nvTableName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvTableName")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(nvTableName,String)
            End If
            If (nvProcedure Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvProcedure")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(nvProcedure,String)
            End If
            If (nvDisplay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvDisplay")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(nvDisplay,String)
            End If
            If (nvLink Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvLink")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(nvLink,String)
            End If
            If (nvParam Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvParam")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(nvParam,String)
            End If
            If (nvOperator Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvOperator")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(nvOperator,String)
            End If
            If (nvVal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("nvVal")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(nvVal,String)
            End If
            ' As in Insert, File alone may be Nothing and is sent as DBNull. Every other new
            ' string value must be supplied.
            If (File Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(File,String)
            End If
            If (EditorList Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditorList")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(EditorList,String)
            End If
            If (ViewerList Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ViewerList")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ViewerList,String)
            End If
            If (UDParamList Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UDParamList")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(UDParamList,String)
            End If
            If (UDParamControl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UDParamControl")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(UDParamControl,String)
            End If
            If (UDParamDefVal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UDParamDefVal")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(UDParamDefVal,String)
            End If
            If (UDParamTag Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UDParamTag")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(UDParamTag,String)
            End If
            ' The new dtCreateOn is sent as given. Passing the original value here keeps the
            ' creation time, while a different value replaces it.
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(dtCreateOn,Date)
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(dtLastModified,Date)
            ' Original values follow the 20 new ones. Nulls are rejected for the same four string
            ' keys as in Delete, and the two dates are sent unchecked.
            If (Original_vaRptName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_vaRptName")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_vaRptName,String)
            End If
            If (Original_qRptType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qRptType")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_qRptType,String)
            End If
            If (Original_vaRptTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_vaRptTitle")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_vaRptTitle,String)
            End If
            ' Original_dtCreateOn at index 24 sits between Original_vaRptTitle at 23 and
            ' Original_CreateBy at 25, in the order of the delete command's keys.
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_dtCreateOn,Date)
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_dtLastModified,Date)
            ' The same open-if-closed handling as Delete and Insert. A caller's open connection
            ' and transaction are left in place after the update runs.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' A result of 0 means no row matched the originals. That happens, for example,
                ' when another user changed dtLastModified after this row was read, if the
                ' procedure compares that column.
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
        Public Overloads Overridable Function Update(ByVal qRptType As String, ByVal vaRptTitle As String, ByVal nvTableName As String, ByVal nvProcedure As String, ByVal nvDisplay As String, ByVal nvLink As String, ByVal nvParam As String, ByVal nvOperator As String, ByVal nvVal As String, ByVal File As String, ByVal EditorList As String, ByVal ViewerList As String, ByVal UDParamList As String, ByVal UDParamControl As String, ByVal UDParamDefVal As String, ByVal UDParamTag As String, ByVal dtCreateOn As System.DateTime, ByVal CreateBy As String, ByVal dtLastModified As System.DateTime, ByVal Original_vaRptName As String, ByVal Original_qRptType As String, ByVal Original_vaRptTitle As String, ByVal Original_dtCreateOn As System.DateTime, ByVal Original_CreateBy As String, ByVal Original_dtLastModified As System.DateTime) As Integer
            ' This overload cannot rename a report: Original_vaRptName is passed in the new-name
            ' position too. For example, an original name of "A" is both matched and written back
            ' as "A" by the full Update.
            Return Me.Update(Original_vaRptName, qRptType, vaRptTitle, nvTableName, nvProcedure, nvDisplay, nvLink, nvParam, nvOperator, nvVal, File, EditorList, ViewerList, UDParamList, UDParamControl, UDParamDefVal, UDParamTag, dtCreateOn, CreateBy, dtLastModified, Original_vaRptName, Original_qRptType, Original_vaRptTitle, Original_dtCreateOn, Original_CreateBy, Original_dtLastModified)
        End Function
    End Class
    
End Namespace
