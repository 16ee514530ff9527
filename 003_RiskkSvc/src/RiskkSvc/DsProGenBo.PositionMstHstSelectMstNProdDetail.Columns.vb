' Defines a typed DataTable whose rows hold position values together with security columns and the
' DEV_, BND_, EQT_ and CSH_ detail groups, 116 columns in one flat record. InitVars binds each
' cached DataColumn field to the column of the same name, and Clone calls it again so that a
' copy's fields point at the copy's own columns. CreateInstance is what lets the base copy logic
' produce this class rather than a plain DataTable. The Add method builds a row from a positional
' value array, so its parameter order and the table's column order must agree. GetTypedTableSchema
' serves XML serialization: it describes the table as an inline schema followed by a diffgram, and
' adds the dataset's schema to the caller's schema set unless a matching one is already there.
' Option Strict Off allows implicit narrowing conversions and late binding anywhere in the file.
Option Strict Off
Option Explicit On

Namespace RiskkSvc
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable
            Inherits TypedTableBase(Of pBoDORDAVIOPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Each field caches one DataColumn so typed accessors skip a name lookup. There are
            ''' 116, declared in the same order as the parameters of the Add method and the entries
            ''' of its value array. All are Nothing until InitVars runs.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' HistoryDate, like PurchaseDate, MarketValueDate and MaturityDate below, is a Date
            ''' parameter of the Add method, not a nullable one, so that overload cannot put DBNull
            ''' into these columns.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            ''' <summary>
            ''' ExchgRate is passed to the Add method as a Double, while the money amounts around it
            ''' are Decimal. Code that reads the columns back must expect the two numeric types.
            ''' </summary>
            Private columnExchgRate As DataColumn
            
            ''' <summary>
            ''' In the Add method each of the Decimal amounts UnrealisedGainsStock,
            ''' UnrealisedGainsExchg, AccruedInterest, AmortAccreation and Diminution is followed by
            ''' a DR and a CR column, and all of those are String, not numbers.
            ''' </summary>
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            ''' <summary>
            ''' qRank is passed as a Double, as is BND_qRank in the bond group. The two are separate
            ''' columns with separate values.
            ''' </summary>
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            ''' <summary>
            ''' iDelta is passed as a Short, while iMultiEvtFlag just above is passed as an Integer.
            ''' </summary>
            Private columniDelta As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' A DataColumnCollection rejects duplicate names, compared case-insensitively. So
            ''' security-side columns that repeat a position-side name (qStockCode, qProductType,
            ''' qIntSector, KeyInDate, KeyInBy) carry the Sec_ prefix. Renaming either side must
            ''' keep the two names distinct.
            ''' </summary>
            Private columnSec_qStockCode As DataColumn
            
            Private columnqEqtLink As DataColumn
            
            Private columnqBndLink As DataColumn
            
            Private columnqCshLink As DataColumn
            
            Private columnqDerLink As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnSec_qProductType As DataColumn
            
            Private columnIssuedSize As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnSec_qIntSector As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCountryID As DataColumn
            
            ''' <summary>
            ''' Inactive, ListedFlag and IslamicFlag are passed as Short values, whereas
            ''' BND_SpecialValuation in the bond group is passed as a Boolean. Flag checks must
            ''' compare against the matching type.
            ''' </summary>
            Private columnInactive As DataColumn
            
            Private columnStockCycle As DataColumn
            
            Private columnLowCostMV As DataColumn
            
            Private columnListedFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            Private columnSec_KeyInDate As DataColumn
            
            Private columnSec_KeyInBy As DataColumn
            
            ''' <summary>
            ''' The DEV_, BND_, EQT_ and CSH_ groups also keep names apart, for example
            ''' BND_MaturityDate and BND_LCD against MaturityDate and LCD above. All groups live in
            ''' the one flat table, so a row holds every group whatever its product type.
            ''' </summary>
            Private columnDEV_qDerType As DataColumn
            
            Private columnDEV_CPCode As DataColumn
            
            Private columnDEV_Exchange As DataColumn
            
            Private columnDEV_MaturityDate As DataColumn
            
            Private columnDEV_DerTypeDescription As DataColumn
            
            Private columnBND_qRank As DataColumn
            
            Private columnBND_SingleIssue As DataColumn
            
            Private columnBND_Frequency As DataColumn
            
            Private columnBND_Coupon As DataColumn
            
            Private columnBND_MaturityDate As DataColumn
            
            Private columnBND_ExcelBasis As DataColumn
            
            Private columnBND_HolBasis As DataColumn
            
            Private columnBND_Spread As DataColumn
            
            Private columnBND_LCDAdj As DataColumn
            
            Private columnBND_NCDAdj As DataColumn
            
            Private columnBND_LCD As DataColumn
            
            Private columnBND_NCD As DataColumn
            
            Private columnBND_MaturityDate4NCD As DataColumn
            
            Private columnBND_qBondType As DataColumn
            
            ''' <summary>
            ''' BND_SpecialValuation is the only parameter of the Add method typed Boolean.
            ''' </summary>
            Private columnBND_SpecialValuation As DataColumn
            
            Private columnBND_CreditScore As DataColumn
            
            Private columnBND_Term As DataColumn
            
            Private columnBND_SecuredFlag As DataColumn
            
            Private columnEQT_PaidUpCapital As DataColumn
            
            Private columnEQT_UnitTrust As DataColumn
            
            Private columnCSH_qCPCode As DataColumn
            
            Private columnCSH_qCshType As DataColumn
            
            Private columnCSH_ForeignBnk As DataColumn
            
            Private columnCSH_Basis As DataColumn
            
            ''' <summary>
            ''' Every parameter is a value type or a String, and each goes into one slot of the
            ''' value array below, in the order it is declared here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpBoDORDAVIOPositionMstHstSelectMstNProdDetailRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Sec_qStockCode As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal Sec_qProductType As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal Sec_qIntSector As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal Sec_KeyInDate As Date, ByVal Sec_KeyInBy As String, ByVal DEV_qDerType As String, ByVal DEV_CPCode As String, ByVal DEV_Exchange As String, ByVal DEV_MaturityDate As Date, ByVal DEV_DerTypeDescription As String, ByVal BND_qRank As Double, ByVal BND_SingleIssue As String, ByVal BND_Frequency As Short, ByVal BND_Coupon As Double, ByVal BND_MaturityDate As Date, ByVal BND_ExcelBasis As Short, ByVal BND_HolBasis As Short, ByVal BND_Spread As Double, ByVal BND_LCDAdj As Short, ByVal BND_NCDAdj As Short, ByVal BND_LCD As Date, ByVal BND_NCD As Date, ByVal BND_MaturityDate4NCD As Date, ByVal BND_qBondType As String, ByVal BND_SpecialValuation As Boolean, ByVal BND_CreditScore As Double, ByVal BND_Term As Short, ByVal BND_SecuredFlag As Short, ByVal EQT_PaidUpCapital As Double, ByVal EQT_UnitTrust As String, ByVal CSH_qCPCode As String, ByVal CSH_qCshType As String, ByVal CSH_ForeignBnk As Short, ByVal CSH_Basis As Integer) As pBoDORDAVIOPositionMstHstSelectMstNProdDetailRow
                
                ' NewRow gives a row that already has this table's columns and defaults but is not
                ' yet in Rows. The CType cast fails with InvalidCastException if NewRow ever
                ' yields a row of another class.
                Dim rowpBoDORDAVIOPositionMstHstSelectMstNProdDetailRow As pBoDORDAVIOPositionMstHstSelectMstNProdDetailRow = CType(Me.NewRow,pBoDORDAVIOPositionMstHstSelectMstNProdDetailRow)
                
                ' ItemArray assigns by position, not by name. Index 0 goes to the table's first
                ' column, index 21 (ExchgRate) to the twenty-second, and index 115 (CSH_Basis) to
                ' the last. Adding, removing or reordering a column without matching this list
                ' writes values into the wrong columns. A longer array throws ArgumentException. A
                ' shorter one leaves the trailing columns at their defaults.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Sec_qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Sec_qProductType, IssuedSize, qIssuerCode, qKLSESector, Sec_qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Sec_KeyInDate, Sec_KeyInBy, DEV_qDerType, DEV_CPCode, DEV_Exchange, DEV_MaturityDate, DEV_DerTypeDescription, BND_qRank, BND_SingleIssue, BND_Frequency, BND_Coupon, BND_MaturityDate, BND_ExcelBasis, BND_HolBasis, BND_Spread, BND_LCDAdj, BND_NCDAdj, BND_LCD, BND_NCD, BND_MaturityDate4NCD, BND_qBondType, BND_SpecialValuation, BND_CreditScore, BND_Term, BND_SecuredFlag, EQT_PaidUpCapital, EQT_UnitTrust, CSH_qCPCode, CSH_qCshType, CSH_ForeignBnk, CSH_Basis}
                ' Each value is converted to its column's type, and a mismatch throws
                ' ArgumentException. If that happens the row is never added and the table is
                ' unchanged.
                rowpBoDORDAVIOPositionMstHstSelectMstNProdDetailRow.ItemArray = columnValuesArray
                ' Adding is the step that attaches the row and sets its RowState to Added. Any
                ' unique or AllowDBNull constraint on the table is checked here, and the table
                ' raises RowChanging and RowChanged. If a constraint fails the call throws and the
                ' row stays detached.
                Me.Rows.Add(rowpBoDORDAVIOPositionMstHstSelectMstNProdDetailRow)
                ' The returned object is the same instance now held in Rows. Edits through it
                ' change the table's data directly.
                Return rowpBoDORDAVIOPositionMstHstSelectMstNProdDetailRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows. It gets its new table from
                ' CreateInstance, so the cast to this class holds.
                Dim cln As pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable = CType(MyBase.Clone,pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable)
                ' The copy's cached column fields must refer to the copy's own DataColumn objects.
                ' Without this call they would not be bound to the copy's columns, and typed
                ' accessors on the copy would fail or touch the wrong table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy call this to construct the copy. Returning this class
                ' rather than a plain DataTable is what keeps the copy typed and the cast in Clone
                ' valid.
                Return New pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable()
            End Function
            
            ''' <summary>
            ''' Friend limits callers to this assembly. The fields are only usable after this has
            ''' run against a table whose columns already exist. The order of the assignments here
            ''' does not matter, because each one is a separate lookup by name, unlike the
            ''' positional array in the Add method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing when no column matches, and it falls back to a
                ' case-insensitive match. A column renamed in the schema but not here leaves its
                ' field Nothing without any error. The failure then appears later as a
                ' NullReferenceException in whatever uses that field.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                ' ExchgRate is bound to its own field like the rest. The lookup does not check the
                ' column's data type, so a type change in the schema passes here unnoticed.
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnValGains = MyBase.Columns("ValGains")
                Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
                Me.columnRatio = MyBase.Columns("Ratio")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
                Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
                Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnDRDiminution = MyBase.Columns("DRDiminution")
                Me.columnCRDiminution = MyBase.Columns("CRDiminution")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                ' LCD and NCD here are position-level dates. BND_LCD and BND_NCD further down are
                ' separate columns with their own values, and the two pairs are not kept in step
                ' by this class.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' These security-side columns are looked up by their prefixed names. A name
                ' written without the Sec_ prefix would resolve to the position-side column
                ' instead.
                Me.columnSec_qStockCode = MyBase.Columns("Sec_qStockCode")
                ' The four link columns qEqtLink, qBndLink, qCshLink and qDerLink are bound one
                ' after another. They appear in that same order in the Add method's value array,
                ' positions 64 to 67.
                Me.columnqEqtLink = MyBase.Columns("qEqtLink")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                Me.columnqCshLink = MyBase.Columns("qCshLink")
                Me.columnqDerLink = MyBase.Columns("qDerLink")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                ' Description is used here only as a column name looked up in Columns, so it does
                ' not conflict with any member of the table class.
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnSec_qProductType = MyBase.Columns("Sec_qProductType")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnSec_qIntSector = MyBase.Columns("Sec_qIntSector")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnSec_KeyInDate = MyBase.Columns("Sec_KeyInDate")
                Me.columnSec_KeyInBy = MyBase.Columns("Sec_KeyInBy")
                ' From here on the prefixed groups begin. The DEV_ columns sit at positions 87 to
                ' 91 of the Add method's value array.
                Me.columnDEV_qDerType = MyBase.Columns("DEV_qDerType")
                Me.columnDEV_CPCode = MyBase.Columns("DEV_CPCode")
                Me.columnDEV_Exchange = MyBase.Columns("DEV_Exchange")
                Me.columnDEV_MaturityDate = MyBase.Columns("DEV_MaturityDate")
                Me.columnDEV_DerTypeDescription = MyBase.Columns("DEV_DerTypeDescription")
                ' BND_qRank is a separate column from qRank above, even though both take a Double
                ' in the Add method.
                Me.columnBND_qRank = MyBase.Columns("BND_qRank")
                Me.columnBND_SingleIssue = MyBase.Columns("BND_SingleIssue")
                Me.columnBND_Frequency = MyBase.Columns("BND_Frequency")
                Me.columnBND_Coupon = MyBase.Columns("BND_Coupon")
                Me.columnBND_MaturityDate = MyBase.Columns("BND_MaturityDate")
                Me.columnBND_ExcelBasis = MyBase.Columns("BND_ExcelBasis")
                Me.columnBND_HolBasis = MyBase.Columns("BND_HolBasis")
                Me.columnBND_Spread = MyBase.Columns("BND_Spread")
                Me.columnBND_LCDAdj = MyBase.Columns("BND_LCDAdj")
                Me.columnBND_NCDAdj = MyBase.Columns("BND_NCDAdj")
                Me.columnBND_LCD = MyBase.Columns("BND_LCD")
                Me.columnBND_NCD = MyBase.Columns("BND_NCD")
                Me.columnBND_MaturityDate4NCD = MyBase.Columns("BND_MaturityDate4NCD")
                Me.columnBND_qBondType = MyBase.Columns("BND_qBondType")
                Me.columnBND_SpecialValuation = MyBase.Columns("BND_SpecialValuation")
                Me.columnBND_CreditScore = MyBase.Columns("BND_CreditScore")
                Me.columnBND_Term = MyBase.Columns("BND_Term")
                Me.columnBND_SecuredFlag = MyBase.Columns("BND_SecuredFlag")
                Me.columnEQT_PaidUpCapital = MyBase.Columns("EQT_PaidUpCapital")
                Me.columnEQT_UnitTrust = MyBase.Columns("EQT_UnitTrust")
                Me.columnCSH_qCPCode = MyBase.Columns("CSH_qCPCode")
                Me.columnCSH_qCshType = MyBase.Columns("CSH_qCshType")
                Me.columnCSH_ForeignBnk = MyBase.Columns("CSH_ForeignBnk")
                ' CSH_Basis is the last column in the value array of the Add method. A column
                ' added after it must also be added there, in the same position.
                Me.columnCSH_Basis = MyBase.Columns("CSH_Basis")
            End Sub
            
            ''' <summary>
            ''' The XmlSchemaProvider attribute on the class names this method, so XML serialization
            ''' calls it to get the table's schema type in place of reflecting over the class. It
            ''' builds that type, makes sure the dataset's full schema is in the caller's set, and
            ''' returns the type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type returned to the serializer, and the sequence that will become
                ' its content.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A whole DsProGenBo is built on each call, only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard lets the serialized table start with any number of elements
                ' from the XML Schema namespace, which is where an inline schema is written.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an XmlSchemaAny is given an unbounded maximum count.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing means a validator checks these elements only when it already
                ' knows a schema for them, and otherwise accepts them.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard is for the diffgram that carries the row data. MinOccurs 1
                ' makes it required, and MaxOccurs is left at its default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the dataset's namespace, so a document that
                ' declares another value does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This literal must stay equal to the class name. Renaming the class without
                ' changing it makes the schema name a type that does not exist.
                attribute2.FixedValue = "pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence with both wildcards becomes the whole content of the type.
                type.Particle = sequence
                ' This is the schema of the entire dataset, not just of this table, and its
                ' TargetNamespace decides which schemas in xs it is compared against.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for that namespace there is nothing to compare, and
                ' control goes straight to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 will hold the dataset's schema once. s2 is refilled for each stored
                    ' schema it is compared with.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written only once, before the loop, and each
                        ' pass rewinds it instead of rewriting it.
                        dsSchema.Write(s1)
                        ' Only schemas under the same target namespace are enumerated, so schemas
                        ' for other namespaces in xs are never compared.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Setting the length to zero also moves the position back to zero.
                            ' Without it each schema would be written after the bytes of the one
                            ' before, and the lengths would never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte scan for most non-matches.
                            ' For example, a 4,000-byte candidate against a 4,120-byte stored
                            ' schema is rejected here without reading a single byte.
                            If (s1.Length = s2.Length) Then
                                ' Both writes left their streams at the end, so both are moved
                                ' back to the start before the byte scan.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The loop stops at the
                                ' end of s1 or right after a pair of bytes that differ. The body
                                ' is empty because the reads in the condition do all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan reached the end of s1, the stored schema is taken
                                ' to be the same as the candidate. Returning here keeps a second
                                ' copy of it out of xs.
                                If (s1.Position = s1.Length) Then
                                    ' The Return passes through the Finally block, so both streams
                                    ' are still closed on this path.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return, on normal exit from the
                        ' loop, and when writing or reading throws, so the streams are closed in
                        ' each case.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line is reached when xs had no schema for the namespace or none of them
                ' matched. The dataset's schema is then added so that the type returned below can
                ' be resolved against it.
                xs.Add(dsSchema)
                ' The same complex type is returned on both paths. The only difference between
                ' them is whether xs gained a schema.
                Return type
            End Function

        End Class
        
    End Class
    
End Namespace
