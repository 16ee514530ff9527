' Imports one business day's trade-feed XML file for a single product type (bond, cash or equity)
' and rebuilds that day's position transactions from it. The first file in the configured folder
' whose name matches the date pattern is read into a DataSet, and its Common, TransactionCost and
' Field tables are picked out. The Common table goes to ImportAllTranXML, and the staged rows are
' read back by batch ID and product key, then checked by ValidateStock_CPCode. The product branch
' deletes that day's feed-sourced transactions, builds new rows from the staged rows that qualify,
' saves them and archives the file. Each staged row is marked Successful or Excluded and saved at
' the end, and any failure is written to a timestamped error text file instead of being rethrown.
Imports System.IO
Imports System.Net.Mail
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.ServiceModel
Imports DevExpress.Docs
Imports DevExpress.Office.Utils
Imports DevExpress.Spreadsheet
Imports Renci.SshNet
Imports SendGrid
Imports SendGrid.Helpers.Mail
Imports System.Data.SqlClient
Imports WeknowUdont
Imports RiskkSvc.DsProAllExtTableAdapters
Imports GZipEncoder
Imports System.Xml.Serialization
Imports OmgeoAdapter
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Namespace RiskkSvc
Partial Public Class ClassIntegration

   ''' <summary>
   ''' Returns True only when every step, including the file move and the staged-row save, finishes
   ''' without an exception. A product type other than BND, CSH or EQT leaves the product key at 0,
   ''' runs no branch and leaves the file in place.
   ''' </summary>
   Public Shared Function ImportTranXML(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByRef v_sErrMsg As String) As Boolean
      ' Holds the text for the error log. Where the code sets it before a bare Throw, the catch
      ' block writes this text instead of the exception's generic message.
      Dim sRemark As Object
      Try
         ImportTranXML = False
         ' The same setting is reused in the catch block to place the error file. Both places
         ' concatenate it directly with a name, so the setting must end with a path separator.
         Dim sSrcPath As String = RiskkUtility.GetSetting(g_CompanyID, "BloombergAIMPath_TradeFeed")
         ' The archive folder is a subfolder of the feed folder, and processed files are moved
         ' into it at the end of each product branch.
         Dim sbackupPath As String = sSrcPath & "Archive\"

         Dim infoCurDIR As DirectoryInfo
         infoCurDIR = New DirectoryInfo(sSrcPath)

         '2021.07.23
         Dim sFilenamePattern As String = "f5318fd1.ext." & v_dtBizDate.ToString("yyMMdd")


         ' The search pattern is a fixed prefix plus the business date as two-digit year, month
         ' and day, with ".*" added so that any extension matches. These two paths stay empty when
         ' nothing matches, and that empty source path is tested below.
         Dim sSourceFile As String = ""
         Dim sDestFile As String = ""
         ' Only the first matching file is taken. Any other file for the same date stays in the
         ' folder untouched.
         For Each sFile As FileInfo In infoCurDIR.GetFiles(sFilenamePattern & ".*", SearchOption.TopDirectoryOnly)
            sSourceFile = sFile.FullName
            sDestFile = sbackupPath & sFile.Name
            Exit For
         Next


         ' The three tables start empty, so an XML file that lacks one of the named tables makes
         ' the matching loops below run zero times rather than fail on Nothing.
         Dim ds As New DataSet
         Dim dtCommon, dtTransactionCost, dtField As DataTable
         dtCommon = New DataTable
         dtTransactionCost = New DataTable
         dtField = New DataTable

         Dim sBatchID As String = ""
         Dim iProductKey As Integer = 0

         ' Maps the product type to the key used to fetch staged rows: BND gives 8, CSH gives 6
         ' and EQT gives 2. Any other value stays 0.
         Select Case v_sProductType
            Case "BND"
               iProductKey = 8
            Case "CSH"
               iProductKey = 6
            Case "EQT"
               iProductKey = 2
         End Select


         '------------------------

         If sSourceFile = "" Then
            ' A missing file sets the remark and throws, so the error file reads "File not found"
            ' with the pattern searched.
            sRemark = "File not found : " & sFilenamePattern & ".*"
            Throw New Exception
         Else
            ' ReadXml builds tables from the element structure, and only tables with the three
            ' exact names are kept. Table names are matched case-sensitively.
            ds.ReadXml(sSourceFile)
            For Each dt As DataTable In ds.Tables
               If dt.TableName = "Common" Then
                  dtCommon = dt
               ElseIf dt.TableName = "TransactionCost" Then
                  dtTransactionCost = dt
               ElseIf dt.TableName = "Field" Then
                  dtField = dt
               End If
            Next
         End If


         ' Stages the Common rows. The rows handled below are then fetched by sBatchID together
         ' with the product key.
         Call ImportAllTranXML(dtCommon, sBatchID)

         Dim dsBBAIM As New DsProGenFo.FoIntBloombergAIMTrnDataTable
         Dim tadapBBAIM As New DsProGenFoTableAdapters.FoIntBloombergAIMTrnTableAdapter
         tadapBBAIM.Connection = RiskkCommon.GetConnection
         dsBBAIM = tadapBBAIM.GetDataByBatchID_ProductKey(sBatchID, iProductKey)


         ' Any non-empty text from the check aborts the import before the delete in each branch,
         ' so that day's existing transactions stay as they were and the text goes into the error
         ' file.
         Dim sStk As String = ValidateStock_CPCode(dsBBAIM, v_sProductType, v_dtBizDate)
         If sStk.Length > 0 Then
            sRemark = sStk
            Throw New Exception
         End If


         Select Case v_sProductType
            Case "BND"
               Dim tadapFoBndPositionTrn As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
               tadapFoBndPositionTrn.Connection = RiskkCommon.GetConnection
               Dim dsFoBndPositionTrn As New dsProBndFo.FoBndPositionTrnDataTable

               ' Existing feed-sourced bond transactions for the date are removed first, so
               ' running the import again for the same day replaces those rows instead of
               ' duplicating them.
               tadapFoBndPositionTrn.DeleteAllByTradeDate_BBAIM(v_dtBizDate)

               Dim dsFoBndTrnRow As dsProBndFo.FoBndPositionTrnRow
               Dim sStockCode As String

               For icount As Integer = 0 To dsBBAIM.Rows.Count - 1
                  ' A staged row is imported only if its as-of date equals the business date with
                  ' the time stripped, its record type is 2 or 12, its fund passes
                  ' ValidateBloombergAIMFund and it is not Cancelled. Every other row is marked
                  ' Excluded.
                  If dsBBAIM(icount).AsOfTradeDate = v_dtBizDate.Date And (dsBBAIM(icount).RecordType = 2 Or dsBBAIM(icount).RecordType = 12) And ValidateBloombergAIMFund(dsBBAIM(icount).TraderAccountName) And dsBBAIM(icount).Remark <> "Cancelled" Then
                     sStockCode = GetStockLocalCodeByExtCode(dsBBAIM(icount).SecurityIdentifier)
                     Dim dsviewaaBNDSecurity As New dsSDFBond.viewaaBNDSecuritySDFDataTable
                     dsviewaaBNDSecurity = GetBndSecuritysByStockCodeView(sStockCode)

                     dsFoBndTrnRow = dsFoBndPositionTrn.NewFoBndPositionTrnRow

                     ' Each row takes a fresh number from the BND sequence, so rows are numbered
                     ' in staged-row order.
                     dsFoBndTrnRow.qBndTrnID = RiskkRunNo(g_CompanyID, "BND")
                     dsFoBndTrnRow.qBndOrderID = "N/A"
                     dsFoBndTrnRow.OrderUnitFaceValue = 0
                     dsFoBndTrnRow.OrderPriceType = "N/A"
                     dsFoBndTrnRow.OrderPriceMin = 0
                     dsFoBndTrnRow.OrderPriceMax = 0
                     dsFoBndTrnRow.OrderWSPrice = 0
                     dsFoBndTrnRow.OrderYield = 0
                     dsFoBndTrnRow.OrderWSYield = 0
                     dsFoBndTrnRow.SettleGroup = ""
                     ' The code has two letters. The first is T when the security's Term is 0 and
                     ' B otherwise, and the second is P for buy flag "B" and S otherwise. For
                     ' example, a sell of a Term-0 bond gives "TS" and a buy of any other bond
                     ' gives "BP". This reads row 0 of the security view, so the stock code must
                     ' resolve to at least one security row.
                     dsFoBndTrnRow.qTrnCode = IIf(dsviewaaBNDSecurity(0).Term = 0, "T", "B") & IIf(dsBBAIM(icount).BuySellCoverShortFlag.ToString = "B", "P", "S")
                     dsFoBndTrnRow.qFundCode = dsBBAIM(icount).TraderAccountName
                     dsFoBndTrnRow.qStockCode = sStockCode
                     dsFoBndTrnRow.TradeDate = dsBBAIM(icount).TradeDate
                     dsFoBndTrnRow.ValueDate = dsBBAIM(icount).SettlementDate
                     dsFoBndTrnRow.PayDate = dsBBAIM(icount).SettlementDate
                     dsFoBndTrnRow.MaturityDate = dsviewaaBNDSecurity(0).EffectiveMaturity
                     ' Price is rounded to 9 decimal places and yield to 8, both with halves away
                     ' from zero. The WS fields copy the rounded values.
                     dsFoBndTrnRow.Price = Math.Round(CDbl(dsBBAIM(icount).Price), 9, MidpointRounding.AwayFromZero)
                     dsFoBndTrnRow.WSPrice = dsFoBndTrnRow.Price
                     dsFoBndTrnRow.Yield = Math.Round(CDbl(dsBBAIM(icount).Yield), 8, MidpointRounding.AwayFromZero)
                     dsFoBndTrnRow.WSYield = dsFoBndTrnRow.Yield


                     ' For sells, the Field rows belonging to this trade (ExtendedFields_Id equals
                     ' TradeFeed_ID) are scanned for calcrt TX659. If several match, the last
                     ' one's trimmed text is used.
                     If dsBBAIM(icount).BuySellCoverShortFlag.ToString <> "B" Then
                        Dim sOrderParentID As String = ""
                        For icount2 As Integer = 0 To dtField.Rows.Count - 1
                           If dtField(icount2)("ExtendedFields_Id") = dsBBAIM(icount).TradeFeed_ID Then
                              Dim sCalcRt As String = dtField(icount2)("calcrt").ToString
                              If sCalcRt = "TX659" Then
                                 sOrderParentID = dtField(icount2)("Field_Text").ToString.Trim
                              End If
                           End If
                        Next
                        ' A sell links to the buy transaction named in the feed. When no TX659
                        ' text was found, it is tagged EXTERNAL.
                        If sOrderParentID.Length > 0 Then
                           dsFoBndTrnRow.BndBuyTrnID = sOrderParentID
                        Else
                           dsFoBndTrnRow.BndBuyTrnID = "EXTERNAL"
                        End If

                        ' Sells store a negative face value, and the book value is negated back,
                        ' so it is positive for both directions. For example, a sell of 1,000,000
                        ' at price 98.5 gives FaceValue -1,000,000 and BookValue round(-985,000) ×
                        ' -1, which is 985,000.
                        dsFoBndTrnRow.FaceValue = dsBBAIM(icount).TradeAmount * -1
                        dsFoBndTrnRow.BookValue = Math.Round(CDec(dsFoBndTrnRow.FaceValue * dsFoBndTrnRow.Price / 100), 2, MidpointRounding.AwayFromZero) * -1
                     Else
                        ' A buy is its own parcel, so its buy ID is its own transaction ID. Face
                        ' value and book value stay positive, so 1,000,000 at 98.5 gives a book
                        ' value of 985,000.
                        dsFoBndTrnRow.BndBuyTrnID = dsFoBndTrnRow.qBndTrnID
                        dsFoBndTrnRow.FaceValue = dsBBAIM(icount).TradeAmount
                        dsFoBndTrnRow.BookValue = Math.Round(CDec(dsFoBndTrnRow.FaceValue * dsFoBndTrnRow.Price / 100), 2, MidpointRounding.AwayFromZero)
                     End If

                     ' The counterparty code is resolved from the feed's counterparty identifier
                     ' through the BIC lookup. Equity rows use the same lookup.
                     dsFoBndTrnRow.qCPCode = GetCounterPartyCodeByBICCode(dsBBAIM(icount).CustomerAccountCounterParty)
                     dsFoBndTrnRow.Frequency = dsviewaaBNDSecurity(0).Frequency
                     dsFoBndTrnRow.Coupon = dsviewaaBNDSecurity(0).Coupon
                     dsFoBndTrnRow.Cost = dsFoBndTrnRow.BookValue
                     dsFoBndTrnRow.Proceed = dsBBAIM(icount).SettlementAmount
                     dsFoBndTrnRow.WSProfit = 0
                     dsFoBndTrnRow.WSSettledValue = dsFoBndTrnRow.Proceed
                     dsFoBndTrnRow.SettCurrency = dsviewaaBNDSecurity(0).StockCurrency
                     dsFoBndTrnRow.LCD = dsviewaaBNDSecurity(0).LCD
                     dsFoBndTrnRow.NCD = dsviewaaBNDSecurity(0).NCD
                     dsFoBndTrnRow.AccInt = dsBBAIM(icount).AccruedInterestRepoInterest
                     dsFoBndTrnRow.Uploaded = "F"
                     dsFoBndTrnRow.ErrDesc = ""
                     ' Each row draws a separate number from the PCL sequence.
                     dsFoBndTrnRow.ParID = RiskkRunNo(g_CompanyID, "PCL")
                     dsFoBndTrnRow.qTranMethod = 1
                     dsFoBndTrnRow.LIFOID = ""
                     dsFoBndTrnRow.ExchgRateSF = dsBBAIM(icount).SettlementCurrencyRate

                     Dim sCurrencyCountryId, sCustodianCode As String
                     sCurrencyCountryId = GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", dsFoBndTrnRow.SettCurrency, "")
                     sCustodianCode = GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", dsFoBndTrnRow.qFundCode, " AND qCountryID ='" & sCurrencyCountryId & "'")

                     dsFoBndTrnRow.CustodianCode = IIf(sCustodianCode = "0", GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", dsFoBndTrnRow.qFundCode, "").ToString, sCustodianCode).ToString
                     dsFoBndTrnRow.CustodianFee = GetDesc("TranFee", "aaDORDAVIOCustodianSdf", "qFundCode", dsFoBndTrnRow.qFundCode, " AND qCountryID ='" & sCurrencyCountryId & "' AND qCPCode = '" & sCustodianCode & "'")
                     dsFoBndTrnRow.CrossTrade = 0
                     dsFoBndTrnRow.GainLoss = 0
                     dsFoBndTrnRow.OtherFees = 0
                     dsFoBndTrnRow.qOrderBreachID = ""
                     dsFoBndTrnRow.Remarks = ""
                     dsFoBndTrnRow.CPDealerName = "Bloomberg"
                     dsFoBndTrnRow.qInstructionID = "N/A"
                     dsFoBndTrnRow.OmgeoFlag = "MF"
                     dsFoBndTrnRow.qInvType = GetDesc("qBndInvType", "aaDORDAVIOFundSdf", "qFundCode", dsFoBndTrnRow.qFundCode, "")
                     dsFoBndTrnRow.DealerKeyInDate = Now()
                     dsFoBndTrnRow.DealerKeyInBy = "System"
                     dsFoBndTrnRow.KeyInDate = Now()
                     dsFoBndTrnRow.KeyInBy = "System"

                     dsFoBndPositionTrn.Rows.Add(dsFoBndTrnRow)
                     dsBBAIM(icount).Remark = "Successful"
                  Else
                     dsBBAIM(icount).Remark = "Excluded"
                  End If
               Next

               ' The master-ID update runs only when at least one bond row was written. It is
               ' passed the date returned by GetLstBizDateByDate for the business date.
               If dsFoBndPositionTrn.Rows.Count > 0 Then
                  tadapFoBndPositionTrn.Update(dsFoBndPositionTrn)


                  Dim tadap As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
                  tadap.Connection = RiskkCommon.GetConnection
                  tadap.UpdateFoTrnMasterID(GetLstBizDateByDate(v_dtBizDate))
               End If

               ' The audit entry is written even when no rows were imported, and then reports 0
               ' transaction(s).
               ClassAudit.AuditLog_Manual("INSERT", "Bloomberg AIM Transaction Import - Bond", dsFoBndPositionTrn.Rows.Count & " transaction(s) imported.", "FoBndPositionTrn")

               ' The file is archived with overwrite on, so a file of the same name already in the
               ' archive is replaced. This happens only after the bond rows are saved.
               My.Computer.FileSystem.MoveFile(sSourceFile, sDestFile, True)

            Case "CSH"
               Dim tadapFoCshPositionTrn As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
               tadapFoCshPositionTrn.Connection = RiskkCommon.GetConnection
               Dim dsFoCshPositionTrn As New DsProCshFo.FoCshPositionTrnDataTable

               ' As with bonds, the day's existing feed-sourced cash rows are removed before the
               ' new ones are built.
               tadapFoCshPositionTrn.DeleteAllByTradeDate_BBAIM(v_dtBizDate)

               Dim dsFoCshTrnRow As DsProCshFo.FoCshPositionTrnRow
               For icount As Integer = 0 To dsBBAIM.Rows.Count - 1
                  ' Cash adds a condition that bonds and equities do not have: only buy-flagged
                  ' rows are imported, and cash sells are marked Excluded.
                  If dsBBAIM(icount).AsOfTradeDate = v_dtBizDate And dsBBAIM(icount).BuySellCoverShortFlag = "B" And (dsBBAIM(icount).RecordType = 2 Or dsBBAIM(icount).RecordType = 12) And ValidateBloombergAIMFund(dsBBAIM(icount).TraderAccountName.ToString) And dsBBAIM(icount).Remark <> "Cancelled" Then
                     dsFoCshTrnRow = dsFoCshPositionTrn.NewFoCshPositionTrnRow
                     dsFoCshTrnRow.qCshTrnID = RiskkRunNo(g_CompanyID, "CSH")
                     dsFoCshTrnRow.SettleGroup = ""
                     ' The transaction code takes part in building the external stock code below,
                     ' so it must be set before the stock lookup.
                     dsFoCshTrnRow.qTrnCode = GetCshTrnCode(dsBBAIM(icount).SeriesExchangeCode)
                     Dim sStockExtCode As String = ""
                     ' For series codes JTS, GRN and RFD, the series code is added to the ticker.
                     ' With ticker ABC and transaction code X, GRN gives "ABCGRN-X" and any other
                     ' series gives "ABC-X".
                     If dsBBAIM(icount).SeriesExchangeCode = "JTS" Or dsBBAIM(icount).SeriesExchangeCode = "GRN" Or dsBBAIM(icount).SeriesExchangeCode = "RFD" Then
                        sStockExtCode = dsBBAIM(icount).Ticker & dsBBAIM(icount).SeriesExchangeCode & "-" & dsFoCshTrnRow.qTrnCode
                     Else
                        sStockExtCode = dsBBAIM(icount).Ticker & "-" & dsFoCshTrnRow.qTrnCode
                     End If
                     dsFoCshTrnRow.qStockCode = GetStockLocalCodeByExtCode(sStockExtCode)
                     dsFoCshTrnRow.qTranMethod = 1
                     dsFoCshTrnRow.qFundCode = dsBBAIM(icount).TraderAccountName
                     ' The feed gives the rate as a percentage, so 3.25 becomes 0.0325. Math.Round
                     ' without a mode rounds halves to even at 6 decimal places.
                     dsFoCshTrnRow.Rate = Math.Round((CDbl(dsBBAIM(icount).CouponStrikePrice) / 100), 6)
                     dsFoCshTrnRow.MaturityPrinciple = 0
                     dsFoCshTrnRow.FaceValue = dsBBAIM(icount).TradeAmount
                     dsFoCshTrnRow.Cost = dsFoCshTrnRow.FaceValue
                     dsFoCshTrnRow.SettCurrency = dsBBAIM(icount).SettlementCurrencyISOCode
                     ' Proceeds are stored as the negative of the placed amount, so a placement of
                     ' 500,000 records -500,000.
                     dsFoCshTrnRow.LiquidityProceed = dsFoCshTrnRow.FaceValue * -1
                     dsFoCshTrnRow.Proceed = dsFoCshTrnRow.FaceValue * -1
                     dsFoCshTrnRow.TradeDate = dsBBAIM(icount).TradeDate
                     dsFoCshTrnRow.ValueDate = dsBBAIM(icount).TradeDate
                     dsFoCshTrnRow.PayDate = dsBBAIM(icount).SettlementDate
                     dsFoCshTrnRow.MaturityDate = dsBBAIM(icount).MaturityDateExpirationDate
                     ' Cash type and counterparty both come from the cash security record linked
                     ' to the resolved stock code.
                     dsFoCshTrnRow.qCshType = GetDesc("qCshType", "aaCshSecurityPdf", "qCshLink", dsFoCshTrnRow.qStockCode, "")
                     dsFoCshTrnRow.qCPCode = GetDesc("qCPCode", "aaCshSecurityPdf", "qCshLink", dsFoCshTrnRow.qStockCode, "")
                     ' The fund's payment entity is looked up first, and then the account for that
                     ' entity with BankGL 500000. A "0" result, meaning not found, is replaced
                     ' with "DF".
                     dsFoCshTrnRow.SourceBankAccNo = GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", GetDesc("PaymentEntityLoc", "aaDORDAVIOFundSdf", "qFundCode", dsFoCshTrnRow.qFundCode, ""), " AND BankGL = '500000'")
                     If dsFoCshTrnRow.SourceBankAccNo = "0" Then
                        dsFoCshTrnRow.SourceBankAccNo = "DF"
                     End If
                     dsFoCshTrnRow.ExchgRateSF = dsBBAIM(icount).SettlementCurrencyRate
                     dsFoCshTrnRow.CustodianCode = "N/A"
                     dsFoCshTrnRow.CustodianFee = 0
                     dsFoCshTrnRow.Uploaded = "F"
                     dsFoCshTrnRow.OmgeoFlag = "MF"
                     dsFoCshTrnRow.ErrDesc = ""
                     dsFoCshTrnRow.qOrderBreachID = "N/A"
                     dsFoCshTrnRow.RolloverFlag = 0
                     dsFoCshTrnRow.Tenor = dsBBAIM(icount).DaysToMaturity
                     dsFoCshTrnRow.FIDealer = "Bloomberg"
                     dsFoCshTrnRow.InterestRM = 0
                     dsFoCshTrnRow.Remarks = ""
                     dsFoCshTrnRow.FoCshAccruedValuation = 1
                     dsFoCshTrnRow.DealerKeyInDate = Now()
                     dsFoCshTrnRow.DealerKeyInBy = "System"
                     dsFoCshTrnRow.KeyInDate = Now()
                     dsFoCshTrnRow.KeyInBy = "System"
                     dsFoCshPositionTrn.Rows.Add(dsFoCshTrnRow)
                     dsBBAIM(icount).Remark = "Successful"
                  Else
                     dsBBAIM(icount).Remark = "Excluded"
                  End If
               Next

               If dsFoCshPositionTrn.Rows.Count > 0 Then
                  ' Cash rows are not saved through the table adapter here. The whole table is
                  ' handed to UploadCashPlacement, and only when it has rows.
                  ClassRadarCash.UploadCashPlacement(dsFoCshPositionTrn)
               End If

               ClassAudit.AuditLog_Manual("INSERT", "Bloomberg AIM Transaction Import - Cash", dsFoCshPositionTrn.Rows.Count & " transaction(s) imported.", "FoCshPositionTrn")

               ' The file is archived only after the upload call returns, so an exception there
               ' leaves the file in place for a rerun.
               My.Computer.FileSystem.MoveFile(sSourceFile, sDestFile, True)

            Case "EQT"
               Dim dsFoEqtPositionTrn As New DsProEqtFo.FoEqtPositionTrnDataTable
               Dim tadapFoEqtPositionTrn As DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
               tadapFoEqtPositionTrn = New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
               tadapFoEqtPositionTrn.Connection = RiskkCommon.GetConnection
               ' The day's feed-sourced equity rows are deleted before the new ones are built, as
               ' in the other branches.
               tadapFoEqtPositionTrn.DeleteAllByTradeDate_BBAIM(v_dtBizDate)

               For icount As Integer = 0 To dsBBAIM.Rows.Count - 1
                  If dsBBAIM(icount).AsOfTradeDate = v_dtBizDate And (dsBBAIM(icount).RecordType = 2 Or dsBBAIM(icount).RecordType = 12) And ValidateBloombergAIMFund(dsBBAIM(icount).TraderAccountName) And dsBBAIM(icount).Remark <> "Cancelled" Then
                     Dim dsFoEqtPositionTrnRow As DsProEqtFo.FoEqtPositionTrnRow
                     dsFoEqtPositionTrnRow = dsFoEqtPositionTrn.NewFoEqtPositionTrnRow
                     dsFoEqtPositionTrnRow.qFundCode = dsBBAIM(icount).TraderAccountName
                     ' Each equity row draws from three sequences, one each for the order ID, the
                     ' transaction ID and the order group, in that order.
                     dsFoEqtPositionTrnRow.qOrderID = RiskkRunNo(g_CompanyID, "SOR")
                     dsFoEqtPositionTrnRow.qStkTrnID = RiskkRunNo(g_CompanyID, "EQT")
                     dsFoEqtPositionTrnRow.OrderGrpID = RiskkRunNo(g_CompanyID, "SOG")
                     dsFoEqtPositionTrnRow.qInstructionID = "N/A"

                     ' A buy flag of "B" gives SP, and any other flag gives SS.
                     dsFoEqtPositionTrnRow.qTrnCode = IIf(dsBBAIM(icount).BuySellCoverShortFlag = "B", "SP", "SS")


                     dsFoEqtPositionTrnRow.qManagerCode = "N/A"
                     dsFoEqtPositionTrnRow.qStockCode = GetStockLocalCodeByExtCode(dsBBAIM(icount).SecurityIdentifier)
                     dsFoEqtPositionTrnRow.SettCurrency = dsBBAIM(icount).SettlementCurrencyISOCode
                     ' Order and allocation quantity, market value, cost and price all come from
                     ' the same feed fields, so each imported trade is recorded as fully
                     ' allocated.
                     dsFoEqtPositionTrnRow.OrderQty = dsBBAIM(icount).TradeAmount
                     dsFoEqtPositionTrnRow.OrderMV = dsBBAIM(icount).PrincipalLoanAmount
                     dsFoEqtPositionTrnRow.OrderCost = dsBBAIM(icount).PrincipalLoanAmount
                     dsFoEqtPositionTrnRow.OrderPrice = dsBBAIM(icount).Price
                     dsFoEqtPositionTrnRow.WSPrice = 0
                     dsFoEqtPositionTrnRow.qIssuerCode = "N/A"
                     dsFoEqtPositionTrnRow.qIssuerGrpCode = "N/A"
                     dsFoEqtPositionTrnRow.AlloQty = dsBBAIM(icount).TradeAmount
                     dsFoEqtPositionTrnRow.AlloMv = dsBBAIM(icount).PrincipalLoanAmount
                     dsFoEqtPositionTrnRow.AlloCost = dsBBAIM(icount).PrincipalLoanAmount
                     dsFoEqtPositionTrnRow.AlloPrice = dsBBAIM(icount).Price
                     dsFoEqtPositionTrnRow.WSProfit = 0
                     dsFoEqtPositionTrnRow.WSSettledValue = 0
                     dsFoEqtPositionTrnRow.GrossProceed = dsBBAIM(icount).PrincipalLoanAmount
                     dsFoEqtPositionTrnRow.NetProceed = dsBBAIM(icount).SettlementAmount
                     dsFoEqtPositionTrnRow.TradeDate = dsBBAIM(icount).TradeDate
                     dsFoEqtPositionTrnRow.SettleDate = dsBBAIM(icount).SettlementDate
                     dsFoEqtPositionTrnRow.ValueDate = dsBBAIM(icount).TradeDate
                     dsFoEqtPositionTrnRow.CrossTrade = 0
                     dsFoEqtPositionTrnRow.CDOrder = 0
                     dsFoEqtPositionTrnRow.GTC = 0
                     dsFoEqtPositionTrnRow.CustodianCode = GetDesc("qCpCode", "aaDORDAVIOFundSdf", "qFundCode", dsFoEqtPositionTrnRow.qFundCode.ToString(), "")
                     dsFoEqtPositionTrnRow.qCPCode = GetCounterPartyCodeByBICCode(dsBBAIM(icount).CustomerAccountCounterParty)
                     dsFoEqtPositionTrnRow.MarriedDeal = "NO"
                     dsFoEqtPositionTrnRow.MarriedBroRate = 0

                     ' The four fee fields start at zero and are filled only from matching
                     ' transaction-cost rows, so a trade without cost rows keeps zero fees.
                     dsFoEqtPositionTrnRow.ExchgRateSF = dsBBAIM(icount).SettlementCurrencyRate
                     dsFoEqtPositionTrnRow.BrokerageFee = 0
                     dsFoEqtPositionTrnRow.ClearingFee = 0
                     dsFoEqtPositionTrnRow.StampDuty = 0
                     dsFoEqtPositionTrnRow.VAT = 0

                     ' Cost rows belong to a trade when TransactionCosts_Id equals TradeFeed_ID.
                     ' Type 2 is brokerage, 7 is clearing, 16 is stamp duty and 23 is VAT, and
                     ' other types are ignored. A repeated type overwrites the earlier one rather
                     ' than adding to it.
                     For icount2 As Integer = 0 To dtTransactionCost.Rows.Count - 1
                        If dtTransactionCost(icount2)("TransactionCosts_Id") = dsBBAIM(icount).TradeFeed_ID Then
                            Select Case CInt(dtTransactionCost(icount2)("Type"))
                                Case 2  'brokerage fee
                                    dsFoEqtPositionTrnRow.BrokerageFee = CDec(dtTransactionCost(icount2)("Cost"))
                                Case 7  'clearing fee
                                    dsFoEqtPositionTrnRow.ClearingFee = CDec(dtTransactionCost(icount2)("Cost"))
                                Case 16  'stamp duty
                                    dsFoEqtPositionTrnRow.StampDuty = CDec(dtTransactionCost(icount2)("Cost"))
                                Case 23  'VAT
                                    dsFoEqtPositionTrnRow.VAT = CDec(dtTransactionCost(icount2)("Cost"))
                            End Select
                        End If
                     Next

                     'data not found.
                     dsFoEqtPositionTrnRow.OtherFee = 0
                     dsFoEqtPositionTrnRow.VATF = 0
                     dsFoEqtPositionTrnRow.SalesTax = 0
                     dsFoEqtPositionTrnRow.TransactionLevy = 0
                     dsFoEqtPositionTrnRow.GSTRevCharge = 0

                     dsFoEqtPositionTrnRow.Uploaded = "F"
                     dsFoEqtPositionTrnRow.OmgeoFlag = "MF"
                     dsFoEqtPositionTrnRow.Inactive = 0
                     dsFoEqtPositionTrnRow.ErrDesc = ""
                     dsFoEqtPositionTrnRow.Remark = ""
                     dsFoEqtPositionTrnRow.VWAP = ""
                     dsFoEqtPositionTrnRow.OrderChannel = "Manual"
                     dsFoEqtPositionTrnRow.qOrderBreachID = "N/A"
                     dsFoEqtPositionTrnRow.qAlloBreachID = "N/A"
                     ' The FX fields are fixed at MYR/MYR with rate 1 and net proceed 0, whatever
                     ' the settlement currency. The approved date is set to 3000-01-01 with
                     ' approver N/A.
                     dsFoEqtPositionTrnRow.FXCurrency = "MYR/MYR"
                     dsFoEqtPositionTrnRow.FXRate = 1
                     dsFoEqtPositionTrnRow.FXNetProceed = 0
                     dsFoEqtPositionTrnRow.ApprovedDate = CDate("3000-1-1")
                     dsFoEqtPositionTrnRow.ApprovedBy = "N/A"
                     dsFoEqtPositionTrnRow.DealerKeyInDate = Now()
                     dsFoEqtPositionTrnRow.DealerKeyInBy = "System"
                     dsFoEqtPositionTrnRow.KeyInDate = Now()
                     dsFoEqtPositionTrnRow.KeyInBy = "System"

                     dsFoEqtPositionTrn.Rows.Add(dsFoEqtPositionTrnRow)
                     dsBBAIM(icount).Remark = "Successful"
                  Else
                     dsBBAIM(icount).Remark = "Excluded"
                  End If
               Next

               ' Equity rows are written only when at least one qualified. The audit line and the
               ' file move below still run when none did.
               If dsFoEqtPositionTrn.Rows.Count > 0 Then
                  tadapFoEqtPositionTrn.Update(dsFoEqtPositionTrn)
               End If

               ClassAudit.AuditLog_Manual("INSERT", "Bloomberg AIM Transaction Import - Equity", dsFoEqtPositionTrn.Rows.Count & " transaction(s) imported.", "FoEqtPositionTrn")

               My.Computer.FileSystem.MoveFile(sSourceFile, sDestFile, True)


         End Select
         ' This saves the Successful and Excluded marks for every staged row of the batch. It is
         ' reached only when the product branch finished, so a failed run leaves the staged rows'
         ' remarks unsaved.
         tadapBBAIM.Update(dsBBAIM)



         ImportTranXML = True
      Catch ex As Exception

         ' A remark set earlier takes priority, except that for bonds any message containing
         ' "UPDATE" is replaced with the sell-parcel message. An unset remark compares equal to ""
         ' in VB, so the exception's own message is used.
         ImportTranXML = False
         If ex.Message.Contains("UPDATE") And v_sProductType = "BND" Then
            sRemark = "Bond sell transaction unable to locate parcel for sell." & vbCrLf & "Please check existing holding."
         ElseIf sRemark = "" Then
            sRemark = ex.Message
         End If

         ' The error file goes into the feed folder, not the archive, and is named from the
         ' product type, "-Error" and a 14-digit timestamp, for example EQT-Error followed by
         ' yyyyMMddHHmmss. Passing False creates or overwrites the file rather than appending to
         ' it.
         Dim swLogs As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(RiskkUtility.GetSetting(g_CompanyID, "BloombergAIMPath_TradeFeed") & v_sProductType & "-Error" & Date.Now.ToString("yyyyMMddHHmmss") & ".txt", False)
         swLogs.WriteLine(sRemark)
         swLogs.Close()
      End Try
   End Function
End Class
End Namespace
