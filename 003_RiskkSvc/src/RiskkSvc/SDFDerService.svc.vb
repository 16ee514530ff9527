' Serves WCF operations over derivative security definitions, currency hedge ratios and forward
' curve history. Each method builds its own table adapter bound to RiskkCommon.GetConnection, so
' no state carries between calls. Reads return the adapter query result directly, while saves pass
' the adapter and the changes to ClassAudit.AuditLog before calling Update or a delete query.
' CreateDerivativeSecurity is the one compound path: for each incoming stock code with no
' derivative row yet, it builds a row, saves it through AddDerSecurity and inserts a matching
' security definition inside one transaction scope.
Imports RiskkSvc
Imports System.ServiceModel

Namespace RiskkSvc
Public Class SDFDerService
    Implements ISDFDerService

    ''' <summary>
    ''' An empty table is skipped, so no audit entry is written and no database call is made.
    ''' Auditing comes first because Update, with default adapter settings, accepts the changes
    ''' afterwards, and the rows would then no longer show as added or modified.
    ''' </summary>
    Public Sub AddDerSecurity(DT As dsSDFDer.aaDerSecurityPdfDataTable) Implements ISDFDerService.AddDerSecurity
        If DT.Count > 0 Then
            Dim ta As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter
            ta.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, ta, , DT)
            ta.Update(DT)
        End If
    End Sub

    Public Function GetDerSecuritys() As dsSDFDer.aaDerSecurityPdfDataTable Implements ISDFDerService.GetDerSecuritys
        Dim ta As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter
        Dim DT As New dsSDFDer.aaDerSecurityPdfDataTable
        ta.Connection = RiskkCommon.GetConnection
        Return ta.GetData()
    End Function

    Public Function GetDerSecurityByStockCode(StockCode As String) As dsSDFDer.aaDerSecurityPdfDataTable Implements ISDFDerService.GetDerSecurityByStockCode
        Dim ta As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter
        Dim DT As New dsSDFDer.aaDerSecurityPdfDataTable
        ta.Connection = RiskkCommon.GetConnection
        ' Runs the adapter's DerLink query with the stock code. CreateDerivativeSecurity sets
        ' qDerLink to the stock code and treats an empty result here as meaning the derivative is
        ' not yet defined.
        Return ta.GetDataByDerLink(StockCode)
    End Function

    Public Function GetDerSecurityByStockCodeView(StockCode As String) As dsSDFDer.pvaaDerSecurityPDFSelectDataTable Implements ISDFDerService.GetDerSecurityByStockCodeView
        Dim ta As New dsSDFDerTableAdapters.pvaaDerSecurityPDFSelectTableAdapter
        Dim DT As New dsSDFDer.pvaaDerSecurityPDFSelectDataTable
        ta.Connection = RiskkCommon.GetConnection
        Return ta.GetDataByDerLink(StockCode)
    End Function

    ''' <summary>
    ''' Returns the input table as passed. Rows whose stock code already has a derivative row are
    ''' skipped without error. For example, with three input rows where only the second code exists,
    ''' rows one and three each get a derivative row and a security definition. The input must carry
    ''' qStockCode and every column read below.
    ''' </summary>
    Public Function CreateDerivativeSecurity(v_DT As DataTable) As DataTable Implements ISDFDerService.CreateDerivativeSecurity
        Dim l_strStockCode As String
        Dim DT As New dsSDFDer.aaDerSecurityPdfDataTable

        For i = 0 To v_DT.Rows.Count - 1
            l_strStockCode = v_DT(i)("qStockCode")

            ' DT is replaced by the lookup result on each pass, so a new row goes into an empty
            ' table and AddDerSecurity saves exactly that one row.
            DT = GetDerSecurityByStockCode(l_strStockCode)

            If DT.Rows.Count = 0 Then
                ' Both inserts for a stock code share this scope. If an exception leaves the block
                ' before Complete, disposing the scope aborts the transaction for the work
                ' enlisted in it. The exception also ends the loop, and codes handled in earlier
                ' passes stay committed.
                Using scope As New System.Transactions.TransactionScope
                    Dim ta_SecSdf As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                    ta_SecSdf.Connection = RiskkCommon.GetConnection
                    'Security Definition

                    Dim row As dsSDFDer.aaDerSecurityPdfRow = DT.NewaaDerSecurityPdfRow
                    row.qDerLink = l_strStockCode
                    row.qDerLink = l_strStockCode
                    row.qStockCode = l_strStockCode
                    ' Text fields go through ToString, so a DBNull input becomes an empty string.
                    ' The remaining fields are assigned directly and need input values that
                    ' convert to the typed columns.
                    row.qDerType = v_DT(i)("DEV_qDerType").ToString
                    row.qCPCode = v_DT(i)("DEV_CPCode").ToString
                    row.Exchange = v_DT(i)("DEV_Exchange").ToString
                    row.MaturityDate = v_DT(i)("DEV_MaturityDate")
                    row.fPriceMultiple = v_DT(i)("DEV_fPriceMultiple")
                    row.iContractMultiple = v_DT(i)("DEV_iContractMultiple")
                    row.mnSpotMthDep = v_DT(i)("DEV_mnSpotMthDep")
                    row.mnBackMthDep = v_DT(i)("DEV_mnBackMthDep")
                    row.mnSpreadDep = v_DT(i)("DEV_mnSpreadDep")
                    row.mnClearingFee = v_DT(i)("DEV_mnClearingFee")
                    row.iMaxContractLimit = v_DT(i)("DEV_iMaxContractLimit")
                    row.vaOptType_PutCall = v_DT(i)("DEV_vaOptType_PutCall").ToString
                    row.vaOptType_AE = v_DT(i)("DEV_vaOptType_AE").ToString
                    row.fStrikePrice = v_DT(i)("DEV_fStrikePrice")
                    row.vaLinkedAsset = v_DT(i)("DEV_vaLinkedAsset").ToString
                    row.fIntRate = v_DT(i)("DEV_fIntRate")
                    row.dtLCD = v_DT(i)("DEV_dtLCD")
                    row.dtNCD = v_DT(i)("DEV_dtNCD")
                    row.qCurrencyCode = v_DT(i)("DEV_qCurrencyCode").ToString
                    row.qFloatCurrency = v_DT(i)("DEV_qFloatCurrency").ToString
                    DT.Rows.Add(row)

                    AddDerSecurity(DT)

                    ' Writes the general security definition for the same code, stamped with
                    ' RiskkUtility.G_dtSysNow and the caller's name from the current WCF security
                    ' context.
                    ta_SecSdf.Insert(l_strStockCode, "N/A", "N/A", "N/A", l_strStockCode, "N/A", "DEV", "N/A", v_DT(i)("StockName"), v_DT(i)("StockName"), "DEV", "", 0, v_DT(i)("qIssuerCode"), v_DT(i)("qKLSESector"), 0, v_DT(i)("qAssetAccType"), v_DT(i)("StockCurrency"), v_DT(i)("qCountryID"), v_DT(i)("InActive"), v_DT(i)("StockCycle"), 0, v_DT(i)("ListedFlag"), v_DT(i)("IslamicFlag"), RiskkUtility.G_dtSysNow(), ServiceSecurityContext.Current.PrimaryIdentity.Name, False, 0, 2)


                    scope.Complete()
                End Using
            End If
        Next


        Return v_DT
    End Function

    Public Function GetDerType() As dsSDFDer.aaDerTypeSdfDataTable Implements ISDFDerService.GetDerType
        Dim ta As New dsSDFDerTableAdapters.aaDerTypeSdfTableAdapter
        Dim DT As New dsSDFDer.aaDerTypeSdfDataTable
        ta.Connection = RiskkCommon.GetConnection
        Return ta.GetData()
    End Function

    Public Function GetHedgeCurrByFundCode(v_qFundCode As String) As dsSDFDer.aaDerCurHedgeRatioSdfDataTable Implements ISDFDerService.GetHedgeCurrByFundCode
        Dim DT As New dsSDFDer.aaDerCurHedgeRatioSdfDataTable
        Dim TA As New dsSDFDerTableAdapters.aaDerCurHedgeRatioSdfTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        Return TA.GetHedgeCurrByFundCode(v_qFundCode)

    End Function

    Public Sub UpdateaaDerCurHedgeRatioSdf(v_DT As dsSDFDer.aaDerCurHedgeRatioSdfDataTable) Implements ISDFDerService.UpdateaaDerCurHedgeRatioSdf
        Dim TA As New dsSDFDerTableAdapters.aaDerCurHedgeRatioSdfTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Setting, TA, , v_DT)
        TA.Update(v_DT)
    End Sub

    Public Sub DeleteDataByFundByCurrency(v_qFundCode As String, v_sHedgeCurrency As String) Implements ISDFDerService.DeleteDataByFundByCurrency
        Dim ta As New dsSDFDerTableAdapters.aaDerCurHedgeRatioSdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ' With no changed table to log, the audit call receives the DELETE action and the fund and
        ' currency key values instead.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, ta, "DELETE", , {v_qFundCode, v_sHedgeCurrency})
        ta.DeleteDataByFundByCurrency(v_qFundCode, v_sHedgeCurrency)
    End Sub

    Public Function GetDataByValDateAndCurrencyPairAndSource(ByVal v_dtValDate As Date, ByVal v_qCurrencyPair As String, ByVal v_Source As Short) As dsSDFDer.aaDORDAVIOFwdCurveHstDataTable Implements ISDFDerService.GetDataByValDateAndCurrencyPairAndSource
        Dim l_DT As New dsSDFDer.aaDORDAVIOFwdCurveHstDataTable
        Dim l_TA As New dsSDFDerTableAdapters.aaDORDAVIOFwdCurveHstTableAdapter
        l_TA.Connection = RiskkCommon.GetConnection
        Return l_TA.GetDataByValDateAndCurrencyPairAndSource(v_dtValDate, v_qCurrencyPair, v_Source)
    End Function

    Public Sub UpdateaaDORDAVIOFwdCurveHst(v_DT As dsSDFDer.aaDORDAVIOFwdCurveHstDataTable) Implements ISDFDerService.UpdateaaDORDAVIOFwdCurveHst
        Dim l_TA As New dsSDFDerTableAdapters.aaDORDAVIOFwdCurveHstTableAdapter
        l_TA.Connection = RiskkCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Setting, l_TA, , v_DT)
        l_TA.Update(v_DT)
    End Sub

End Class
End Namespace
