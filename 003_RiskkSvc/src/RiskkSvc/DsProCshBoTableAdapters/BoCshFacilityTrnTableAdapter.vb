' Reads and writes rows of the BoCshFacilityTrn SQL Server table through the typed
' BoCshFacilityTrnDataTable from DsProCshBo. The connection, the adapter and an array of two
' select commands are each built on first use, and every command they hold shares that one
' connection. GetData and GetFacilityByqFacilityID each put one of the two select commands into
' the adapter and fill a new table. The Update overloads send added, changed and deleted rows back
' through the adapter's insert, update and delete commands. To use a transaction, a caller sets
' Connection first and then Transaction, because the Transaction setter only copies the
' transaction onto the commands.
Option Strict Off

Imports System.Data
Imports System.Data.SqlClient
Imports RiskkSvc.DsProCshBo
Imports RiskkSvc.DsProCshBoTableAdapters

Namespace RiskkSvc.DsProCshBoTableAdapters

    ''' <summary>
    ''' Component attributes let designers and data-binding controls find this class and its query
    ''' methods, with GetData marked as the default select method; all data access goes through the
    ''' lazily built members below.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code"),
     System.ComponentModel.ToolboxItem(True),
     System.ComponentModel.DataObject(True),
     System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),
     System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
    Public Class BoCshFacilityTrnTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Created by InitAdapter the first time Adapter is read. It holds the table mapping and
        ''' the insert, update and delete commands, while each query method replaces its select
        ''' command.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter
        ''' <summary>
        ''' Stays Nothing until Connection is first read or assigned; every command this class
        ''' creates uses this same connection.
        ''' </summary>
        Private _connection As SqlConnection
        ''' <summary>
        ''' Holds the last value given to the Transaction setter, or Nothing; here it is only stored
        ''' and copied onto commands, never begun, committed or rolled back.
        ''' </summary>
        Private _transaction As SqlTransaction
        ''' <summary>
        ''' Slot 0 selects the whole table and slot 1 filters by qFacilityID; InitCommandCollection
        ''' builds both.
        ''' </summary>
        Private _commandCollection() As SqlCommand
        Private _clearBeforeFill As Boolean

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Sub New()
            MyBase.New()
            ' Only the flag is set here; the connection, the adapter and the commands stay Nothing
            ' until some member first reads them.
            Me.ClearBeforeFill = True
        End Sub

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Friend ReadOnly Property Adapter() As SqlDataAdapter
            Get
                ' The first access from anywhere, including the Connection and Transaction
                ' setters, builds the adapter together with its three write commands.
                If Me._adapter Is Nothing Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Friend Property Connection() As SqlConnection
            Get
                ' The connection string is read from settings only at this point, so a Connection
                ' assigned earlier is kept and the settings value is never loaded.
                If Me._connection Is Nothing Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                ' The field is stored before Adapter and CommandCollection are touched. Reading
                ' them may build them for the first time, and their Init methods copy
                ' Me.Connection, so the new commands already get this value and the code below
                ' just assigns it again.
                Me._connection = value
                If Me.Adapter.InsertCommand IsNot Nothing Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If Me.Adapter.DeleteCommand IsNot Nothing Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If Me.Adapter.UpdateCommand IsNot Nothing Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' This covers both select commands, so a later GetData or GetFacilityByqFacilityID
                ' runs on the same connection as Update.
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    If Me.CommandCollection(i) IsNot Nothing Then
                        Me.CommandCollection(i).Connection = value
                    End If
                Next
            End Set
        End Property

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Friend Property Transaction() As SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As SqlTransaction)
                Me._transaction = value
                ' Every command in the collection gets the transaction, including whichever one is
                ' currently the adapter's select command. A SqlCommand fails on execution if its
                ' transaction belongs to another connection, so Connection must already be the
                ' transaction's connection.
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    Me.CommandCollection(i).Transaction = Me._transaction
                Next
                ' Reading Adapter builds it when needed, so the three write commands, which
                ' InitAdapter creates together, are all enlisted by these steps.
                If Me.Adapter IsNot Nothing AndAlso Me.Adapter.DeleteCommand IsNot Nothing Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If Me.Adapter IsNot Nothing AndAlso Me.Adapter.InsertCommand IsNot Nothing Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If Me.Adapter IsNot Nothing AndAlso Me.Adapter.UpdateCommand IsNot Nothing Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                ' Built once; the same array and its two commands are then reused by every query
                ' call.
                If Me._commandCollection Is Nothing Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Private Sub InitAdapter()
            ' Called once, from the Adapter getter. Each write command below reads Me.Connection,
            ' which builds the connection first if it is still Nothing.
            Me._adapter = New SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' SqlDataAdapter names the first result set "Table". This mapping sends it into the
            ' typed BoCshFacilityTrn table, and each of the ten columns maps to the same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "BoCshFacilityTrn"
            tableMapping.ColumnMappings.Add("qFacilityID", "qFacilityID")
            tableMapping.ColumnMappings.Add("FaceValue", "FaceValue")
            tableMapping.ColumnMappings.Add("HairCut", "HairCut")
            tableMapping.ColumnMappings.Add("MaturityDate", "MaturityDate")
            tableMapping.ColumnMappings.Add("ReversalDate", "ReversalDate")
            tableMapping.ColumnMappings.Add("ReversalFlag", "ReversalFlag")
            tableMapping.ColumnMappings.Add("TotalCollateralValue", "TotalCollateralValue")
            tableMapping.ColumnMappings.Add("TotalNetMarginValue", "TotalNetMarginValue")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency: the row is deleted only if all ten columns still hold the
            ' values first loaded. If another writer changed any of them, zero rows are affected,
            ' and the adapter raises DBConcurrencyException instead of reporting success.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BoCshFacilityTrn] WHERE (([qFacilityID] = @Original_qFacilityID) AND ([FaceValue] = @Original_FaceValue) AND ([HairCut] = @Original_HairCut) AND ([MaturityDate] = @Original_MaturityDate) AND ([ReversalDate] = @Original_ReversalDate) AND ([ReversalFlag] = @Original_ReversalFlag) AND ([TotalCollateralValue] = @Original_TotalCollateralValue) AND ([TotalNetMarginValue] = @Original_TotalNetMarginValue) AND ([KeyInDate] = @Original_KeyInDate) AND ([KeyInBy] = @Original_KeyInBy))"
            Me._adapter.DeleteCommand.CommandType = CommandType.Text
            ' Each parameter takes its value from the Original version of the named source column
            ' in the DataRow. A size of 0 lets the provider size the value from the data itself.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_qFacilityID", SqlDbType.NVarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "qFacilityID", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_FaceValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FaceValue", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_HairCut", SqlDbType.Float, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "HairCut", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_MaturityDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MaturityDate", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_ReversalDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReversalDate", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_ReversalFlag", SqlDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReversalFlag", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_TotalCollateralValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TotalCollateralValue", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_TotalNetMarginValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TotalNetMarginValue", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_KeyInDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "KeyInDate", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_KeyInBy", SqlDbType.NVarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "KeyInBy", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The trailing SELECT reads the inserted row back by qFacilityID. Because the
            ' command's UpdatedRowSource is left at its default, the first returned record is
            ' copied into the DataRow, so the row shows what the database stored.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BoCshFacilityTrn] ([qFacilityID], [FaceValue], [HairCut], [MaturityDate], [ReversalDate], [ReversalFlag], [TotalCollateralValue], [TotalNetMarginValue], [KeyInDate], [KeyInBy]) VALUES (@qFacilityID, @FaceValue, @HairCut, @MaturityDate, @ReversalDate, @ReversalFlag, @TotalCollateralValue, @TotalNetMarginValue, @KeyInDate, @KeyInBy);" & vbCrLf & "SELECT qFacilityID, FaceValue, HairCut, MaturityDate, ReversalDate, ReversalFlag, TotalCollateralValue, TotalNetMarginValue, KeyInDate, KeyInBy FROM BoCshFacilityTrn WHERE (qFacilityID = @qFacilityID)"
            Me._adapter.InsertCommand.CommandType = CommandType.Text
            ' Insert values come from the Current version of each column, the values the row holds
            ' now.
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@qFacilityID", SqlDbType.NVarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "qFacilityID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@FaceValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FaceValue", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@HairCut", SqlDbType.Float, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "HairCut", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@MaturityDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MaturityDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@ReversalDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReversalDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@ReversalFlag", SqlDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReversalFlag", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@TotalCollateralValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TotalCollateralValue", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@TotalNetMarginValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TotalNetMarginValue", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@KeyInDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "KeyInDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@KeyInBy", SqlDbType.NVarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "KeyInBy", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Example: a row loaded with FaceValue 100 and changed to 150 sends @FaceValue = 150
            ' and @Original_FaceValue = 100. If the database still holds 100 and the other nine
            ' columns match, one row is updated and then read back. If someone has meanwhile set
            ' it to 120, the WHERE matches nothing and DBConcurrencyException follows.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BoCshFacilityTrn] SET [qFacilityID] = @qFacilityID, [FaceValue] = @FaceValue, [HairCut] = @HairCut, [MaturityDate] = @MaturityDate, [ReversalDate] = @ReversalDate, [ReversalFlag] = @ReversalFlag, [TotalCollateralValue] = @TotalCollateralValue, [TotalNetMarginValue] = @TotalNetMarginValue, [KeyInDate] = @KeyInDate, [KeyInBy] = @KeyInBy WHERE (([qFacilityID] = @Original_qFacilityID) AND ([FaceValue] = @Original_FaceValue) AND ([HairCut] = @Original_HairCut) AND ([MaturityDate] = @Original_MaturityDate) AND ([ReversalDate] = @Original_ReversalDate) AND ([ReversalFlag] = @Original_ReversalFlag) AND ([TotalCollateralValue] = @Original_TotalCollateralValue) AND ([TotalNetMarginValue] = @Original_TotalNetMarginValue) AND ([KeyInDate] = @Original_KeyInDate) AND ([KeyInBy] = @Original_KeyInBy));" & vbCrLf & "SELECT qFacilityID, FaceValue, HairCut, MaturityDate, ReversalDate, ReversalFlag, TotalCollateralValue, TotalNetMarginValue, KeyInDate, KeyInBy FROM BoCshFacilityTrn WHERE (qFacilityID = @qFacilityID)"
            Me._adapter.UpdateCommand.CommandType = CommandType.Text
            ' The first ten parameters give the Current values for the SET clause; the ten after
            ' them give Original values for the WHERE clause, in the same column order.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@qFacilityID", SqlDbType.NVarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "qFacilityID", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@FaceValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FaceValue", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@HairCut", SqlDbType.Float, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "HairCut", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@MaturityDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MaturityDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@ReversalDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReversalDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@ReversalFlag", SqlDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReversalFlag", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@TotalCollateralValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TotalCollateralValue", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@TotalNetMarginValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TotalNetMarginValue", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@KeyInDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "KeyInDate", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@KeyInBy", SqlDbType.NVarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "KeyInBy", DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Keeping old and new values apart lets the key change: the WHERE finds the row by its
            ' old qFacilityID, while SET and the SELECT that reads the row back use the new one.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_qFacilityID", SqlDbType.NVarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "qFacilityID", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_FaceValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FaceValue", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_HairCut", SqlDbType.Float, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "HairCut", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_MaturityDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MaturityDate", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_ReversalDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReversalDate", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_ReversalFlag", SqlDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReversalFlag", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_TotalCollateralValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TotalCollateralValue", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_TotalNetMarginValue", SqlDbType.Money, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TotalNetMarginValue", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_KeyInDate", SqlDbType.DateTime, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "KeyInDate", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_KeyInBy", SqlDbType.NVarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "KeyInBy", DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Private Sub InitConnection()
            Me._connection = New SqlConnection()
            ' The connection string comes from the NEWRISKKNETConnectionString application
            ' setting; the connection is only created here, not opened.
            Me._connection.ConnectionString = My.MySettings.Default.NEWRISKKNETConnectionString
        End Sub

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Private Sub InitCommandCollection()
            ' In VB, New SqlCommand(1) gives an upper bound of 1, which makes two slots, indexes 0
            ' and 1.
            Me._commandCollection = New SqlCommand(1) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select * From BoCshFacilityTrn"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "Select * From BoCshFacilityTrn Where qFacilityID = @qFacilityID"
            Me._commandCollection(1).CommandType = CommandType.Text
            ' The parameter is NVarChar with size 26; GetFacilityByqFacilityID sets its value
            ' before each fill.
            Me._commandCollection(1).Parameters.Add(New SqlParameter("@qFacilityID", SqlDbType.NVarChar, 26, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "qFacilityID", DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, True)>
        Public Overridable Function GetData() As DsProCshBo.BoCshFacilityTrnDataTable
            ' Setting SelectCommand changes state on the shared adapter, so any later Fill that
            ' does not set it again reuses whichever query ran last.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProCshBo.BoCshFacilityTrnDataTable = New DsProCshBo.BoCshFacilityTrnDataTable()
            ' Fill opens the connection if it is closed and closes it again afterwards; a
            ' connection that was already open stays open.
            Me.Adapter.Fill(dataTable)
            ' If the table holds no rows, the result is an empty table, never Nothing.
            Return dataTable
        End Function

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)>
        Public Overridable Function GetFacilityByqFacilityID(ByVal qFacilityID As String) As DsProCshBo.BoCshFacilityTrnDataTable
            ' The select command is put in place before the null check, so if the argument is
            ' Nothing, this query is still installed on the adapter when the exception is thrown.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If qFacilityID Is Nothing Then
                Throw New ArgumentNullException("qFacilityID")
            End If
            ' Parameters(0) is the only parameter, @qFacilityID. Its value stays on the shared
            ' command until the next call replaces it.
            Me.Adapter.SelectCommand.Parameters(0).Value = qFacilityID
            Dim dataTable As DsProCshBo.BoCshFacilityTrnDataTable = New DsProCshBo.BoCshFacilityTrnDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataTable As DsProCshBo.BoCshFacilityTrnDataTable) As Integer
            ' The adapter runs InsertCommand for Added rows, UpdateCommand for Modified rows and
            ' DeleteCommand for Deleted rows, and accepts the changes on each row that succeeds.
            ' Unchanged rows send nothing. The result counts affected rows; for example, two edits
            ' and one delete return 3 on success.
            Return Me.Adapter.Update(dataTable)
        End Function

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataSet As DsProCshBo) As Integer
            ' Only the dataset table named BoCshFacilityTrn is written, through the same commands
            ' and counting as the table overload.
            Return Me.Adapter.Update(dataSet, "BoCshFacilityTrn")
        End Function

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataRow As DataRow) As Integer
            ' The single row is placed in a one-element array so it goes through the adapter's
            ' array overload; a Modified row that matches returns 1.
            Return Me.Adapter.Update(New DataRow() {dataRow})
        End Function

        <DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataRows() As DataRow) As Integer
            ' Each row is sent by its RowState, as in the table overload. An empty array sends
            ' nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

End Namespace
