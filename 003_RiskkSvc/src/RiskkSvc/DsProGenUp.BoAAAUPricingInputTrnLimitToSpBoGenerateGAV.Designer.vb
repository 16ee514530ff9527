Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingInputTrnLimitDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingInputTrnLimitRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAUPricingInputTrnLimitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoDORDAVIOUnitPricingSPTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoDORDAVIOUnitPricingSPTrn As BoDORDAVIOUnitPricingSPTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoDORDAVIOUnitPricingSPTrn = CType(Me.Table,BoDORDAVIOUnitPricingSPTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValDate() As Date
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitPricingSPTrn.ValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitPricingSPTrn.ValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitPricingSPTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitPricingSPTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiMarkPrice() As Double
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitPricingSPTrn.HiMarkPriceColumn),Double)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitPricingSPTrn.HiMarkPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FeeRebate() As Decimal
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitPricingSPTrn.FeeRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitPricingSPTrn.FeeRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitPricingSPTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitPricingSPTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitPricingSPTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitPricingSPTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoDORDAVIOUnitTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoDORDAVIOUnitTrn As BoDORDAVIOUnitTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoDORDAVIOUnitTrn = CType(Me.Table,BoDORDAVIOUnitTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qTranID() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitTrn.qTranIDColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitTrn.qTranIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitTrn.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitTrn.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettDate() As Date
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitTrn.SettDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitTrn.SettDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitTrn.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitTrn.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Capital() As Decimal
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitTrn.CapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitTrn.CapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DivEqualn() As Decimal
            Get
                Return CType(Me(Me.tableBoDORDAVIOUnitTrn.DivEqualnColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoDORDAVIOUnitTrn.DivEqualnColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BoGenerateGAVRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_BoGenerateGAV As sp_BoGenerateGAVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BoGenerateGAV = CType(Me.Table,sp_BoGenerateGAVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EQT_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.EQT_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.EQT_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EQT_ForMVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.EQT_ForMVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_ForMVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.EQT_ForMVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BND_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.BND_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.BND_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BND_ForMVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.BND_ForMVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_ForMVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.BND_ForMVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CIS_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CIS_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIS_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CIS_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CSH_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CSH_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CSH_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEV_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.DEV_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.DEV_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OTH_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.OTH_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTH_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.OTH_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TOT_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.TOT_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOT_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.TOT_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EQT_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.EQT_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.EQT_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EQT_ForVGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.EQT_ForVGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_ForVGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.EQT_ForVGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BND_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.BND_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.BND_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BND_ForVGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.BND_ForVGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_ForVGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.BND_ForVGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LRA_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.LRA_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LRA_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.LRA_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEV_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.DEV_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.DEV_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CIS_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CIS_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIS_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CIS_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CSH_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CSH_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CSH_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_CashC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_CashCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_CashC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_CashCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_CashFX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_CashFXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_CashFX' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_CashFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_TradeDebtor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_TradeDebtorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_TradeDebtor' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_TradeDebtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CF_TradeCreditor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CF_TradeCreditorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF_TradeCreditor' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CF_TradeCreditorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
