' Reads a subscription/redemption spreadsheet from the configured import folder and appends one
' cash transaction row to the caller's v_DTFoTrn table for each completed, non-cancelled line. The
' header is located by the text "Settlement Reference No" in column A, and data rows start
' directly beneath it. Column M decides the direction, giving a positive or a negated amount, and
' the fund's UT flag picks the transaction code. Rows stay in the caller's table even if a later
' row throws, and the function returns True whenever it reaches the end.
Imports DevExpress.Spreadsheet

Imports RiskkSvc.DsProGenFo
Imports ValmeLor
Imports ValmeLor.DsProGenFo
Imports ValmeLor.DsProGenTrading
Imports ValmeLor.MdlGlobalVariable
Imports ValmeLor.MdlConstant
Imports ValmeLor.MdlEnumeration
Imports RiskkSvc.DsProGeniPRILEDORTableAdapters

Namespace RiskkSvc
Partial Public Class ClassIntegration

#Region "Subscription /Redemption"

    Public Shared Function ImportXenosSubscriptionRedemption(v_sFileName As String, v_sFileCategory As String, v_sBatchID As String, ByRef v_DTFoTrn As DsProGenFo.FoDORDAVIOTransactionTrnDataTable, v_iCycle As Integer) As Boolean
        ' The setting is joined to the file name with nothing in between, so it must already end
        ' in a path separator.
        Dim sImportPath = RiskkUtility.GetSetting(g_CompanyID, "XenosPath")
        Using workbook As New Workbook()
        Dim dRFBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)

        ' The file is always read as legacy Xls, whatever its extension.
        workbook.LoadDocument(sImportPath + v_sFileName, DevExpress.Spreadsheet.DocumentFormat.Xls)

        ' Both loops treat this count as the exclusive upper bound of 0-based row indexes.
        Dim iLastRowIndex As Integer = workbook.Worksheets.ActiveWorksheet.GetUsedRange().RowCount
        Dim iBlankRow As Integer

        'Check Header Row
        For i As Integer = 0 To iLastRowIndex - 1
            ' The match is exact and case-sensitive after trimming, so a header with different
            ' wording is not found.
            If workbook.Worksheets.ActiveWorksheet.Columns("A")(i).DisplayText.Trim().ToString() = "Settlement Reference No" Then
                iBlankRow = i + 1
                Exit For
            End If
        Next

        Dim r As Integer
        ' If no header was found, iBlankRow keeps its default of 0 and scanning starts from the
        ' first row.
        r = iBlankRow
        For i As Integer = r To iLastRowIndex - 1
            ' The first empty column A cell ends the import, so rows after a gap are never read.
            If workbook.Worksheets.ActiveWorksheet.Columns("A")(i).Value.IsEmpty Then
                Exit For
            Else
                ' A row is taken only when column AD is "COMPLETE" and column AE is not "CXL".
                If Not workbook.Worksheets.ActiveWorksheet.Columns("AE")(i).DisplayText.Trim().ToString() = "CXL" _
                AndAlso workbook.Worksheets.ActiveWorksheet.Columns("AD")(i).DisplayText.Trim().ToString() = "COMPLETE" Then
                    ' "Cash Free Receipt" rows keep the amount positive with code CB or CR, and
                    ' every other completed row is negated with code CC or CN.
                    If workbook.Worksheets.ActiveWorksheet.Columns("M")(i).DisplayText.Trim().ToString() = "Cash Free Receipt" Then
                        Dim drNewRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                        drNewRow.qBatchID = v_sBatchID
                        drNewRow.qProductType = "CSH"
                        drNewRow.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns("B")(i).DisplayText.Trim().ToString()
                        ' Column W supplies both the stock code suffix and SettCurrency, so "USD"
                        ' gives "CAP*USD".
                        drNewRow.qStockCode = "CAP*" & workbook.Worksheets.ActiveWorksheet.Columns("W")(i).DisplayText.Trim().ToString()
                        ' Funds flagged 1 also get RecordSeq 2, and other funds keep whatever
                        ' sequence InitFoDORDAVIOTransactionTrnRow set.
                        If RiskkUtility.GetFundUTFlag(drNewRow.qFundCode) = 1 Then
                            drNewRow.qTrnCode = "CB"
                            drNewRow.RecordSeq = 2 'CB come in second sequence
                        Else
                            drNewRow.qTrnCode = "CR"
                        End If
                        drNewRow.qCPCode = workbook.Worksheets.ActiveWorksheet.Columns("AH")(i).DisplayText.Trim().ToString()
                        drNewRow.qUniqueRef = workbook.Worksheets.ActiveWorksheet.Columns("A")(i).DisplayText.Trim().ToString()
                        drNewRow.SettCurrency = workbook.Worksheets.ActiveWorksheet.Columns("W")(i).DisplayText.Trim().ToString()
                        ' The display text goes through CDbl, so it is parsed with the current
                        ' culture, and a non-numeric cell throws and ends the whole import.
                        drNewRow.UnitFaceValue = CDec(CDbl(workbook.Worksheets.ActiveWorksheet.Columns("X")(i).DisplayText))
                        ' With a price of 1, gross and net proceeds both equal the face value.
                        drNewRow.TranPrice = 1.0
                        drNewRow.GrossProceed = drNewRow.UnitFaceValue
                        drNewRow.NetProceed = drNewRow.UnitFaceValue
                        ' The parse result is ignored, so a column F value not in yyyyMMdd form
                        ' does not stop the row from being added.
                        Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("F")(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drNewRow.AccDate)
                        Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("F")(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drNewRow.TradeDate)
                        Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("AL")(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drNewRow.SettleDate)
                        drNewRow.FileCategory = v_sFileCategory
                        ' The row is added only after all of its fields are filled.
                        v_DTFoTrn.Rows.Add(drNewRow)
                    Else
                        Dim drNewRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                        drNewRow.qBatchID = v_sBatchID
                        drNewRow.qProductType = "CSH"
                        drNewRow.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns("B")(i).DisplayText.Trim().ToString()
                        drNewRow.qStockCode = "CAP*" & workbook.Worksheets.ActiveWorksheet.Columns("W")(i).DisplayText.Trim().ToString()
                        If RiskkUtility.GetFundUTFlag(drNewRow.qFundCode) = 1 Then
                            drNewRow.qTrnCode = "CC"
                            drNewRow.RecordSeq = 2
                        Else
                            drNewRow.qTrnCode = "CN"
                        End If
                        drNewRow.qCPCode = workbook.Worksheets.ActiveWorksheet.Columns("AH")(i).DisplayText.Trim().ToString()
                        drNewRow.qUniqueRef = workbook.Worksheets.ActiveWorksheet.Columns("A")(i).DisplayText.Trim().ToString()
                        drNewRow.SettCurrency = workbook.Worksheets.ActiveWorksheet.Columns("W")(i).DisplayText.Trim().ToString()
                        ' The amount is negated here, so an X value of 250 is stored as -250 in
                        ' face value, gross and net proceeds.
                        drNewRow.UnitFaceValue = CDec(CDbl(workbook.Worksheets.ActiveWorksheet.Columns("X")(i).DisplayText) * (-1))

                        drNewRow.TranPrice = 1.0
                        drNewRow.GrossProceed = drNewRow.UnitFaceValue
                        drNewRow.NetProceed = drNewRow.UnitFaceValue
                        Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("F")(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drNewRow.AccDate)
                        Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("F")(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drNewRow.TradeDate)
                        Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("AL")(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drNewRow.SettleDate)
                        drNewRow.FileCategory = v_sFileCategory
                        v_DTFoTrn.Rows.Add(drNewRow)
                    End If
                End If
            End If
        Next
        End Using

        ' Failures surface as exceptions, since no path returns False.
        Return True
    End Function

#End Region

End Class
End Namespace
