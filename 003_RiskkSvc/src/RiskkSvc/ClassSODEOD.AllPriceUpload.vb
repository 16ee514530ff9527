' Runs one pass of price and index uploads for a cycle. It loads the configured upload source rows
' and passes each row's function code, trimmed path and process number to the import routine that
' matches the code. Every routine receives the same price date and writes its feedback into the
' shared ByRef message and error strings. The loop stops at the first routine that returns False,
' or at the first message that contains a "|" character. Only a pass that clears every row ends
' with True and the fixed completion message. The sentinel date 1 January 1900 means the caller
' gave no date, so the business date is used instead; in cycle 0 the price table is also cleared
' first.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports System.Transactions
Imports System.Data.OleDb
Imports RiskkSvc.RiskkUtility

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Returns False and sets r_sRtnErr when it aborts. It returns True when every selected row
    ''' succeeds, or when a routine's message holds "|". v_sEODCall is either "Yes" for the
    ''' end-of-day run or a value that narrows which rows are selected.
    ''' </summary>
    Function AllPriceUpload(v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByVal v_dtPriceDate As Date, v_sEODCall As String) As Boolean
        ' Starts as False so that the early abort path returns failure without any extra
        ' assignment.
        Dim bReturnValue As Boolean = False
        Dim i As Integer, iCount As Integer
        ' sFLOW stays Nothing for the end-of-day run, so no value is passed as the first selection
        ' criterion. Inside the loop it is reused to hold each row's function code.
        Dim sFLOW As String = Nothing, sPath As String, iProcess As Integer
        Dim dtPriceUploadSdf As New dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable
        Dim daPriceUploadSdf As New Global.RiskkSvc.dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter
        daPriceUploadSdf.Connection = RiskkCommon.GetConnection()
        ' Any value other than exactly "Yes" is passed as the first criterion of the row query.
        ' For example, "XLSCCY" goes to the adapter unchanged, while "Yes" leaves that argument as
        ' Nothing.
        If v_sEODCall <> "Yes" Then
            sFLOW = v_sEODCall
        End If
        ' The selection uses the cycle and a fixed 0 in the seventh position and passes Nothing
        ' for the remaining criteria. The rows come back in whatever order the adapter returns
        ' them, and that order is the order in which the imports run.
        dtPriceUploadSdf = daPriceUploadSdf.GetaaDORDAVIOPriceUploadSdfSelectByCommonCriteria(sFLOW, Nothing, v_iCycle, Nothing, Nothing, Nothing, 0, Nothing)
        With dtPriceUploadSdf
            iCount = .Rows.Count

            i = 0
            ' With the sentinel date, an empty row set is not an error. The loop simply does
            ' nothing and the method still reports full completion. Only cycle 0 clears the price
            ' table before any import runs.
            If v_dtPriceDate = "1-Jan-1900" Then
                If v_iCycle = 0 Then
                    ClearPriceTbl(v_iCycle)
                End If
            Else
                ' When an explicit date is given and no rows are selected, the method aborts with
                ' False. r_sRtnMesg is left untouched.
                If iCount = 0 Then
                    r_sRtnErr = "Abort! No Price file is active to upload. Please check Inactive Flag for Price Source."
                    AllPriceUpload = bReturnValue
                    Exit Function
                End If
            End If
            ' The sentinel is swapped for the business date only after the clearing step above.
            ' This way every import routine below receives the same real date.
            If v_dtPriceDate = "1-Jan-1900" Then
                v_dtPriceDate = GetBoBizDate(v_iCycle, 0)
            End If
            ' Loop thru each entry
            For i = 0 To .Rows.Count - 1
                ' Each row supplies three values: its dispatch code, its trimmed file path and its
                ' process number. Some routines do not take the process number.
                sFLOW = dtPriceUploadSdf(i).qFunctionName
                sPath = Trim(dtPriceUploadSdf(i).Path)
                iProcess = dtPriceUploadSdf(i).Process
                ' The reset matters because the Select Case below has no Case Else. A row whose
                ' code matches no case keeps False, and the whole run stops at the failure check.
                bReturnValue = False

                ' UCase makes the match case-insensitive. For example, a stored "csvbnd" is
                ' dispatched the same way as "CSVBND".
                Select Case UCase(sFLOW)
                    Case "CSVBND"
                        bReturnValue = ImportPriceCsvBND(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "CSVBNDCP"
                        bReturnValue = ImportPriceCsvBNDCP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "CSVBNDA"
                        bReturnValue = ImportPriceCsvBNDA(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "XLSBND"
                        ' XLSBND and XLSUTF both call ImportPriceXlsUpdate with the same
                        ' arguments.
                        bReturnValue = ImportPriceXlsUpdate(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    ' Both text codes go to the same routine, which takes no process number.
                    Case "TXTEQT", "TXTEQTDT"
                        bReturnValue = ImportPriceTxt(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "XLSCCY"
                        bReturnValue = ImportCcyXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "XLSUTF"
                        bReturnValue = ImportPriceXlsUpdate(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "XLSEQT"
                        bReturnValue = ImportPriceXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "TXTEQTDTMID"
                        bReturnValue = ImportPriceTxtDateMid(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "TXTEQTDTBID"
                        bReturnValue = ImportPriceTxtDateBid(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "UPLOADINDEX"
                        bReturnValue = UploadIndex(r_sRtnMesg, r_sRtnErr, iProcess, sPath, v_iCycle, v_dtPriceDate)
                    Case "XLSBERNAMA"
                        ' The suffix of the code after "LAST" becomes a letter string, with the
                        ' letters kept in suffix order. For example, LASTMIDBID gives "MB" and
                        ' LASTBIDMID gives "BM", while the plain code passes "".
                        bReturnValue = ImportBnXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "XLSBERNAMALASTBID"
                        bReturnValue = ImportBnXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "B")
                    Case "XLSBERNAMALASTMID"
                        bReturnValue = ImportBnXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "M")
                    Case "XLSBERNAMALASTMIDBID"
                        bReturnValue = ImportBnXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "MB")
                    Case "XLSBERNAMALASTBIDMID"
                        bReturnValue = ImportBnXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "BM")
                    Case "BULKCSVBNDWEB"
                        bReturnValue = ImportPriceBulkBondWeb(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKCSVBNDWEBURP"
                        bReturnValue = ImportPriceBulkBondWebURP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKCSVBNDWEBCP"
                        bReturnValue = ImportPriceBulkBondWebCP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKCSVBNDWEBLSTBIZ"
                        bReturnValue = ImportPriceBulkBondWebLastBizdate(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKCSVBNDWEBA"
                        bReturnValue = ImportPriceBulkBondWebA(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKCSVBNDWEBALSTBIZ"
                        bReturnValue = ImportPriceBulkBondWebALastBizdate(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKKLSEHL"
                        bReturnValue = ImportPriceTxtBulk(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "BULKKLSEHLLASTBID"
                        bReturnValue = ImportPriceTxtBulk(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "B")
                    Case "BULKKLSEHLLASTMID"
                        bReturnValue = ImportPriceTxtBulk(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "M")
                    Case "BULKKLSEHLLASTMIDBID"
                        bReturnValue = ImportPriceTxtBulk(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "MB")
                    Case "BULKKLSEHLLASTBIDMID"
                        bReturnValue = ImportPriceTxtBulk(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "BM")
                    Case "BULKKLSEVC"
                        ' This family adds "A" for an AVG suffix. For example, LASTAVGBIDMID gives
                        ' "ABM" and LASTAVGMID gives "AM".
                        bReturnValue = ImportBnXlsBulkTORVATOR(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "BULKKLSEVCLASTAVG"
                        bReturnValue = ImportBnXlsBulkTORVATOR(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "A")
                    Case "BULKKLSEVCLASTBID"
                        bReturnValue = ImportBnXlsBulkTORVATOR(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "B")
                    Case "BULKKLSEVCLASTMID"
                        bReturnValue = ImportBnXlsBulkTORVATOR(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "M")
                    Case "BULKKLSEVCLASTAVGBID"
                        bReturnValue = ImportBnXlsBulkTORVATOR(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "AB")
                    Case "BULKKLSEVCLASTAVGMID"
                        bReturnValue = ImportBnXlsBulkTORVATOR(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "AM")
                    Case "BULKKLSEVCLASTBIDMID"
                        bReturnValue = ImportBnXlsBulkTORVATOR(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "BM")
                    Case "BULKKLSEVCLASTAVGBIDMID"
                        bReturnValue = ImportBnXlsBulkTORVATOR(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "ABM")
                    Case "BULKKLSEVC2"
                        ' The same suffix-to-letter mapping is applied to the second routine of
                        ' this family.
                        bReturnValue = ImportBnXlsBulkTORVATOR2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "BULKKLSEVC2LASTAVG"
                        bReturnValue = ImportBnXlsBulkTORVATOR2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "A")
                    Case "BULKKLSEVC2LASTBID"
                        bReturnValue = ImportBnXlsBulkTORVATOR2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "B")
                    Case "BULKKLSEVC2LASTMID"
                        bReturnValue = ImportBnXlsBulkTORVATOR2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "M")
                    Case "BULKKLSEVC2LASTAVGBID"
                        bReturnValue = ImportBnXlsBulkTORVATOR2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "AB")
                    Case "BULKKLSEVC2LASTAVGMID"
                        bReturnValue = ImportBnXlsBulkTORVATOR2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "AM")
                    Case "BULKKLSEVC2LASTBIDMID"
                        bReturnValue = ImportBnXlsBulkTORVATOR2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "BM")
                    Case "BULKKLSEVC2LASTAVGBIDMID"
                        bReturnValue = ImportBnXlsBulkTORVATOR2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "ABM")
                    Case "BULKKLSEIV"
                        bReturnValue = ImportBnXlsBulkIVCAP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "BULKKLSEIVLASTBID"
                        bReturnValue = ImportBnXlsBulkIVCAP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "B")
                    Case "BULKKLSEIVLASTMID"
                        bReturnValue = ImportBnXlsBulkIVCAP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "M")
                    Case "BULKKLSEIVLASTMIDBID"
                        bReturnValue = ImportBnXlsBulkIVCAP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "MB")
                    Case "BULKKLSEIVLASTBIDMID"
                        bReturnValue = ImportBnXlsBulkIVCAP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "BM")
                    Case "BULKKLSETA"
                        ' Only the plain code and the LASTBID suffix exist here, giving "" and
                        ' "B".
                        bReturnValue = ImportPriceTxtBulkTA(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "BULKKLSETALASTBID"
                        bReturnValue = ImportPriceTxtBulkTA(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "B")
                    Case "BULKKLSEIPAM"
                        bReturnValue = ImportPriceTxtBulkCYDATRA(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "BULKKLSEIPAMLASTBID"
                        bReturnValue = ImportPriceTxtBulkCYDATRA(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "B")
                    Case "BULKVCSCBP"
                        bReturnValue = ImportPriceBulkTorvatorSCBPrice(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKKLSEBS"
                        bReturnValue = ImportPriceBulkBursaStation(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKINDEXBS"
                        bReturnValue = ImportIndicesBulkBursaStation(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKPRICEDP"
                        bReturnValue = ImportPriceBulkDP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKDPBONDWEB"
                        bReturnValue = ImportPriceBulkBondWebDP(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKBURSANVSTMB"
                        bReturnValue = ImportPriceBulkBursaNVSTMB(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKINDEXNVSTMB"
                        bReturnValue = ImportIndicesBulkNVSTMB(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKPRICEFCAMFOR"
                        bReturnValue = ImportPriceBulkFCAMFor(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKPRICEFCAMCSV"
                        bReturnValue = ImportPriceBulkFCAMCsv(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "BULKBURSAOUD"
                        bReturnValue = ImportPriceTxtBulkOUD(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "BULKCURRENCYOUD"
                        bReturnValue = ImportCcyTxtBulkOUD(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "TXTEQTDTTA"
                        bReturnValue = ImportPriceTxtTA(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "TXTEQTDTBIDTA"
                        bReturnValue = ImportPriceTxtDateBidTA(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "CSVPRICEPBSN"
                        bReturnValue = ImportPriceCsvCYMEREN(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "CSVINDEXPBSN"
                        bReturnValue = ImportIndexCsvCYMEREN(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "CSVINDEXBERNAMA"
                        ' This routine gets neither the process number nor the price date, so the
                        ' date resolved above does not reach it.
                        bReturnValue = ImportIndexCsvTxt(v_iCycle, sPath, r_sRtnMesg, r_sRtnErr)
                    Case "XLSBNDLABRE"
                        bReturnValue = ImportBndLabReXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "XLSBONDINDEXVCAM"
                        bReturnValue = ImportBondIndexTORVATORXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "XLSCCYVCSCB"
                        bReturnValue = ImportCcyXlsVCAM(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "XLSEQTIPAM"
                        bReturnValue = ImportEqtCYDATRAXls(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "XLSEQTIPAMV2"
                        bReturnValue = ImportEqtCYDATRAXlsV2(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
                    Case "ZUPDATEISSUESIZE"
                        ' The trailing empty string is passed as a fixed argument for this code.
                        bReturnValue = UpdateIssueSize2Sec(v_iCycle, sPath, iProcess, r_sRtnMesg, r_sRtnErr, v_dtPriceDate, "")
                    Case "UPDATENOMURAXENOSFAM"
                        ' Only the message strings are passed. The cycle, path, process number and
                        ' date are all ignored for this code.
                        bReturnValue = UpdateFrmTmpNorrotorXenosFAM_FWD(r_sRtnMesg, r_sRtnErr)
                    Case "UPLOADEVTDEC"
                        ' The event declaration step runs only when the call is not the end-of-day
                        ' run. In the end-of-day run it counts as a success without doing any
                        ' work.
                        If v_sEODCall <> "Yes" Then
                            bReturnValue = GetEventDeclaration(v_iCycle, r_sRtnMesg, r_sRtnErr)
                        Else
                            bReturnValue = True
                        End If
                End Select

                ' The first failing row ends the run, and any rows after it are not attempted.
                ' Rows imported earlier in the loop are not undone by this method. The routine's
                ' message text replaces r_sRtnErr.
                If bReturnValue = False Then
                    r_sRtnErr = r_sRtnMesg
                    Return bReturnValue
                End If
                ' A "|" anywhere in the message ends the run early while still returning True. The
                ' first two characters are dropped, so "0|No file" (9 characters) becomes
                ' Right(..., 7), which is "No file". The trimmed text is also copied to r_sRtnErr.
                If r_sRtnMesg.IndexOf("|") > -1 Then
                    r_sRtnMesg = Right(r_sRtnMesg, Len(r_sRtnMesg) - 2)
                    r_sRtnErr = r_sRtnMesg
                    Return bReturnValue
                End If

            Next i
        End With

        ' This point is reached only after every row has returned True without a "|" message. Any
        ' message left by the routines is overwritten.
        bReturnValue = True
        r_sRtnMesg = "100% Completed - All Price File Uploaded"
        Return bReturnValue

    End Function
End Class
End Namespace
