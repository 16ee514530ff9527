Namespace RiskkSvc.DsProGenUpTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class BoAAAUPricingJournalSdfTableAdapter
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
            tableMapping.DataSetTable = "BoAAAUPricingJournalSdf"
            tableMapping.ColumnMappings.Add("UPricingColName", "UPricingColName")
            tableMapping.ColumnMappings.Add("DebitGLCode", "DebitGLCode")
            tableMapping.ColumnMappings.Add("CreditGLCode", "CreditGLCode")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("JournalGrp", "JournalGrp")
            tableMapping.ColumnMappings.Add("GSTFlag", "GSTFlag")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            tableMapping.ColumnMappings.Add("GSTDebitGLCode", "GSTDebitGLCode")
            tableMapping.ColumnMappings.Add("GSTCreditGLCode", "GSTCreditGLCode")
            tableMapping.ColumnMappings.Add("GSTFlagField", "GSTFlagField")
            tableMapping.ColumnMappings.Add("SvcNGSTDebitGLCode", "SvcNGSTDebitGLCode")
            tableMapping.ColumnMappings.Add("SvcNGSTCreditGLCode", "SvcNGSTCreditGLCode")
            tableMapping.ColumnMappings.Add("UPricingGSTColName", "UPricingGSTColName")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BoAAAUPricingJournalSdf] WHERE (([JournalGrp] = @Original_JournalGr"& _ 
                "p) AND ([UPricingColName] = @Original_UPricingColName) AND ([UPricingGSTColName"& _ 
                "] = @Original_UPricingGSTColName) AND ([GSTFlagField] = @Original_GSTFlagField) "& _ 
                "AND ([DebitGLCode] = @Original_DebitGLCode) AND ([CreditGLCode] = @Original_Cred"& _ 
                "itGLCode) AND ([GSTDebitGLCode] = @Original_GSTDebitGLCode) AND ([GSTCreditGLCode"& _ 
                "] = @Original_GSTCreditGLCode) AND ([SvcNGSTDebitGLCode] = @Original_SvcNGSTDebi"& _ 
                "tGLCode) AND ([SvcNGSTCreditGLCode] = @Original_SvcNGSTCreditGLCode) AND ([Desc"& _ 
                "ription] = @Original_Description) AND ([GSTFlag] = @Original_GSTFlag) AND ([KeyI"& _ 
                "nDate] = @Original_KeyInDate) AND ([KeyInBy] = @Original_KeyInBy))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JournalGrp", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalGrp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPricingColName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingColName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPricingGSTColName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingGSTColName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTFlagField", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagField", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DebitGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTDebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTDebitGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTCreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTCreditGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SvcNGSTDebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SvcNGSTDebitGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SvcNGSTCreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SvcNGSTCreditGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BoAAAUPricingJournalSdf] ([JournalGrp], [UPricingColName], [UPricing"& _ 
                "GSTColName], [GSTFlagField], [DebitGLCode], [CreditGLCode], [GSTDebitGLCode], [G"& _ 
                "STCreditGLCode], [SvcNGSTDebitGLCode], [SvcNGSTCreditGLCode], [Description], [G"& _ 
                "STFlag], [KeyInDate], [KeyInBy]) VALUES (@JournalGrp, @UPricingColName, @UPricin"& _ 
                "gGSTColName, @GSTFlagField, @DebitGLCode, @CreditGLCode, @GSTDebitGLCode, @GSTCr"& _ 
                "editGLCode, @SvcNGSTDebitGLCode, @SvcNGSTCreditGLCode, @Description, @GSTFlag, @"& _ 
                "KeyInDate, @KeyInBy);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT JournalGrp, UPricingColName, UPricingG"& _ 
                "STColName, GSTFlagField, DebitGLCode, CreditGLCode, GSTDebitGLCode, GSTCreditGLC"& _ 
                "ode, SvcNGSTDebitGLCode, SvcNGSTCreditGLCode, Description, GSTFlag, KeyInDate, K"& _ 
                "eyInBy FROM BoAAAUPricingJournalSdf WHERE (JournalGrp = @JournalGrp) AND (UPrici"& _ 
                "ngColName = @UPricingColName)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalGrp", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalGrp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPricingColName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingColName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPricingGSTColName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingGSTColName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagField", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagField", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DebitGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTDebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTDebitGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTCreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTCreditGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SvcNGSTDebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SvcNGSTDebitGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SvcNGSTCreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SvcNGSTCreditGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BoAAAUPricingJournalSdf] SET [JournalGrp] = @JournalGrp, [UPricingColName"& _ 
                "] = @UPricingColName, [UPricingGSTColName] = @UPricingGSTColName, [GSTFlagField]"& _ 
                " = @GSTFlagField, [DebitGLCode] = @DebitGLCode, [CreditGLCode] = @CreditGLCode, "& _ 
                "[GSTDebitGLCode] = @GSTDebitGLCode, [GSTCreditGLCode] = @GSTCreditGLCode, [SvcNG"& _ 
                "STDebitGLCode] = @SvcNGSTDebitGLCode, [SvcNGSTCreditGLCode] = @SvcNGSTCreditGLCo"& _ 
                "de, [Description] = @Description, [GSTFlag] = @GSTFlag, [KeyInDate] = @KeyInDate"& _ 
                ", [KeyInBy] = @KeyInBy WHERE (([JournalGrp] = @Original_JournalGrp) AND ([UPrici"& _ 
                "ngColName] = @Original_UPricingColName) AND ([UPricingGSTColName] = @Original_UP"& _ 
                "ricingGSTColName) AND ([GSTFlagField] = @Original_GSTFlagField) AND ([DebitGLCod"& _ 
                "e] = @Original_DebitGLCode) AND ([CreditGLCode] = @Original_CreditGLCode) AND (["& _ 
                "GSTDebitGLCode] = @Original_GSTDebitGLCode) AND ([GSTCreditGLCode] = @Original_G"& _ 
                "STCreditGLCode) AND ([SvcNGSTDebitGLCode] = @Original_SvcNGSTDebitGLCode) AND (["& _ 
                "SvcNGSTCreditGLCode] = @Original_SvcNGSTCreditGLCode) AND ([Description] = @Origi"& _ 
                "nal_Description) AND ([GSTFlag] = @Original_GSTFlag) AND ([KeyInDate] = @Origina"& _ 
                "l_KeyInDate) AND ([KeyInBy] = @Original_KeyInBy));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "JournalGrp, UPricingColName, UPricingGSTColName, GSTFlagField, DebitGLCode, Cred"& _ 
                "itGLCode, GSTDebitGLCode, GSTCreditGLCode, SvcNGSTDebitGLCode, SvcNGSTCreditGLCo"& _ 
                "de, Description, GSTFlag, KeyInDate, KeyInBy FROM BoAAAUPricingJournalSdf WHERE "& _ 
                "(JournalGrp = @JournalGrp) AND (UPricingColName = @UPricingColName)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalGrp", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalGrp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPricingColName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingColName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPricingGSTColName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingGSTColName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlagField", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagField", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DebitGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTDebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTDebitGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTCreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTCreditGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SvcNGSTDebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SvcNGSTDebitGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SvcNGSTCreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SvcNGSTCreditGLCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JournalGrp", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalGrp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPricingColName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingColName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPricingGSTColName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingGSTColName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTFlagField", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlagField", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DebitGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTDebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTDebitGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTCreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTCreditGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SvcNGSTDebitGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SvcNGSTDebitGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SvcNGSTCreditGLCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SvcNGSTCreditGLCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Description", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GSTFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GSTFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM BoAAAUPricingJournalSdf"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT CreditGLCode, DebitGLCode, Description, GSTCreditGLCode, GSTDebitGLCode, G"& _ 
                "STFlag, GSTFlagField, JournalGrp, KeyInBy, KeyInDate, SvcNGSTCreditGLCode, SvcNG"& _ 
                "STDebitGLCode, UPricingColName, UPricingGSTColName FROM BoAAAUPricingJournalSdf"& _ 
                " WHERE (JournalGrp = @JournalGrp)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalGrp", Global.System.Data.SqlDbType.NVarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalGrp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT CreditGLCode, DebitGLCode, Description, GSTCreditGLCode, GSTDebitGLCode, G"& _ 
                "STFlag, GSTFlagField, JournalGrp, KeyInBy, KeyInDate, SvcNGSTCreditGLCode, SvcNG"& _ 
                "STDebitGLCode, UPricingColName, UPricingGSTColName FROM BoAAAUPricingJournalSdf"& _ 
                " WHERE (UPricingColName = @UPricingColName) AND (JournalGrp = @JournalGrp)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPricingColName", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "UPricingColName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalGrp", Global.System.Data.SqlDbType.NVarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalGrp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProGenUp.BoAAAUPricingJournalSdfDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsProGenUp.BoAAAUPricingJournalSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProGenUp.BoAAAUPricingJournalSdfDataTable = New DsProGenUp.BoAAAUPricingJournalSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByJournalGrp(ByVal dataTable As DsProGenUp.BoAAAUPricingJournalSdfDataTable, ByVal JournalGrp As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (JournalGrp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JournalGrp")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(JournalGrp,String)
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
        Public Overloads Overridable Function GetDataByJournalGrp(ByVal JournalGrp As String) As DsProGenUp.BoAAAUPricingJournalSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (JournalGrp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JournalGrp")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(JournalGrp,String)
            End If
            Dim dataTable As DsProGenUp.BoAAAUPricingJournalSdfDataTable = New DsProGenUp.BoAAAUPricingJournalSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByUPColNameNJournalGrp(ByVal UPricingColName As String, ByVal JournalGrp As String) As DsProGenUp.BoAAAUPricingJournalSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (UPricingColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPricingColName")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(UPricingColName,String)
            End If
            If (JournalGrp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JournalGrp")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(JournalGrp,String)
            End If
            Dim dataTable As DsProGenUp.BoAAAUPricingJournalSdfDataTable = New DsProGenUp.BoAAAUPricingJournalSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProGenUp.BoAAAUPricingJournalSdfDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProGenUp) As Integer
            Return Me.Adapter.Update(dataSet, "BoAAAUPricingJournalSdf")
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
        Public Overloads Overridable Function Delete(ByVal Original_JournalGrp As String, ByVal Original_UPricingColName As String, ByVal Original_UPricingGSTColName As String, ByVal Original_GSTFlagField As String, ByVal Original_DebitGLCode As String, ByVal Original_CreditGLCode As String, ByVal Original_GSTDebitGLCode As String, ByVal Original_GSTCreditGLCode As String, ByVal Original_SvcNGSTDebitGLCode As String, ByVal Original_SvcNGSTCreditGLCode As String, ByVal Original_Description As String, ByVal Original_GSTFlag As Boolean, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            If (Original_JournalGrp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_JournalGrp")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_JournalGrp,String)
            End If
            If (Original_UPricingColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UPricingColName")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_UPricingColName,String)
            End If
            If (Original_UPricingGSTColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UPricingGSTColName")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_UPricingGSTColName,String)
            End If
            If (Original_GSTFlagField Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GSTFlagField")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_GSTFlagField,String)
            End If
            If (Original_DebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DebitGLCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DebitGLCode,String)
            End If
            If (Original_CreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreditGLCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CreditGLCode,String)
            End If
            If (Original_GSTDebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GSTDebitGLCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_GSTDebitGLCode,String)
            End If
            If (Original_GSTCreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GSTCreditGLCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_GSTCreditGLCode,String)
            End If
            If (Original_SvcNGSTDebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SvcNGSTDebitGLCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SvcNGSTDebitGLCode,String)
            End If
            If (Original_SvcNGSTCreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SvcNGSTCreditGLCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_SvcNGSTCreditGLCode,String)
            End If
            If (Original_Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Description")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Description,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_GSTFlag,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_KeyInBy,String)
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
        Public Overloads Overridable Function Insert(ByVal JournalGrp As String, ByVal UPricingColName As String, ByVal UPricingGSTColName As String, ByVal GSTFlagField As String, ByVal DebitGLCode As String, ByVal CreditGLCode As String, ByVal GSTDebitGLCode As String, ByVal GSTCreditGLCode As String, ByVal SvcNGSTDebitGLCode As String, ByVal SvcNGSTCreditGLCode As String, ByVal Description As String, ByVal GSTFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As Integer
            If (JournalGrp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JournalGrp")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(JournalGrp,String)
            End If
            If (UPricingColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPricingColName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(UPricingColName,String)
            End If
            If (UPricingGSTColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPricingGSTColName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(UPricingGSTColName,String)
            End If
            If (GSTFlagField Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GSTFlagField")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(GSTFlagField,String)
            End If
            If (DebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DebitGLCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DebitGLCode,String)
            End If
            If (CreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreditGLCode")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CreditGLCode,String)
            End If
            If (GSTDebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GSTDebitGLCode")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(GSTDebitGLCode,String)
            End If
            If (GSTCreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GSTCreditGLCode")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(GSTCreditGLCode,String)
            End If
            If (SvcNGSTDebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SvcNGSTDebitGLCode")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SvcNGSTDebitGLCode,String)
            End If
            If (SvcNGSTCreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SvcNGSTCreditGLCode")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SvcNGSTCreditGLCode,String)
            End If
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Description,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(GSTFlag,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(KeyInBy,String)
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
        Public Overloads Overridable Function Update(ByVal JournalGrp As String, ByVal UPricingColName As String, ByVal UPricingGSTColName As String, ByVal GSTFlagField As String, ByVal DebitGLCode As String, ByVal CreditGLCode As String, ByVal GSTDebitGLCode As String, ByVal GSTCreditGLCode As String, ByVal SvcNGSTDebitGLCode As String, ByVal SvcNGSTCreditGLCode As String, ByVal Description As String, ByVal GSTFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_JournalGrp As String, ByVal Original_UPricingColName As String, ByVal Original_UPricingGSTColName As String, ByVal Original_GSTFlagField As String, ByVal Original_DebitGLCode As String, ByVal Original_CreditGLCode As String, ByVal Original_GSTDebitGLCode As String, ByVal Original_GSTCreditGLCode As String, ByVal Original_SvcNGSTDebitGLCode As String, ByVal Original_SvcNGSTCreditGLCode As String, ByVal Original_Description As String, ByVal Original_GSTFlag As Boolean, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            If (JournalGrp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JournalGrp")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(JournalGrp,String)
            End If
            If (UPricingColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPricingColName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(UPricingColName,String)
            End If
            If (UPricingGSTColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPricingGSTColName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(UPricingGSTColName,String)
            End If
            If (GSTFlagField Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GSTFlagField")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(GSTFlagField,String)
            End If
            If (DebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DebitGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DebitGLCode,String)
            End If
            If (CreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreditGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CreditGLCode,String)
            End If
            If (GSTDebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GSTDebitGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(GSTDebitGLCode,String)
            End If
            If (GSTCreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GSTCreditGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(GSTCreditGLCode,String)
            End If
            If (SvcNGSTDebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SvcNGSTDebitGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SvcNGSTDebitGLCode,String)
            End If
            If (SvcNGSTCreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SvcNGSTCreditGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SvcNGSTCreditGLCode,String)
            End If
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Description,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(GSTFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(KeyInBy,String)
            End If
            If (Original_JournalGrp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_JournalGrp")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_JournalGrp,String)
            End If
            If (Original_UPricingColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UPricingColName")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_UPricingColName,String)
            End If
            If (Original_UPricingGSTColName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UPricingGSTColName")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_UPricingGSTColName,String)
            End If
            If (Original_GSTFlagField Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GSTFlagField")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_GSTFlagField,String)
            End If
            If (Original_DebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DebitGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_DebitGLCode,String)
            End If
            If (Original_CreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreditGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CreditGLCode,String)
            End If
            If (Original_GSTDebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GSTDebitGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_GSTDebitGLCode,String)
            End If
            If (Original_GSTCreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GSTCreditGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_GSTCreditGLCode,String)
            End If
            If (Original_SvcNGSTDebitGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SvcNGSTDebitGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_SvcNGSTDebitGLCode,String)
            End If
            If (Original_SvcNGSTCreditGLCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SvcNGSTCreditGLCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_SvcNGSTCreditGLCode,String)
            End If
            If (Original_Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Description")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Description,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_GSTFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_KeyInDate,Date)
            If (Original_KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_KeyInBy,String)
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
        Public Overloads Overridable Function Update(ByVal UPricingGSTColName As String, ByVal GSTFlagField As String, ByVal DebitGLCode As String, ByVal CreditGLCode As String, ByVal GSTDebitGLCode As String, ByVal GSTCreditGLCode As String, ByVal SvcNGSTDebitGLCode As String, ByVal SvcNGSTCreditGLCode As String, ByVal Description As String, ByVal GSTFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_JournalGrp As String, ByVal Original_UPricingColName As String, ByVal Original_UPricingGSTColName As String, ByVal Original_GSTFlagField As String, ByVal Original_DebitGLCode As String, ByVal Original_CreditGLCode As String, ByVal Original_GSTDebitGLCode As String, ByVal Original_GSTCreditGLCode As String, ByVal Original_SvcNGSTDebitGLCode As String, ByVal Original_SvcNGSTCreditGLCode As String, ByVal Original_Description As String, ByVal Original_GSTFlag As Boolean, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            Return Me.Update(Original_JournalGrp, Original_UPricingColName, UPricingGSTColName, GSTFlagField, DebitGLCode, CreditGLCode, GSTDebitGLCode, GSTCreditGLCode, SvcNGSTDebitGLCode, SvcNGSTCreditGLCode, Description, GSTFlag, KeyInDate, KeyInBy, Original_JournalGrp, Original_UPricingColName, Original_UPricingGSTColName, Original_GSTFlagField, Original_DebitGLCode, Original_CreditGLCode, Original_GSTDebitGLCode, Original_GSTCreditGLCode, Original_SvcNGSTDebitGLCode, Original_SvcNGSTCreditGLCode, Original_Description, Original_GSTFlag, Original_KeyInDate, Original_KeyInBy)
        End Function
    End Class
    
End Namespace
