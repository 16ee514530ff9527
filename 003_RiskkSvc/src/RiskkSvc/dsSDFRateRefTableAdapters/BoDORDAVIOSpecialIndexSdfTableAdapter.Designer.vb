Option Strict Off
Option Explicit On

Namespace RiskkSvc.dsSDFRateRefTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class BoDORDAVIOSpecialIndexSdfTableAdapter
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
            tableMapping.DataSetTable = "BoDORDAVIOSpecialIndexSdf"
            tableMapping.ColumnMappings.Add("qIndexBenchmark", "qIndexBenchmark")
            tableMapping.ColumnMappings.Add("qIndexType", "qIndexType")
            tableMapping.ColumnMappings.Add("InceptionDate", "InceptionDate")
            tableMapping.ColumnMappings.Add("FinancialYearEnd", "FinancialYearEnd")
            tableMapping.ColumnMappings.Add("BenchmarkPlus", "BenchmarkPlus")
            tableMapping.ColumnMappings.Add("RoundDec", "RoundDec")
            tableMapping.ColumnMappings.Add("SubIndexA", "SubIndexA")
            tableMapping.ColumnMappings.Add("RateA", "RateA")
            tableMapping.ColumnMappings.Add("SubIndexB", "SubIndexB")
            tableMapping.ColumnMappings.Add("RateB", "RateB")
            tableMapping.ColumnMappings.Add("SubIndexC", "SubIndexC")
            tableMapping.ColumnMappings.Add("RateC", "RateC")
            tableMapping.ColumnMappings.Add("KeyInDate", "KeyInDate")
            tableMapping.ColumnMappings.Add("KeyInBy", "KeyInBy")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BoDORDAVIOSpecialIndexSdf] WHERE (([qIndexBenchmark] = @Original_qIndexBe"& _ 
                "nchmark) AND ([qIndexType] = @Original_qIndexType) AND ([InceptionDate] = @Origi"& _ 
                "nal_InceptionDate) AND ([FinancialYearEnd] = @Original_FinancialYearEnd) AND (["& _ 
                "BenchmarkPlus] = @Original_BenchmarkPlus) AND ([RoundDec] = @Original_RoundDec) "& _ 
                "AND ([SubIndexA] = @Original_SubIndexA) AND ([RateA] = @Original_RateA) AND ([Su"& _ 
                "bIndexB] = @Original_SubIndexB) AND ([RateB] = @Original_RateB) AND ([SubIndexC]"& _ 
                " = @Original_SubIndexC) AND ([RateC] = @Original_RateC) AND ([KeyInDate] = @Orig"& _ 
                "inal_KeyInDate) AND ([KeyInBy] = @Original_KeyInBy))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qIndexBenchmark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexBenchmark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qIndexType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InceptionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InceptionDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FinancialYearEnd", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinancialYearEnd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BenchmarkPlus", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BenchmarkPlus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RoundDec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundDec", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubIndexA", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RateA", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubIndexB", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RateB", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubIndexC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RateC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BoDORDAVIOSpecialIndexSdf] ([qIndexBenchmark], [qIndexType], [InceptionDa"& _ 
                "te], [FinancialYearEnd], [BenchmarkPlus], [RoundDec], [SubIndexA], [RateA], [Sub"& _ 
                "IndexB], [RateB], [SubIndexC], [RateC], [KeyInDate], [KeyInBy]) VALUES (@qIndexB"& _ 
                "enchmark, @qIndexType, @InceptionDate, @FinancialYearEnd, @BenchmarkPlus, @Round"& _ 
                "Dec, @SubIndexA, @RateA, @SubIndexB, @RateB, @SubIndexC, @RateC, @KeyInDate, @Ke"& _ 
                "yInBy);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qIndexBenchmark, qIndexType, InceptionDate, FinancialY"& _ 
                "earEnd, BenchmarkPlus, RoundDec, SubIndexA, RateA, SubIndexB, RateB, SubIndexC, "& _ 
                "RateC, KeyInDate, KeyInBy FROM BoDORDAVIOSpecialIndexSdf WHERE (qIndexBenchmark = @qI"& _ 
                "ndexBenchmark)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qIndexBenchmark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexBenchmark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qIndexType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InceptionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InceptionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FinancialYearEnd", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinancialYearEnd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BenchmarkPlus", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BenchmarkPlus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RoundDec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundDec", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubIndexA", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RateA", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubIndexB", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RateB", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubIndexC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RateC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BoDORDAVIOSpecialIndexSdf] SET [qIndexBenchmark] = @qIndexBenchmark, [qIndexTy"& _ 
                "pe] = @qIndexType, [InceptionDate] = @InceptionDate, [FinancialYearEnd] = @Finan"& _ 
                "cialYearEnd, [BenchmarkPlus] = @BenchmarkPlus, [RoundDec] = @RoundDec, [SubIndexA"& _ 
                "] = @SubIndexA, [RateA] = @RateA, [SubIndexB] = @SubIndexB, [RateB] = @RateB, [S"& _ 
                "ubIndexC] = @SubIndexC, [RateC] = @RateC, [KeyInDate] = @KeyInDate, [KeyInBy] = "& _ 
                "@KeyInBy WHERE (([qIndexBenchmark] = @Original_qIndexBenchmark) AND ([qIndexType]"& _ 
                " = @Original_qIndexType) AND ([InceptionDate] = @Original_InceptionDate) AND (["& _ 
                "FinancialYearEnd] = @Original_FinancialYearEnd) AND ([BenchmarkPlus] = @Original_"& _ 
                "BenchmarkPlus) AND ([RoundDec] = @Original_RoundDec) AND ([SubIndexA] = @Origina"& _ 
                "l_SubIndexA) AND ([RateA] = @Original_RateA) AND ([SubIndexB] = @Original_SubInd"& _ 
                "exB) AND ([RateB] = @Original_RateB) AND ([SubIndexC] = @Original_SubIndexC) AND "& _ 
                "([RateC] = @Original_RateC) AND ([KeyInDate] = @Original_KeyInDate) AND ([KeyInB"& _ 
                "y] = @Original_KeyInBy));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT qIndexBenchmark, qIndexType, Incep"& _ 
                "tionDate, FinancialYearEnd, BenchmarkPlus, RoundDec, SubIndexA, RateA, SubIndexB"& _ 
                ", RateB, SubIndexC, RateC, KeyInDate, KeyInBy FROM BoDORDAVIOSpecialIndexSdf WHERE (q"& _ 
                "IndexBenchmark = @qIndexBenchmark)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qIndexBenchmark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexBenchmark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qIndexType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InceptionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InceptionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FinancialYearEnd", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinancialYearEnd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BenchmarkPlus", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BenchmarkPlus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RoundDec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundDec", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubIndexA", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RateA", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubIndexB", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RateB", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubIndexC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RateC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qIndexBenchmark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexBenchmark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qIndexType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InceptionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InceptionDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FinancialYearEnd", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinancialYearEnd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BenchmarkPlus", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BenchmarkPlus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RoundDec", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundDec", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubIndexA", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RateA", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubIndexB", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RateB", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubIndexC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubIndexC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RateC", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RateC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyInBy", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyInBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM BoDORDAVIOSpecialIndexSdf"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM BoDORDAVIOSpecialIndexSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (qIndexBenchmark = @Benchmark)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Benchmark", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexBenchmark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT BenchmarkPlus, FinancialYearEnd, InceptionDate, KeyInBy, KeyInDate, RateA, Rat"& _ 
                "eB, RateC, RoundDec, SubIndexA, SubIndexB, SubIndexC, qIndexBenchmark, qIndexType"& _ 
                " FROM BoDORDAVIOSpecialIndexSdf WHERE (qIndexBenchmark = @Benchmark)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Benchmark", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "qIndexBenchmark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable = New dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByBenchmark(ByVal Benchmark As String) As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Benchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Benchmark")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Benchmark,String)
            End If
            Dim dataTable As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable = New dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsSDFRateRef) As Integer
            Return Me.Adapter.Update(dataSet, "BoDORDAVIOSpecialIndexSdf")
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
        Public Overloads Overridable Function Delete(ByVal Original_qIndexBenchmark As String, ByVal Original_qIndexType As String, ByVal Original_InceptionDate As Date, ByVal Original_FinancialYearEnd As Date, ByVal Original_BenchmarkPlus As Double, ByVal Original_RoundDec As Integer, ByVal Original_SubIndexA As String, ByVal Original_RateA As Double, ByVal Original_SubIndexB As String, ByVal Original_RateB As Double, ByVal Original_SubIndexC As String, ByVal Original_RateC As Double, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            If (Original_qIndexBenchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIndexBenchmark")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qIndexBenchmark,String)
            End If
            If (Original_qIndexType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIndexType")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_qIndexType,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_InceptionDate,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_FinancialYearEnd,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_BenchmarkPlus,Double)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_RoundDec,Integer)
            If (Original_SubIndexA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubIndexA")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_SubIndexA,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_RateA,Double)
            If (Original_SubIndexB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubIndexB")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SubIndexB,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_RateB,Double)
            If (Original_SubIndexC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubIndexC")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_SubIndexC,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_RateC,Double)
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
        Public Overloads Overridable Function Insert(ByVal qIndexBenchmark As String, ByVal qIndexType As String, ByVal InceptionDate As Date, ByVal FinancialYearEnd As Date, ByVal BenchmarkPlus As Double, ByVal RoundDec As Integer, ByVal SubIndexA As String, ByVal RateA As Double, ByVal SubIndexB As String, ByVal RateB As Double, ByVal SubIndexC As String, ByVal RateC As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As Integer
            If (qIndexBenchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIndexBenchmark")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qIndexBenchmark,String)
            End If
            If (qIndexType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIndexType")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(qIndexType,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(InceptionDate,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(FinancialYearEnd,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(BenchmarkPlus,Double)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(RoundDec,Integer)
            If (SubIndexA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SubIndexA")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SubIndexA,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(RateA,Double)
            If (SubIndexB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SubIndexB")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SubIndexB,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(RateB,Double)
            If (SubIndexC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SubIndexC")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SubIndexC,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(RateC,Double)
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
        Public Overloads Overridable Function Update(ByVal qIndexBenchmark As String, ByVal qIndexType As String, ByVal InceptionDate As Date, ByVal FinancialYearEnd As Date, ByVal BenchmarkPlus As Double, ByVal RoundDec As Integer, ByVal SubIndexA As String, ByVal RateA As Double, ByVal SubIndexB As String, ByVal RateB As Double, ByVal SubIndexC As String, ByVal RateC As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_qIndexBenchmark As String, ByVal Original_qIndexType As String, ByVal Original_InceptionDate As Date, ByVal Original_FinancialYearEnd As Date, ByVal Original_BenchmarkPlus As Double, ByVal Original_RoundDec As Integer, ByVal Original_SubIndexA As String, ByVal Original_RateA As Double, ByVal Original_SubIndexB As String, ByVal Original_RateB As Double, ByVal Original_SubIndexC As String, ByVal Original_RateC As Double, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            If (qIndexBenchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIndexBenchmark")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qIndexBenchmark,String)
            End If
            If (qIndexType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qIndexType")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(qIndexType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(InceptionDate,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FinancialYearEnd,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BenchmarkPlus,Double)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(RoundDec,Integer)
            If (SubIndexA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SubIndexA")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SubIndexA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(RateA,Double)
            If (SubIndexB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SubIndexB")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SubIndexB,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(RateB,Double)
            If (SubIndexC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SubIndexC")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SubIndexC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(RateC,Double)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(KeyInDate,Date)
            If (KeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(KeyInBy,String)
            End If
            If (Original_qIndexBenchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIndexBenchmark")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_qIndexBenchmark,String)
            End If
            If (Original_qIndexType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qIndexType")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_qIndexType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_InceptionDate,Date)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_FinancialYearEnd,Date)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_BenchmarkPlus,Double)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_RoundDec,Integer)
            If (Original_SubIndexA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubIndexA")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_SubIndexA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_RateA,Double)
            If (Original_SubIndexB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubIndexB")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_SubIndexB,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_RateB,Double)
            If (Original_SubIndexC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SubIndexC")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_SubIndexC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_RateC,Double)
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
        Public Overloads Overridable Function Update(ByVal qIndexType As String, ByVal InceptionDate As Date, ByVal FinancialYearEnd As Date, ByVal BenchmarkPlus As Double, ByVal RoundDec As Integer, ByVal SubIndexA As String, ByVal RateA As Double, ByVal SubIndexB As String, ByVal RateB As Double, ByVal SubIndexC As String, ByVal RateC As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Original_qIndexBenchmark As String, ByVal Original_qIndexType As String, ByVal Original_InceptionDate As Date, ByVal Original_FinancialYearEnd As Date, ByVal Original_BenchmarkPlus As Double, ByVal Original_RoundDec As Integer, ByVal Original_SubIndexA As String, ByVal Original_RateA As Double, ByVal Original_SubIndexB As String, ByVal Original_RateB As Double, ByVal Original_SubIndexC As String, ByVal Original_RateC As Double, ByVal Original_KeyInDate As Date, ByVal Original_KeyInBy As String) As Integer
            Return Me.Update(Original_qIndexBenchmark, qIndexType, InceptionDate, FinancialYearEnd, BenchmarkPlus, RoundDec, SubIndexA, _
                    RateA, SubIndexB, RateB, SubIndexC, RateC, KeyInDate, _
                    KeyInBy, Original_qIndexBenchmark, Original_qIndexType, Original_InceptionDate, Original_FinancialYearEnd, Original_BenchmarkPlus, _
                    Original_RoundDec, Original_SubIndexA, Original_RateA, Original_SubIndexB, Original_RateB, Original_SubIndexC, _
                    Original_RateC, Original_KeyInDate, Original_KeyInBy)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteDataByBenchmark(ByVal Benchmark As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Benchmark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Benchmark")
            Else
                command.Parameters(0).Value = CType(Benchmark,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
