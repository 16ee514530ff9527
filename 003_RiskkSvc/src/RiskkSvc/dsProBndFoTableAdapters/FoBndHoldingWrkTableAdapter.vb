' Reads and writes the FoBndHoldingWrk SQL Server table through the dsProBndFo data set's
' FoBndHoldingWrk data table, with qMasterID as the only key. One SqlDataAdapter with its delete,
' insert and update commands, a one-query command array and a SqlConnection are each built lazily
' on first read, and the Connection and Transaction setters push a new value onto every command
' that exists by then. GetData fills a fresh table with every row, while the Update overloads that
' take tables, data sets or rows let the adapter pick the insert, update or delete command by each
' row's state. Delete, Insert and the two field-by-field Update functions instead fill the
' adapter's command parameters by position and run the command directly. They open the connection
' only when it was not open, and close it again only in that case.
Namespace RiskkSvc.dsProBndFoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FoBndHoldingWrkTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first read of the Adapter property by InitAdapter, which also creates its
        ''' delete, insert and update commands. Its select command is not set there: GetData assigns
        ''' it from CommandCollection on each call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created on first read of Connection from the application settings. Once it exists,
        ''' InitAdapter and InitCommandCollection attach their commands to this same object, so
        ''' opening or closing it affects them all.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Nothing until a caller sets Transaction; while Nothing, every command runs outside any
        ''' explicit transaction. Only the setter copies it onto the commands, so assigning this
        ''' field directly would not enlist them.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds the table adapter's query commands, built by InitCommandCollection. Slot 0, the
        ''' only slot, is the select-all query GetData uses.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing store for ClearBeforeFill. The constructor sets it to True, so a new adapter
        ''' starts with the flag on.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Assigned through the property rather than the field, so a subclass that overrides
            ' nothing still sees the same value either way; the field itself would default to
            ' False without this line.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation: the first read of Adapter, from any method or setter, runs
                ' InitAdapter, which in turn reads Connection and may create the connection too.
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
                ' The first read builds the connection from settings. Later reads return the same
                ' object, including one a caller assigned through the setter.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter and CommandCollection are read below. If
                ' either has not been built yet, its init code reads Connection and so attaches
                ' its commands to this new value instead of creating a settings-based connection.
                Me._connection = value
                ' Each data-changing command is retargeted only if InitAdapter has created it.
                ' Reading Adapter here builds the adapter first when needed, so after this setter
                ' all three commands share the assigned connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Moves the query commands to the new connection as well, so GetData reads over
                ' the same connection that Insert, Update and Delete write through.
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
                ' SqlClient rejects a command whose Transaction belongs to a connection other than
                ' its own, so a caller should first set Connection to the transaction's connection
                ' and then assign the transaction here. Assigning Nothing detaches every command
                ' from the transaction.
                Me._transaction = value
                ' InitCommandCollection fills every slot, so each element can take the transaction
                ' without a null test.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter here runs InitAdapter when no adapter exists yet. The three
                ' data-changing commands are then created and enlisted, just as the query commands
                ' were above.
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
                ' Lazy creation, the same way as Adapter. The array and its commands are made once
                ' and reused, so parameter or connection changes made on them persist for later
                ' calls.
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
                ' Returns the stored flag. The constructor defaults it to True.
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the adapter and its three data-changing commands in one pass. All of them get
            ' their connection from the Connection property, which creates the settings-based
            ' connection if none has been assigned.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name a DataAdapter gives the first result set it reads. This mapping
            ' routes that result set into the FoBndHoldingWrk table, and each of the 29 column
            ' mappings below pairs a column with the same-named data table column.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FoBndHoldingWrk"
            tableMapping.ColumnMappings.Add("qMasterID", "qMasterID")
            tableMapping.ColumnMappings.Add("ParcelID", "ParcelID")
            tableMapping.ColumnMappings.Add("qFundCode", "qFundCode")
            tableMapping.ColumnMappings.Add("FundCurrency", "FundCurrency")
            tableMapping.ColumnMappings.Add("qStockCode", "qStockCode")
            tableMapping.ColumnMappings.Add("StockName", "StockName")
            tableMapping.ColumnMappings.Add("StockCurrency", "StockCurrency")
            tableMapping.ColumnMappings.Add("qAssetClass", "qAssetClass")
            tableMapping.ColumnMappings.Add("qIssuerCode", "qIssuerCode")
            tableMapping.ColumnMappings.Add("IssuerName", "IssuerName")
            tableMapping.ColumnMappings.Add("GroupIssuer", "GroupIssuer")
            tableMapping.ColumnMappings.Add("PurchaseDate", "PurchaseDate")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("NCD", "NCD")
            tableMapping.ColumnMappings.Add("qKLSESector", "qKLSESector")
            tableMapping.ColumnMappings.Add("qIntSector", "qIntSector")
            tableMapping.ColumnMappings.Add("Industry", "Industry")
            tableMapping.ColumnMappings.Add("Rating", "Rating")
            tableMapping.ColumnMappings.Add("Coupon", "Coupon")
            tableMapping.ColumnMappings.Add("Frequency", "Frequency")
            tableMapping.ColumnMappings.Add("UnitFaceValue", "UnitFaceValue")
            tableMapping.ColumnMappings.Add("CostFC", "CostFC")
            tableMapping.ColumnMappings.Add("CostSC", "CostSC")
            tableMapping.ColumnMappings.Add("BookValue", "BookValue")
            tableMapping.ColumnMappings.Add("BookValue1Int", "BookValue1Int")
            tableMapping.ColumnMappings.Add("MarketValueFC", "MarketValueFC")
            tableMapping.ColumnMappings.Add("MarketValueSC", "MarketValueSC")
            tableMapping.ColumnMappings.Add("PurchaseYTM", "PurchaseYTM")
            tableMapping.ColumnMappings.Add("PurchasePrice", "PurchasePrice")
            ' Without this mapping, a fill or update through a data set would look for a table
            ' named after the source result set rather than FoBndHoldingWrk.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes by key alone: only the original qMasterID is compared. A row whose other
            ' columns were changed in the database since it was read is still deleted. A row whose
            ' key is gone affects zero rows.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FoBndHoldingWrk] WHERE (([qMasterID] = @Original_qMasterID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Size 0 lets SqlClient size the NVarChar value from the string passed.
            ' DataRowVersion.Original makes the adapter bind the key as it was when the row was
            ' read or last accepted. For example, a row loaded as "M1" and edited to "M2" still
            ' deletes "M1".
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qMasterID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The command text inserts all 29 columns and then, in the same batch, selects the row
            ' back by its new qMasterID. This gives the adapter the values as stored in the
            ' database.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The CR LF pair only separates the two statements of the batch. During an adapter
            ' Update, the SqlCommand's default UpdatedRowSource copies the selected row's values
            ' back into the DataRow, so database-side conversions show up in the data table.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FoBndHoldingWrk] ([qMasterID], [ParcelID], [qFundCode], [FundCurrenc"& _ 
                "y], [qStockCode], [StockName], [StockCurrency], [qAssetClass], [qIssuerCode], [I"& _ 
                "ssuerName], [GroupIssuer], [PurchaseDate], [MaturityDate], [NCD], [qKLSESector],"& _ 
                " [qIntSector], [Industry], [Rating], [Coupon], [Frequency], [UnitFaceValue], [Co"& _ 
                "stFC], [CostSC], [BookValue], [BookValue1Int], [MarketValueFC], [MarketValueSC],"& _ 
                " [PurchaseYTM], [PurchasePrice]) VALUES (@qMasterID, @ParcelID, @qFundCode, @Fun"& _ 
                "dCurrency, @qStockCode, @StockName, @StockCurrency, @qAssetClass, @qIssuerCode, "& _ 
                "@IssuerName, @GroupIssuer, @PurchaseDate, @MaturityDate, @NCD, @qKLSESector, @qI"& _ 
                "ntSector, @Industry, @Rating, @Coupon, @Frequency, @UnitFaceValue, @CostFC, @Cos"& _ 
                "tSC, @BookValue, @BookValue1Int, @MarketValueFC, @MarketValueSC, @PurchaseYTM, @"& _ 
                "PurchasePrice);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qMasterID, ParcelID, qFundCode, F"& _ 
                "undCurrency, qStockCode, StockName, StockCurrency, qAssetClass, qIssuerCode, Iss"& _ 
                "uerName, GroupIssuer, PurchaseDate, MaturityDate, NCD, qKLSESector, qIntSector, "& _ 
                "Industry, Rating, Coupon, Frequency, UnitFaceValue, CostFC, CostSC, BookValue, B"& _ 
                "ookValue1Int, MarketValueFC, MarketValueSC, PurchaseYTM, PurchasePrice FROM FoBn"& _ 
                "dHoldingWrk WHERE (qMasterID = @qMasterID)"
            ' CommandType.Text sends the batch as literal SQL. The @ names are bound from the
            ' Parameters collection, not substituted into the text.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' The 29 parameters are added in column order. Insert sets them by position (0 for
            ' qMasterID through 28 for PurchasePrice), so adding, removing or reordering one here
            ' means renumbering every assignment in Insert. DataRowVersion.Current binds each
            ' row's present values.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' FundCurrency and StockCurrency are sent as fixed-length Char rather than NVarChar.
            ' The database pads or rejects values that do not fit the column's declared length.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCurrency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FundCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCurrency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAssetClass", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAssetClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qIssuerCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIssuerCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' IssuerName and GroupIssuer go as VarChar, a non-Unicode type, unlike the other text
            ' columns, which are NVarChar.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IssuerName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IssuerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GroupIssuer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GroupIssuer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SqlDbType.DateTime only holds years 1753 to 9999. A .NET Date outside that range
            ' fails when the command runs. That includes the value a VB Date gets from Nothing
            ' (year 1).
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaturityDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaturityDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qKLSESector", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qKLSESector", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qIntSector", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIntSector", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Industry", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Industry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Float maps to a .NET Double. Rating, Coupon, PurchaseYTM and PurchasePrice travel as
            ' binary floating point, so decimal fractions such as 0.1 may not round-trip exactly.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rating", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rating", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coupon", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coupon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SmallInt matches the .NET Short used for Frequency, so any value the Insert or
            ' Update signature accepts fits the column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Frequency", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Frequency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Money columns take .NET Decimal values but store a fixed four decimal places within
            ' roughly ±922 trillion. A value with more places is rounded, and one beyond that
            ' range fails when the command runs.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitFaceValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitFaceValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostFC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CostFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostSC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CostSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BookValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BookValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BookValue1Int", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BookValue1Int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarketValueFC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketValueFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarketValueSC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketValueSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseYTM", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchasePrice", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchasePrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update command rewrites every column, qMasterID included, for the row found by
            ' its original key. It then selects that row back by its current key, the same way the
            ' insert does.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Example: a row read as qMasterID "A" and edited to "B". The WHERE clause matches
            ' "A", the SET stores "B", and the trailing SELECT fetches "B". The adapter therefore
            ' refreshes the renamed row, not a missing one.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FoBndHoldingWrk] SET [qMasterID] = @qMasterID, [ParcelID] = @ParcelID, ["& _ 
                "qFundCode] = @qFundCode, [FundCurrency] = @FundCurrency, [qStockCode] = @qStockC"& _ 
                "ode, [StockName] = @StockName, [StockCurrency] = @StockCurrency, [qAssetClass] ="& _ 
                " @qAssetClass, [qIssuerCode] = @qIssuerCode, [IssuerName] = @IssuerName, [GroupI"& _ 
                "ssuer] = @GroupIssuer, [PurchaseDate] = @PurchaseDate, [MaturityDate] = @Maturit"& _ 
                "yDate, [NCD] = @NCD, [qKLSESector] = @qKLSESector, [qIntSector] = @qIntSector, ["& _ 
                "Industry] = @Industry, [Rating] = @Rating, [Coupon] = @Coupon, [Frequency] = @Fr"& _ 
                "equency, [UnitFaceValue] = @UnitFaceValue, [CostFC] = @CostFC, [CostSC] = @CostS"& _ 
                "C, [BookValue] = @BookValue, [BookValue1Int] = @BookValue1Int, [MarketValueFC] ="& _ 
                " @MarketValueFC, [MarketValueSC] = @MarketValueSC, [PurchaseYTM] = @PurchaseYTM,"& _ 
                " [PurchasePrice] = @PurchasePrice WHERE (([qMasterID] = @Original_qMasterID));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT qMasterID, ParcelID, qFundCode, FundCurrency, qStockCode, StockName, StockCur"& _ 
                "rency, qAssetClass, qIssuerCode, IssuerName, GroupIssuer, PurchaseDate, MaturityD"& _ 
                "ate, NCD, qKLSESector, qIntSector, Industry, Rating, Coupon, Frequency, UnitFace"& _ 
                "Value, CostFC, CostSC, BookValue, BookValue1Int, MarketValueFC, MarketValueSC, P"& _ 
                "urchaseYTM, PurchasePrice FROM FoBndHoldingWrk WHERE (qMasterID = @qMasterID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 0 to 28 mirror the insert command's order and bind the row's Current
            ' values. The Update function with 30 arguments writes them by these same positions.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qMasterID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qFundCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCurrency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FundCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qStockCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qStockCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockCurrency", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockCurrency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qAssetClass", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qAssetClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qIssuerCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIssuerCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IssuerName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IssuerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GroupIssuer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GroupIssuer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaturityDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaturityDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qKLSESector", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qKLSESector", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qIntSector", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIntSector", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Industry", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Industry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rating", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rating", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coupon", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coupon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Frequency", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Frequency", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitFaceValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitFaceValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostFC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CostFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostSC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CostSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BookValue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BookValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BookValue1Int", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BookValue1Int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarketValueFC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketValueFC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarketValueSC", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketValueSC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseYTM", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseYTM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchasePrice", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchasePrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Parameter 29 is the only one bound to the Original row version. It is what lets the
            ' key itself change, because the WHERE clause uses the old value while SET uses the
            ' new one.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qMasterID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qMasterID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            ' Only the connection string is set; the connection is not opened here. Fill and the
            ' direct Delete, Insert and Update calls open it when needed.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The string comes from the NEWRISKKNETConnectionString application setting, so every
            ' adapter that builds its own connection points at the database configured there.
            Me._connection.ConnectionString = My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' The bound 0 in VB array syntax is the upper index, so this array has exactly one
            ' slot.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Selecting FoBndHoldingWrk.* returns whatever columns the table has when it runs. By
            ' default, a DataAdapter adds a column missing from the data table rather than
            ' failing, so a new database column appears in the filled table.
            Me._commandCollection(0).CommandText = "SELECT        FoBndHoldingWrk.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FoBndHoldingWrk"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsProBndFo.FoBndHoldingWrkDataTable
            ' The select command is assigned on each call rather than once in InitAdapter. It
            ' therefore always uses slot 0 with its current connection and transaction.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table is created for each call, so the result never includes rows from an
            ' earlier GetData. An empty database table yields an empty but typed table rather than
            ' Nothing.
            Dim dataTable As dsProBndFo.FoBndHoldingWrkDataTable = New dsProBndFo.FoBndHoldingWrkDataTable()
            ' Fill opens the connection if it is closed and closes it again afterwards, but leaves
            ' a caller-opened connection open. The rows it loads are marked Unchanged, so passing
            ' the table straight to Update sends nothing.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsProBndFo.FoBndHoldingWrkDataTable) As Integer
            ' The adapter sends each Added, Modified or Deleted row through the insert, update or
            ' delete command in turn and returns the number of rows it changed. If a row's command
            ' affects zero rows, for example a delete whose qMasterID is already gone, the adapter
            ' throws DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsProBndFo) As Integer
            ' Works on the data set's FoBndHoldingWrk table alone, through the table mapping, so
            ' changes to other tables in the same data set are not sent by this call.
            Return Me.Adapter.Update(dataSet, "FoBndHoldingWrk")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it goes through the same row-array
            ' path as the overload below. The row's RowState still decides which command runs.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Only the rows given are sent; other changed rows in the same table keep their
            ' pending state. An empty array sends nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_qMasterID As String) As Integer
            ' The null check comes before anything touches the connection, so a Nothing key throws
            ' ArgumentNullException without opening or querying the database.
            If (Original_qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qMasterID")
            Else
                ' The value stays on the shared delete command after the call. The next Delete or
                ' adapter Update overwrites it before that command runs again.
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qMasterID,String)
            End If
            ' The state is captured before any Open, so the Finally block below can tell whether
            ' this call or the caller opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag set, so the test masks out the Open bit. For example, Open
            ' combined with Executing still contains Open and skips the call, while Closed (0)
            ' leads to Open being called.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows the DELETE removed: 1 when the key
                ' exists, 0 when it does not. Unlike the adapter's Update, this call raises no
                ' exception when nothing is deleted.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The Finally block runs even when the command throws. It closes only a connection
                ' this call opened, so a connection the caller opened, for example to share a
                ' transaction, stays open across calls.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal qMasterID As String, ByVal ParcelID As String, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal qStockCode As String, ByVal StockName As String, ByVal StockCurrency As String, ByVal qAssetClass As String, ByVal qIssuerCode As String, ByVal IssuerName As String, ByVal GroupIssuer As String, ByVal PurchaseDate As Date, ByVal MaturityDate As Date, ByVal NCD As Date, ByVal qKLSESector As String, ByVal qIntSector As String, ByVal Industry As String, ByVal Rating As Double, ByVal Coupon As Double, ByVal Frequency As Short, ByVal UnitFaceValue As Decimal, ByVal CostFC As Decimal, ByVal CostSC As Decimal, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueFC As Decimal, ByVal MarketValueSC As Decimal, ByVal PurchaseYTM As Double, ByVal PurchasePrice As Double) As Integer
            ' Every String argument is checked in order. The first Nothing throws
            ' ArgumentNullException before the command runs, so no row is written. The parameters
            ' set before the throw stay on the shared command until the next call overwrites them.
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                ' Parameters are addressed by position, which must match the order InitAdapter
                ' added them in: qMasterID is 0, ParcelID 1, and so on up to PurchasePrice at 28.
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qMasterID,String)
            End If
            If (ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParcelID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ParcelID,String)
            End If
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(qFundCode,String)
            End If
            If (FundCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCurrency")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(FundCurrency,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(qStockCode,String)
            End If
            If (StockName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockName")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(StockName,String)
            End If
            If (StockCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCurrency")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(StockCurrency,String)
            End If
            If (qAssetClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAssetClass")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(qAssetClass,String)
            End If
            If (qIssuerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIssuerCode")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(qIssuerCode,String)
            End If
            If (IssuerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IssuerName")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IssuerName,String)
            End If
            If (GroupIssuer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GroupIssuer")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(GroupIssuer,String)
            End If
            ' Date, Double, Short and Decimal are value types, so these arguments need no null
            ' check. As a result, this method can never send DBNull for those columns.
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PurchaseDate,Date)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(MaturityDate,Date)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(NCD,Date)
            If (qKLSESector Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qKLSESector")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(qKLSESector,String)
            End If
            If (qIntSector Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIntSector")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(qIntSector,String)
            End If
            If (Industry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Industry")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Industry,String)
            End If
            ' The CType calls leave each value's type unchanged. The boxed value's .NET type must
            ' suit the parameter's SqlDbType when the command runs.
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Rating,Double)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Coupon,Double)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Frequency,Short)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(UnitFaceValue,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(CostFC,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(CostSC,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(BookValue,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(BookValue1Int,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(MarketValueFC,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(MarketValueSC,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(PurchaseYTM,Double)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(PurchasePrice,Double)
            ' Same connection handling as Delete: the prior state is recorded, the connection is
            ' opened only if its Open bit is clear, and it is closed in Finally only if it started
            ' Closed.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The batch's trailing SELECT returns a result set that ExecuteNonQuery discards.
                ' The count comes from the INSERT, so a successful call returns 1.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' A caller that opened the connection before calling Insert must close it itself.
                ' This call leaves it exactly as it found it.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal qMasterID As String, ByVal ParcelID As String, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal qStockCode As String, ByVal StockName As String, ByVal StockCurrency As String, ByVal qAssetClass As String, ByVal qIssuerCode As String, ByVal IssuerName As String, ByVal GroupIssuer As String, ByVal PurchaseDate As Date, ByVal MaturityDate As Date, ByVal NCD As Date, ByVal qKLSESector As String, ByVal qIntSector As String, ByVal Industry As String, ByVal Rating As Double, ByVal Coupon As Double, ByVal Frequency As Short, ByVal UnitFaceValue As Decimal, ByVal CostFC As Decimal, ByVal CostSC As Decimal, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueFC As Decimal, ByVal MarketValueSC As Decimal, ByVal PurchaseYTM As Double, ByVal PurchasePrice As Double, ByVal Original_qMasterID As String) As Integer
            ' The first 29 arguments fill the SET list by position 0 to 28, with the same null
            ' rules as Insert. The last argument fills position 29, the original key in the WHERE
            ' clause.
            If (qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qMasterID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qMasterID,String)
            End If
            If (ParcelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParcelID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ParcelID,String)
            End If
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(qFundCode,String)
            End If
            If (FundCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FundCurrency,String)
            End If
            If (qStockCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qStockCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(qStockCode,String)
            End If
            If (StockName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockName")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(StockName,String)
            End If
            If (StockCurrency Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StockCurrency")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(StockCurrency,String)
            End If
            If (qAssetClass Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qAssetClass")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(qAssetClass,String)
            End If
            If (qIssuerCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIssuerCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(qIssuerCode,String)
            End If
            If (IssuerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IssuerName")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IssuerName,String)
            End If
            If (GroupIssuer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GroupIssuer")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(GroupIssuer,String)
            End If
            ' Dates again go straight through without a check. A value outside the DateTime range
            ' of 1753 to 9999 fails only when ExecuteNonQuery runs.
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PurchaseDate,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MaturityDate,Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(NCD,Date)
            If (qKLSESector Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qKLSESector")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(qKLSESector,String)
            End If
            If (qIntSector Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIntSector")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(qIntSector,String)
            End If
            If (Industry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Industry")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Industry,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Rating,Double)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Coupon,Double)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Frequency,Short)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(UnitFaceValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CostFC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CostSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(BookValue,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(BookValue1Int,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(MarketValueFC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(MarketValueSC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PurchaseYTM,Double)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PurchasePrice,Double)
            ' The original key is checked last, after all the new values are already on the
            ' command. A Nothing here still stops the call before the database is touched.
            If (Original_qMasterID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qMasterID")
            Else
                ' Passing different values for qMasterID and Original_qMasterID renames the row.
                ' For example, qMasterID "B" with Original_qMasterID "A" moves row "A" to key "B",
                ' and the call returns 0 if no row "A" exists.
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_qMasterID,String)
            End If
            ' Same open-if-needed and close-only-if-it-was-closed handling as Insert and Delete. A
            ' caller's open connection and transaction therefore carry through several direct
            ' calls.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The count comes from the UPDATE statement, since the trailing SELECT result is
                ' discarded. It is 1 when the original key matched and 0 otherwise.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' This overload takes every column except the new qMasterID. It keeps the key unchanged by
        ''' forwarding the original key into both key positions of the full Update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ParcelID As String, ByVal qFundCode As String, ByVal FundCurrency As String, ByVal qStockCode As String, ByVal StockName As String, ByVal StockCurrency As String, ByVal qAssetClass As String, ByVal qIssuerCode As String, ByVal IssuerName As String, ByVal GroupIssuer As String, ByVal PurchaseDate As Date, ByVal MaturityDate As Date, ByVal NCD As Date, ByVal qKLSESector As String, ByVal qIntSector As String, ByVal Industry As String, ByVal Rating As Double, ByVal Coupon As Double, ByVal Frequency As Short, ByVal UnitFaceValue As Decimal, ByVal CostFC As Decimal, ByVal CostSC As Decimal, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueFC As Decimal, ByVal MarketValueSC As Decimal, ByVal PurchaseYTM As Double, ByVal PurchasePrice As Double, ByVal Original_qMasterID As String) As Integer
            ' Original_qMasterID is passed both first, as the new qMasterID, and last, as the
            ' WHERE key. For example, Original_qMasterID "M7" gives SET qMasterID = "M7" WHERE
            ' qMasterID = "M7", so only the other 28 columns change.
            Return Me.Update(Original_qMasterID, ParcelID, qFundCode, FundCurrency, qStockCode, StockName, StockCurrency, qAssetClass, qIssuerCode, IssuerName, GroupIssuer, PurchaseDate, MaturityDate, NCD, qKLSESector, qIntSector, Industry, Rating, Coupon, Frequency, UnitFaceValue, CostFC, CostSC, BookValue, BookValue1Int, MarketValueFC, MarketValueSC, PurchaseYTM, PurchasePrice, Original_qMasterID)
        End Function
    End Class
    
End Namespace
