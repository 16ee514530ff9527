' Moves expected-credit-loss data between the database and files. WriteCSV runs a generation
' stored procedure for a date and writes its rows under a fixed header to a configured CSV path.
' The two update functions each find a configured Excel workbook and drive Excel through COM to
' reshape or read it. They then load the rows into database tables and call a stored procedure
' that carries the result into master records. Both report through a ByRef message plus a Boolean,
' return False with a message when the workbook is missing, and quit and release Excel before
' returning or rethrowing.
Imports ValmeLor
Imports System.Data
Imports System.Data.SqlClient
Imports System.Transactions
Imports System.IO
Imports System.ServiceModel
Imports System.Math
Namespace RiskkSvc
Public Class ClassECL

    Public Shared Function WriteCSV(ByVal GenDate As Date) As String
        Dim theresult As String
        ' The header names are fixed, but the data values follow the order of dt.Columns, so the
        ' header lines up only while the procedure returns its columns in this order.
        Dim strBody As String = "FacilityCode,ISINCode,StockCode,OriginDate,OriginExposure,EffectiveInterestRate,CurrentExposure,CollateralTypeId,CollateralValue,LGDOverride,CreditStage,ManualRating,ManualRatingAgency,MaturityDate,ExpYr1,ExpYr2,ExpYr3,ExpYr4,ExpYr5,ExpYr6,ExpYr7,ExpYr8,ExpYr9,ExpYr10,ExpYr11,ExpYr12,ExpYr13,ExpYr14,ExpYr15,ExpYr16,ExpYr17,ExpYr18,ExpYr19,ExpYr20,ExpYr21,ExpYr22,ExpYr23,ExpYr24,ExpYr25,ExpYr26,ExpYr27,ExpYr28,ExpYr29,ExpYr30" & vbCrLf
        ' StreamWriter(path) replaces any existing file at this path, so each run overwrites the
        ' previous export.
        Dim strFilePath As String = RiskkUtility.GetSetting(g_CompanyID, "ECL_RAM_CSV_Template_Path") & ".csv"

        Dim ta As New DsProBndBoTableAdapters.sp_RAMEclGenerateTableAdapter With {.Connection = RiskkCommon.GetConnection()}
        Dim dt As DsProBndBo.sp_RAMEclGenerateDataTable = ta.GetData(GenDate)

        Dim sb As String
        For Each dr As DataRow In dt.Rows
            sb = ""
            For Each dc As DataColumn In dt.Columns
                ' Each value is written as its ToString text with no quoting, each preceded by a
                ' comma; Substring(1) then drops the leading one, so values "A" and "1" give
                ' ",A,1" and then "A,1".
                sb = sb & "," & dr(dc.ColumnName).ToString
            Next
            strBody = strBody & sb.Substring(1) & vbCrLf
        Next
        Using sw As New StreamWriter(strFilePath)
            ' strBody already ends with vbCrLf and WriteLine adds another terminator, so the file
            ' ends with one blank line.
            sw.WriteLine(strBody)
        End Using

        Return theresult
    End Function

    ''' <summary>
    ''' Reads the ECL_SPPI_Path setting, which is the path without an extension, and expects an .xls
    ''' workbook there; a missing file returns False with a skip message.
    ''' </summary>
    Public Shared Function UpdateMstWithSPPI(ByVal dtProcessDate As Date, ByRef r_sMesg As String) As Boolean
        Dim blnIsUpdated As Boolean = False

        '--------------------------------------------------------------------------------------------
        'Convert Excel To CSV
        Dim strXlsSPPI_Path As Object = RiskkUtility.GetDesc("S_Value", "_Setting", "S_Name", "ECL_SPPI_Path", "")
        Dim xlReportFile As String = strXlsSPPI_Path & ".xls"
        Dim csvReportFile As String = strXlsSPPI_Path & ".csv"
        If IO.File.Exists(xlReportFile) = False Then
            r_sMesg = Trim(strXlsSPPI_Path) & " Process Skip! File Not Found."
            Return blnIsUpdated
        End If
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application()
        Try
            Dim xlWBk As Microsoft.Office.Interop.Excel.Workbook
            xlApp.DisplayAlerts = False

            xlWBk = xlApp.Workbooks.Open(xlReportFile, ReadOnly:=True, Editable:=False)
            ' Column D of the active sheet has commas turned into periods before the CSV save, so
            ' a value such as "1,5" becomes "1.5" and cannot split into two fields when the CSV is
            ' parsed on commas below.
            xlApp.Range("D:D").Replace(",", ".")
            ' The CSV is written beside the workbook with the same base name; the parser below
            ' reads that file.
            xlWBk.SaveAs(csvReportFile, Microsoft.Office.Interop.Excel.XlFileFormat.xlCSV)
            xlWBk.Close(False)

            ''Update records to DB SPPI
            Dim ta As New DsProBndBoTableAdapters.sp_ECLUpdateMstSPPITableAdapter
            ta.Connection = RiskkCommon.GetConnection()
            ' Fields are placed by position, so the CSV column order must match the TmpBondWebSPPI
            ' column order. Every CSV line, including the first, becomes a row.
            Dim dt As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("TmpBondWebSPPI")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(csvReportFile)
                'THIS SECTION WILL FILL A DATATABLE
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim currentRow As String()
                Do While Not MyReader.EndOfData
                    currentRow = MyReader.ReadFields()
                    Dim newRowDR As DataRow = dt.NewRow()
                    For i As Integer = 0 To currentRow.Length - 1
                        newRowDR(i) = currentRow(i)
                    Next
                    dt.Rows.Add(newRowDR)
                Loop
            End Using
            '-------------------------------------------------
            ' DELETE all records and bulk insert data
            RiskkUtility.BcpIntoDBTable(dt, "TmpBondWebSPPI", True, False)

            ' The staging load must finish before this call. The caller's name comes from the WCF
            ' security context, which exists only inside a service operation.
            ta.UpdateSPPI(dtProcessDate, csvReportFile, ServiceSecurityContext.Current.PrimaryIdentity.Name)
            r_sMesg = xlReportFile & "  Updated"
            blnIsUpdated = True

            xlApp.DisplayAlerts = False
            xlApp.Quit()

            ' Collecting and waiting for finalizers lets the runtime wrappers for the workbook and
            ' range objects finalize before the application object is released, which lets the
            ' Excel process exit.
            GC.Collect()
            GC.WaitForPendingFinalizers()

            System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
            System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)

        Catch ex As Exception
            xlApp.DisplayAlerts = False
            xlApp.Quit()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
            System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)
            Throw ex
        End Try

        Return blnIsUpdated
    End Function


    ''' <summary>
    ''' Reads the ECL_RAM_PSECL_Path setting and expects an .xlsx workbook. The sheet is sorted and
    ''' extended with helper formulas, and each data row becomes one diminution-price history row.
    ''' The history for the date is replaced and then pushed into the master table.
    ''' </summary>
    Public Shared Function UpdateMstWithPSECL(ByVal dtProcessDate As Date, ByRef r_sMesg As String) As Boolean
        Dim blnIsUpdated As Boolean = False

        '--------------------------------------------------------------------------------------------
        'Convert Excel To CSV
        Dim strXlsPSECL_Path As Object = RiskkUtility.GetDesc("S_Value", "_Setting", "S_Name", "ECL_RAM_PSECL_Path", "")
        Dim xlReportFile As String = strXlsPSECL_Path & ".xlsx"
        Dim csvReportFile As String = strXlsPSECL_Path & ".csv"
        If IO.File.Exists(xlReportFile) = False Then
            r_sMesg = xlReportFile & " Process Fail! File Not Found."
            Return blnIsUpdated
        End If
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application()

        Try
            Dim xlWBk As Microsoft.Office.Interop.Excel.Workbook
            Dim intTotalRow As Integer = 0
            Dim iTotalRowSeq As Integer = 0
            Dim sPrevRowKey As String = ""

            Dim taHist As New DsProBndBoTableAdapters.BoDORDAVIODiminutionPriceHstTableAdapter() With {.Connection = RiskkCommon.GetConnection()}
            Dim dtHist As New DsProBndBo.BoDORDAVIODiminutionPriceHstDataTable()
            Dim drHist As DsProBndBo.BoDORDAVIODiminutionPriceHstRow

            xlApp.DisplayAlerts = False
            xlWBk = xlApp.Workbooks.Open(xlReportFile, ReadOnly:=True, Editable:=False)

            ' Sorting A:L by stock code (C) and then by column D, with row 1 as the header, puts
            ' rows with the same stock and book value next to each other. The duplicate-matching
            ' counter below depends on that grouping.
            xlApp.Range("A:L").Sort(xlApp.Range("C1"), Microsoft.Office.Interop.Excel.XlSortOrder.xlAscending,
                                    xlApp.Range("D1"), , Microsoft.Office.Interop.Excel.XlSortOrder.xlAscending,
                                    , Microsoft.Office.Interop.Excel.XlSortOrder.xlAscending,
                                    Microsoft.Office.Interop.Excel.XlYesNoGuess.xlYes, , ,
                                    Microsoft.Office.Interop.Excel.XlSortOrientation.xlSortColumns,
                                    Microsoft.Office.Interop.Excel.XlSortMethod.xlPinYin,
                                    Microsoft.Office.Interop.Excel.XlSortDataOption.xlSortNormal,
                                    Microsoft.Office.Interop.Excel.XlSortDataOption.xlSortNormal,
                                    Microsoft.Office.Interop.Excel.XlSortDataOption.xlSortNormal)

            ' CountA includes the header, so with a header and 50 contiguous data rows this gives
            ' 51, and the loop runs rows 2 to 51.
            intTotalRow = xlApp.WorksheetFunction.CountA(xlApp.Range("C:C"))
            ' Helper columns: N is D as a number (the book value), O is L as a number, and P is O
            ' with errors turned into 0. Row 2 is copied down to the last row, then recalculated.
            xlApp.Range("N2").Formula = "=Value(D2)"
            xlApp.Range("O2").Formula = "=Value(L2)"
            xlApp.Range("P2").Formula = "=IFERROR(O2,0)"
            xlApp.Range("N2:P2").Copy()
            xlApp.Range("N3:P" & intTotalRow).PasteSpecial()
            xlApp.Calculate()
            Dim TotalUnitQty As Double = xlApp.WorksheetFunction.Sum(xlApp.Range("N:N"))

            For r = 2 To intTotalRow
                Dim TotalCarryingAmt As Double
                If xlApp.Range("L" & r).Value <> "" Then TotalCarryingAmt = xlApp.Range("L" & r).Value


                Dim ts As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter With {.Connection = RiskkCommon.GetConnection()}
                Dim dd = ts.GetTotalFVOCIBndBVByDate(dtProcessDate).Value

                drHist = dtHist.NewBoDORDAVIODiminutionPriceHstRow
                drHist.HistoryDate = dtProcessDate
                drHist.qStockCode = xlApp.Range("C" & r).Value

                Dim taPstHst As DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter = New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter With {.Connection = RiskkCommon.GetConnection()}
                ' Holdings are looked up by date, stock code and the book value in N, converted
                ' with CInt. CInt rounds halves to even, so 1000.5 becomes 1000 and 1001.5 becomes
                ' 1002.
                Dim dtPstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable = taPstHst.GetDataForECL(dtProcessDate, drHist.qStockCode, CInt(xlApp.Range("N" & r).Value))

                ' One unmatched row aborts the whole import before any history is written, and the
                ' rows built so far are discarded.
                If dtPstHst.Rows.Count = 0 Then
                    r_sMesg = "Warning! Process Aborted!" & vbCrLf & vbCrLf & "Cannot find holding of " & drHist.qStockCode & " with bookvalue " & CInt(xlApp.Range("N" & r).Value).ToString("#,##0") & " in the system to update ECL " & vbCrLf & vbCrLf & "Have you selected the correct date to process?"

                    xlApp.DisplayAlerts = False
                    xlApp.Quit()

                    GC.Collect()
                    GC.WaitForPendingFinalizers()

                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)

                    Return blnIsUpdated

                ElseIf dtPstHst.Rows.Count > 1 Then
                    Dim sRowKey As String = drHist.qStockCode & "|" & CInt(xlApp.Range("N" & r).Value).ToString()
                    If sRowKey <> sPrevRowKey Then iTotalRowSeq = 0
                    sPrevRowKey = sRowKey
                    drHist.qMasterID = dtPstHst.Item(iTotalRowSeq).qMasterID
                    iTotalRowSeq = iTotalRowSeq + 1
                Else
                    drHist.qMasterID = dtPstHst.Item(0).qMasterID
                End If

                ' After every match for the key has been used, the sequence returns to 0, so a
                ' further row with the same key starts again at the first master ID.
                If dtPstHst.Rows.Count = iTotalRowSeq Then iTotalRowSeq = 0

                Dim dbStockTotalHoldingQty As Double = 0
                dbStockTotalHoldingQty = taPstHst.GetTotalHoldingByDateStock(dtProcessDate, drHist.qStockCode, drHist.qMasterID)
                If dbStockTotalHoldingQty > 0 Then
                    ' The unit price is the error-safe carrying amount divided by total holding,
                    ' to 12 decimals; P = 2500 with a holding of 1000 gives 2.5. A zero or
                    ' negative holding gives 0.
                    drHist.DimUnitPrice = Round(CDbl(xlApp.Range("P" & r).Value) / dbStockTotalHoldingQty, 12)
                Else
                    drHist.DimUnitPrice = 0
                End If

                drHist.KeyInDate = System.DateTime.Now
                drHist.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                dtHist.Rows.Add(drHist)
            Next

            ' The existing history for the date is deleted before the new rows are inserted, and
            ' only when at least one row was built, so a sheet with no data rows leaves earlier
            ' history in place.
            If dtHist.Rows.Count > 0 Then
                taHist.DeleteByHistoryDate(dtProcessDate)
                taHist.Update(dtHist)
            End If

            xlWBk.Close(False)
            xlApp.DisplayAlerts = False
            xlApp.Quit()

            GC.Collect()
            GC.WaitForPendingFinalizers()

            System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
            System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)
            ' Clearing xlApp makes the catch block skip Excel cleanup if the stored procedure call
            ' below fails.
            xlApp = Nothing

            'Update MST store procedure 
            Dim tsPstMstHst As DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter = New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter() With {.Connection = RiskkCommon.GetConnection()}
            ' Runs only after the history rows are saved, because it copies the diminution history
            ' for the process date into the master records.
            tsPstMstHst.ECLUpdateMstfromBoDORDAVIODiminutionPriceHst(dtProcessDate, 0, "%%", "%%")

            r_sMesg = xlReportFile & "  Updated" & vbLf & vbLf & "Please do a Bond Valuation, RollTB, " & vbLf & "RollGains, RollNAV for All Fund " & vbLf & "and All Stock from " & dtProcessDate
            blnIsUpdated = True

        Catch ex As Exception
            If xlApp IsNot Nothing Then
                xlApp.DisplayAlerts = False
                xlApp.Quit()
                GC.Collect()
                GC.WaitForPendingFinalizers()
                System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)
            End If
            Throw ex
        End Try

        Return blnIsUpdated
    End Function
End Class
End Namespace
