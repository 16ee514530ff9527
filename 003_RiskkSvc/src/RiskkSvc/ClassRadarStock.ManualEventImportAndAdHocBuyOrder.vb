' Imports a daily corporate-event CSV into manual event declaration records, and builds ad-hoc buy
' orders spread across funds by available cash. ImportManualEvent takes a path template from the
' upload configuration, derives a dated file name from it, filters and parses each row, and saves
' qualifying rows one at a time. GenerateAdHocBuyOrder sizes one order row per qualifying fund,
' adds any leftover quantity to the first row, and saves the rows in one update. The remaining
' shared functions are single-query lookups: an exchange's country, position master history for a
' fund and product, and pooled holding totals.
Namespace RiskkSvc
Partial Public Class ClassRadarStock

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Public Function ImportManualEvent(ByRef ErrMsg As String) As Boolean
        Dim sStockCode As String
        Dim bFalse As Boolean = False
        Dim sFilePath As String
        ' GetBoBizDate(0, -1) supplies the date that names the daily file and seeds the upload
        ' date below.
        Dim dtPrevBizDate As DateTime = FendarenUtility.GetBoBizDate(0, -1)
        Dim DTUpload As New dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable
        Dim UploadTA As New dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter
        Dim sFields() As String
        Dim iCount As Integer = 0
        Dim dtExDate, dtUploadDate As DateTime
        Dim sDescription, sEvtID As String
        Dim dtPayDate As DateTime
        ' Country of the current company (g_CompanyID); WorkDay uses it to derive the upload date.
        Dim sCountryID As String = FendarenUtility.GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")

        Try
            ImportManualEvent = False
            sFilePath = ""
            UploadTA.Connection = FendarenCommon.GetConnection
            ' Looks up the upload configuration keyed "CSVMANUALEVTDEC"; only the first row's Path
            ' is used, and it serves as a template, not the final file name.
            DTUpload = UploadTA.GetaaDORDAVIOPriceUploadSdfSelectByCommonCriteria("CSVMANUALEVTDEC", Nothing, 0, Nothing, Nothing, 0, 1, Nothing)
            If DTUpload.Rows.Count > 0 Then
                sFilePath = DTUpload(0).Path
            End If

            ' A missing configuration row leaves the path empty, and the function returns False
            ' with a message.
            If Len(sFilePath) = 0 Then
                ErrMsg = "CSVManualEvtDec Function not found. Please consult system administrator."
                Exit Function
            End If

            Dim sPathParts() As String = sFilePath.Split("."c)
            Dim sFileExt As String = sPathParts(UBound(sPathParts, 1))
            Dim sFileName As String = "klse" & Format(dtPrevBizDate, "yyMMdd") & ".csv"
            ' Replace swaps every ".csv" in the template for the dated name, so a template ending
            ' in "evt.csv" becomes "evtklse" followed by the six-digit yyMMdd of dtPrevBizDate and
            ' ".csv".
            sFilePath = sFilePath.Replace(".csv", sFileName)

            If Dir(sFilePath, FileAttribute.Normal) = "" Then
                ErrMsg = "Event declaration file not found. Please ensure that the file is put under right directory." & vbCr & vbCr & sFilePath
                Return bFalse
            End If

            ' Rows whose ex-date falls before this upload date are skipped in the loop below.
            dtUploadDate = FendarenUtility.WorkDay(dtPrevBizDate, 0, sCountryID)

            Dim EvtTA As New DsProEqtBoTableAdapters.BoEqtEvtDeclareManualTrnTableAdapter With {.Connection = FendarenCommon.GetConnection}
            Dim DTEvt As New DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable

            ' The first parser reads the whole file once; the parser is then reopened so that
            ' field reading starts again from the first line.
            Dim Parser As New FileIO.TextFieldParser(sFilePath)
            Dim iCharCount As Integer = Parser.ReadToEnd.Count
            Parser.Close()
            Parser = New FileIO.TextFieldParser(sFilePath)
            Parser.TextFieldType = FileIO.FieldType.Delimited
            Parser.SetDelimiters(",")

            Try
            While Not Parser.EndOfData
                sFields = Parser.ReadFields()
                ' Skips the header row, whose first field is "SYMBOL" in any letter case. Fields
                ' are read by fixed position: 1 is the stock code, 5 the ex-date, 6 the
                ' description and 9 the pay date.
                If UCase(sFields.GetValue(0).ToString) <> "SYMBOL" Then
                    If sFields.GetValue(5).ToString = "" Then
                        ' An empty ex-date gets a far-past sentinel, so the row normally fails the
                        ' upload-date filter.
                        dtExDate = New DateTime(1900, 1, 1)
                    Else
                        Dim sExDate As String = ""
                        sExDate = sFields.GetValue(5).ToString
                        ' Dates are day-first and split on "-", or on "/" when "-" gives fewer
                        ' than two parts; part 0 is the day, part 1 the month and part 2 the year.
                        Dim sExDateParts() As String = sExDate.Split("-"c)
                        If sExDateParts.Count < 2 Then
                            sExDateParts = sExDate.Split("/"c)
                        End If
                        ' A two-character year such as "25" becomes 2025. Otherwise the first four
                        ' characters are taken, so a year field with trailing text still yields a
                        ' four-digit year.
                        If Len(sExDateParts(2)) = 2 Then
                            dtExDate = New DateTime(2000 + CInt(Left(sExDateParts(2), 4)), CInt(sExDateParts(1)), CInt(sExDateParts(0)))
                        Else
                            dtExDate = New DateTime(CInt(Left(sExDateParts(2), 4)), CInt(sExDateParts(1)), CInt(sExDateParts(0)))
                        End If
                    End If

                    If dtExDate >= dtUploadDate Then
                        sStockCode = sFields.GetValue(1).ToString
                        sDescription = sFields.GetValue(6).ToString

                        Dim sPayDate As String = ""
                        sPayDate = sFields.GetValue(9).ToString
                        If sPayDate <> "" Then
                            Dim sPayDateParts() As String = sPayDate.Split("-"c)
                            If sPayDateParts.Count < 2 Then
                                sPayDateParts = sPayDate.Split("/"c)
                            End If
                            If Len(sPayDateParts(2)) = 2 Then
                                dtPayDate = New DateTime(2000 + CInt(Left(sPayDateParts(2), 4)), CInt(sPayDateParts(1)), CInt(sPayDateParts(0)))
                            Else
                                dtPayDate = New DateTime(CInt(Left(sPayDateParts(2), 4)), CInt(sPayDateParts(1)), CInt(sPayDateParts(0)))
                            End If
                        Else
                            ' An empty pay date gets a far-future sentinel rather than a null.
                            dtPayDate = New DateTime(3000, 1, 1)
                        End If

                        ' Only stocks that have a position master history record with
                        ' qMasterFlag=1 are imported.
                        If FendarenUtility.CheckRecExist("qStockCode", sStockCode, "BoDORDAVIOPositionMstHst", " And qMasterFlag=1") Then
                            Dim EvtRow As DsProEqtBo.BoEqtEvtDeclareManualTrnRow = DTEvt.NewBoEqtEvtDeclareManualTrnRow
                            ' Each imported row gets a fresh event ID from the company's "TID"
                            ' run-number sequence.
                            sEvtID = FendarenUtility.RiskkRunNo(g_CompanyID, "TID")
                            EvtRow.qEvtID = sEvtID
                            EvtRow.qStockCode = sStockCode
                            EvtRow.ExDate = dtExDate
                            EvtRow.PayDate = dtPayDate
                            EvtRow.Description = sDescription
                            EvtRow.ManualFlag = 0
                            EvtRow.UploadDate = dtUploadDate
                            EvtRow.KeyInDate = FendarenUtility.G_dtSysNow()
                            ' Takes the caller's identity from the WCF security context, so the
                            ' method assumes it runs inside a service operation that has one.
                            EvtRow.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                            EvtRow.Table.Rows.Add(EvtRow)
                            ' Each row is saved as soon as it is built. If a later row throws, the
                            ' rows already saved stay, and the outer Catch reports the exception
                            ' text with the last stock code read.
                            EvtTA.Update(EvtRow)
                            iCount += 1
                        End If
                    End If
                End If
            End While
            Finally
                ' The Finally closes the parser even when a row fails to parse, before the outer
                ' Catch builds the message.
                Parser.Close()
            End Try

            ' On success ErrMsg still carries a message: the number of rows saved.
            ErrMsg = iCount & " data captured."
            ImportManualEvent = True
            Exit Function
        Catch ex As Exception
            ErrMsg = ex.Message & " " & sStockCode
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Returns the country of the first exchange row that matches the code, or an empty string when
    ''' none matches.
    ''' </summary>
    Public Shared Function GetCountryByExchange(v_sExchange As String) As String
        Dim ExchgTA As New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        ExchgTA.Connection = FendarenCommon.GetConnection
        Dim sCountryID As String
        Dim DTExchg As New dsSDFCommon.aaDORDAVIOExchangeSdfDataTable
        DTExchg = ExchgTA.GetDataByExchgCode(v_sExchange)
        If DTExchg.Rows.Count > 0 Then
            sCountryID = DTExchg(0).qCountryID
        Else
            sCountryID = ""
        End If
        Return sCountryID
    End Function

    Public Shared Function GetMstHstByFundProduct(v_sFundCode As String, v_sProductType As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim MstHstTA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter With {.Connection = FendarenCommon.GetConnection}
        Return MstHstTA.GetDataByMstFundProduct(v_sFundCode, v_sProductType)
    End Function

    ''' <summary>
    ''' Always returns True. An empty fund list saves nothing. A fund qualifies when
    ''' Floor(CashAvailable × ratio) exceeds the order price. With several funds, each fund's
    ''' quantity is Floor(cash × ratio ÷ price), and any shortfall against v_dOrderQty goes to the
    ''' first row built. Example: requested 1000, ratio 0.5, price 2, cash 1000 and 2000 give 250
    ''' and 500; the shortfall of 250 is added to the first row, making it 500.
    ''' </summary>
    Public Shared Function GenerateAdHocBuyOrder(v_DT As DsProEqtFo.GenFundListWithCashAvailableDataTable, v_sStockCode As String, v_dOrderQty As Double, v_dRatio As Double, v_dOrderPrice As Double) As Boolean
        If v_DT.Rows.Count > 0 Then
            Dim DTPos As New DsProEqtFo.FoEqtPositionTrnDataTable
            Dim PosTA As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter With {.Connection = FendarenCommon.GetConnection}

            For i As Integer = 0 To v_DT.Rows.Count - 1
                If Math.Floor(CDbl(v_DT(i).CashAvailable) * v_dRatio) > v_dOrderPrice Then
                    ' One run number from the "SOR" sequence serves as both the order ID and the
                    ' stock transaction ID.
                    Dim lID As String = FendarenUtility.RiskkRunNo(g_CompanyID, "SOR")
                    Dim POSTR As DsProEqtFo.FoEqtPositionTrnRow
                    POSTR = DTPos.NewFoEqtPositionTrnRow


                    POSTR.qOrderID = lID
                    POSTR.qStkTrnID = lID
                    POSTR.OrderGrpID = ""
                    POSTR.qInstructionID = "N/A"
                    POSTR.qTrnCode = "SP"
                    POSTR.qManagerCode = ""
                    POSTR.qFundCode = v_DT(i).qFundCode
                    POSTR.qStockCode = v_sStockCode
                    POSTR.SettCurrency = FendarenUtility.GetStockCurrency(POSTR.qStockCode)
                    ' Looks at the count of input funds, not of qualifying ones. A single fund
                    ' gets the full requested quantity whatever its cash, as long as it passes the
                    ' cash check above.
                    If v_DT.Rows.Count > 1 Then
                        POSTR.OrderQty = CDec(Math.Floor(CDbl(v_DT(i).CashAvailable) * v_dRatio / v_dOrderPrice))
                    Else
                        POSTR.OrderQty = CDec(v_dOrderQty)
                    End If
                    POSTR.OrderMV = CDec(Math.Abs(POSTR.OrderQty) * v_dOrderPrice)

                    POSTR.OrderCost = 0
                    POSTR.OrderPrice = v_dOrderPrice
                    POSTR.WSPrice = 0
                    POSTR.qIssuerCode = "N/A"
                    POSTR.qIssuerGrpCode = "N/A"
                    POSTR.AlloQty = 0
                    POSTR.AlloMv = 0
                    POSTR.AlloCost = 0
                    POSTR.AlloPrice = 0
                    POSTR.WSProfit = 0
                    POSTR.WSSettledValue = 0
                    ' Gross proceed is the negated currency-rounded quantity × price, so it is
                    ' negative for these orders.
                    POSTR.GrossProceed = FendarenUtility.CurrencyRound(CDbl(POSTR.OrderQty) * POSTR.OrderPrice, POSTR.SettCurrency) * -1

                    POSTR.NetProceed = 0
                    POSTR.TradeDate = FendarenUtility.GetBoBizDate(0, 0)
                    POSTR.SettleDate = FendarenUtility.GetSettleDate(POSTR.TradeDate, POSTR.qStockCode)
                    POSTR.ValueDate = FendarenUtility.GetBoBizDate(0, 0)
                    POSTR.CrossTrade = 1
                    POSTR.CDOrder = 0
                    POSTR.GTC = 1
                    POSTR.CustodianCode = ""
                    POSTR.qCPCode = "N/A"
                    POSTR.MarriedDeal = "NO"
                    POSTR.MarriedBroRate = 0
                    ' Rate from the fund's currency to the settlement currency on the trade date,
                    ' using the fund's FX source, rounded to 12 decimals with midpoints away from
                    ' zero.
                    POSTR.ExchgRateSF = Math.Round(FendarenUtility.GetExchgRate(POSTR.TradeDate, FendarenUtility.GetFundCurrency(POSTR.qFundCode), POSTR.SettCurrency, 1, "T", 1, "", "", FendarenUtility.GetFundFxSource(POSTR.qFundCode)), 12, MidpointRounding.AwayFromZero)
                    POSTR.BrokerageFee = 0
                    POSTR.ClearingFee = 0
                    POSTR.StampDuty = 0
                    POSTR.OtherFee = 0

                    POSTR.VAT = 0
                    POSTR.VATF = 0
                    POSTR.SalesTax = 0
                    POSTR.TransactionLevy = 0
                    POSTR.GSTRevCharge = 0
                    POSTR.Uploaded = "A"
                    POSTR.OmgeoFlag = "MF"
                    POSTR.Inactive = 0
                    POSTR.ErrDesc = ""
                    POSTR.Remark = ""
                    POSTR.VWAP = ""
                    POSTR.OrderChannel = "Manual"
                    POSTR.qOrderBreachID = "N/A"
                    POSTR.qAlloBreachID = "N/A"

                    POSTR.FXCurrency = ""
                    POSTR.FXRate = 1
                    POSTR.FXNetProceed = 0
                    POSTR.ApprovedDate = "01-Jan-1900"
                    POSTR.ApprovedBy = "N/A"

                    POSTR.DealerKeyInDate = FendarenUtility.G_dtSysNow()
                    POSTR.DealerKeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    POSTR.KeyInDate = FendarenUtility.G_dtSysNow()
                    POSTR.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                    DTPos.Rows.Add(POSTR)

                End If
            Next

            ' SUM over an empty table returns DBNull, which is treated as 0. The shortfall is
            ' therefore the full requested quantity when no fund qualified.
            Dim dQty As Double = v_dOrderQty - (If(IsDBNull(DTPos.Compute("SUM(OrderQty)", "")), 0, CDbl(DTPos.Compute("SUM(OrderQty)", ""))))
            ' Only a positive shortfall is applied. If the per-fund quantities add up to more than
            ' requested, they stay as computed. Order MV and gross proceed are recomputed so they
            ' match the new quantity.
            If dQty > 0 AndAlso DTPos.Rows.Count > 0 Then
                DTPos(0).OrderQty = DTPos(0).OrderQty + dQty
                DTPos(0).OrderMV = CDec(Math.Abs(DTPos(0).OrderQty) * DTPos(0).OrderPrice)
                DTPos(0).GrossProceed = FendarenUtility.CurrencyRound(CDbl(DTPos(0).OrderQty) * DTPos(0).OrderPrice, DTPos(0).SettCurrency) * -1

            End If

            ' Saves all new order rows in one batch update.
            PosTA.Update(DTPos)
        End If

        Return True

    End Function
    Public Shared Function GetTotalRTCHolding(v_sStockCode As String, v_sPoolFundCode As String) As Double
        Dim dQty As Double = 0.0
        Dim RTSQty As New DsProEqtFoTableAdapters.GetRTCHoldingSummaryTableAdapter
        RTSQty.Connection = FendarenCommon.GetConnection

        ' The total is read from dQty after the call, so the adapter must write the pool fund's
        ' holding into that argument. It starts at 0.
        RTSQty.GetRTCTotalHolding(v_sPoolFundCode, v_sStockCode, dQty)
        GetTotalRTCHolding = dQty
    End Function

    Public Shared Function GetTotalRTCHoldingByPctFloor(v_sStockCode As String, v_sPoolFundCode As String, v_dPct As Double) As Double
        Dim dQty As Double = 0.0
        Dim RTSQty As New DsProEqtFoTableAdapters.GetRTCHoldingSummaryTableAdapter
        RTSQty.Connection = FendarenCommon.GetConnection

        ' Works like GetTotalRTCHolding, with v_dPct passed to the adapter's query; the result
        ' again comes back through dQty.
        RTSQty.GetRTCTotalHoldingByPctFloor(v_sPoolFundCode, v_sStockCode, v_dPct, dQty)
        GetTotalRTCHoldingByPctFloor = dQty
    End Function
End Class
End Namespace
