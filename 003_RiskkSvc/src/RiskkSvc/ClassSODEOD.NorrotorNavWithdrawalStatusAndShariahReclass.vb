' Three shared routines for start-of-day and end-of-day jobs. Two of them read spreadsheet rows
' and write them into database tables one row at a time, updating a matching row or adding a new
' one. The NAV import drives Excel through COM automation. The Shariah reclassification import
' reads an xlsx file in memory with the DevExpress spreadsheet library. The withdrawal-status
' routine only hands the business date and cycle to a database-side process.
Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Builds one file path per "NAV" upload configuration row as FilePath\FileName.&lt;date as
    ''' ddMMyyyy&gt;.xls. It reads the Norrotor_NAV sheet of each file and saves every data row as a
    ''' source 4 price for the business date.
    ''' </summary>
    Public Shared Function ImportNorrotorNAVIntoPriceSdf(ByVal v_dtBoBizDate As Date,
                                                       ByRef r_sMesg As String,
                                                       ByRef r_sErrMesg As String) As Boolean

        Const SC_NAME As String = "Norrotor_NAV"
        Dim sSourceFilePath As String

        Dim bSheetExist As Boolean
        Dim bReturn As Boolean = False
        Dim sCpCode As String = "NAV"
        Dim rtBoAAAUTPriceUploadSdf As New dsSDFSODEOD.BoAAAUTPriceUploadSdfDataTable
        Dim rtBoAAAUTPriceUploadSdfAdp As New dsSDFSODEODTableAdapters.BoAAAUTPriceUploadSdfTableAdapter
        Dim rtaaDORDAVIOPriceSdf As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim rtaaDORDAVIOPriceSdfAdp As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dtBoBizDate As Date

        ' Each adapter gets its own connection from GetConnection.
        rtBoAAAUTPriceUploadSdfAdp.Connection = GetConnection()
        rtaaDORDAVIOPriceSdfAdp.Connection = GetConnection()
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWkBk As Microsoft.Office.Interop.Excel.Workbook
        Dim iR


        dtBoBizDate = v_dtBoBizDate
        ' With no configuration rows the loop never runs and the function still returns True with
        ' "Uploaded".
        rtBoAAAUTPriceUploadSdf = rtBoAAAUTPriceUploadSdfAdp.GetDataByCpCode(sCpCode)

        Try
            For i As Integer = 0 To rtBoAAAUTPriceUploadSdf.Rows.Count - 1
                sSourceFilePath = rtBoAAAUTPriceUploadSdf(i).FilePath & "\" & rtBoAAAUTPriceUploadSdf(i).FileName & "." & Format(dtBoBizDate, "ddMMyyyy") & ".xls"

                ' A missing file ends the whole import with False. Prices from earlier files in
                ' the loop stay saved, because each row is written as soon as it is read.
                If IO.File.Exists(sSourceFilePath) = False Then
                    r_sMesg = "Source File is missing. Please check on " & sSourceFilePath
                    MsgBox(r_sMesg, MsgBoxStyle.Critical, "Source File Missing")
                    xlApp.Quit()
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)
                    Return False
                End If

                ' Stops Excel prompts that would block an unattended run.
                xlApp.DisplayAlerts = False

                ' The third argument opens the workbook read-only.
                xlWkBk = xlApp.Workbooks.Open(sSourceFilePath, , True, , , , , , , False)
                xlWkBk.Activate()
                Dim sh As Microsoft.Office.Interop.Excel.Worksheet

                ' Activating the matching sheet matters because the xlApp.Range calls below have
                ' no sheet qualifier and read the active sheet.
                For Each sh In xlWkBk.Sheets
                    If sh.Name = SC_NAME Then
                        bSheetExist = True
                        CType(sh, Microsoft.Office.Interop.Excel._Worksheet).Activate()
                        Exit For
                    Else
                        bSheetExist = False
                    End If

                Next

                If bSheetExist = False Then
                    r_sMesg = "Norrotor_NAV Sheet does not exist in " & sSourceFilePath
                    MsgBox(r_sMesg, MsgBoxStyle.Critical, "Norrotor_NAV Sheet Missing")
                    xlWkBk.Close(False)
                    xlApp.Quit()
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)
                    Return bReturn
                End If

                ' Counts the non-blank cells in column A and takes that count as the last row,
                ' with row 1 as the header. A count of 11 processes rows 2 to 11. This assumes
                ' column A has no gaps.
                Dim tR As Object = CInt(xlApp.WorksheetFunction.CountA((xlApp.Range("A:A"))))

                ' Every row saved in this run shares one key-in timestamp.
                Dim dtKeyInDate As Date = G_dtSysNow()

                For iR = 2 To tR
                    ' Looks up an existing price by business date, stock code from column E and
                    ' source 4. A hit is updated in place; otherwise a new row is prepared.
                    rtaaDORDAVIOPriceSdf = rtaaDORDAVIOPriceSdfAdp.GetDataByDateCodeSource(dtBoBizDate, Trim(xlApp.Range("E" & iR).Value), 4)
                    Dim r As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                    If rtaaDORDAVIOPriceSdf.Rows.Count = 0 Then
                        r = rtaaDORDAVIOPriceSdf.NewaaDORDAVIOPriceSdfRow
                    Else
                        r = rtaaDORDAVIOPriceSdf(0)
                    End If

                    With r
                        .PriceDate = Format(dtBoBizDate, "dd-MMM-yyyy")
                        .qStockCode = Trim(xlApp.Range("E" & iR).Value)
                        .Source = 4
                        .Del = 0.0
                        ' Column H is rounded to 9 decimal places. Text that CDbl cannot convert
                        ' throws, and the Catch reports the file as faulty.
                        .Price = Math.Round(CDbl(Trim(xlApp.Range("H" & iR).Value)), 9)
                        .YTM = 0.0
                        .Sequence = 0
                        .KeyInDate = dtKeyInDate
                        ' The key-in user comes from the WCF caller's security context, so this
                        ' needs a service call that carries one.
                        .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        ' Only a newly created row is detached. Adding it makes the adapter insert
                        ' it, while a fetched row is updated instead.
                        If r.RowState = DataRowState.Detached Then .Table.Rows.Add(r)
                    End With

                    ' Each row is saved on its own, with no transaction across rows or files.
                    rtaaDORDAVIOPriceSdfAdp.Update(r)

                Next
                xlWkBk.Close(False)

            Next

            ' Quits Excel and releases the COM reference so no Excel process is left running.
            xlApp.DisplayAlerts = False
            xlApp.Quit()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
            System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)

            r_sMesg = "Uploaded"
            bReturn = True
        Catch ex As Exception
            xlApp.DisplayAlerts = False
            xlApp.Quit()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
            System.Runtime.InteropServices.Marshal.FinalReleaseComObject(xlApp)

            WriteExceptionLogToLocalDB(ex, "ImportNorrotorNAVIntoPriceSdf - ")
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & sSourceFilePath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return bReturn
    End Function

    ''' <summary>
    ''' Passes the business date and cycle to the DBProcess adapter's EodUpdateWithdrawalStatus,
    ''' allowing it 300 seconds. True only means no exception was raised, and any exception reaches
    ''' the caller.
    ''' </summary>
    Public Shared Function EodUpdateWithdrawalStatus(v_dtBizDate As Date, v_iCycle As Integer) As Boolean

        Dim adp As New DsProEqtBoTableAdapters.DBProcessTableAdapter

        adp.Connection = GetConnection()
        adp.CommandTimeout = 300

        adp.EodUpdateWithdrawalStatus(v_dtBizDate, v_iCycle)

        Return True

    End Function


    ''' <summary>
    ''' Imports Shariah reclassification rows for one SC index from a configured xlsx file into the
    ''' reclassification transactions, keyed by date, stock code and index. When bUpdStatic is set,
    ''' it also copies each stock's Islamic flag into the security table.
    ''' </summary>
    Public Shared Function ImportShariahReclassTrn(v_sSCIndex As String,
                                                 bUpdStatic As Boolean,
                                              ByRef r_sMesg As String,
                                              ByRef r_sErrMesg As String) As Boolean

        Dim sSourceFilePath As String
        Dim bReturn As Boolean = False

        Dim rtBoDORDAVIOShariahReClassUploadPdf As New dsSDFSODEOD.BoDORDAVIOShariahReClassUploadPdfDataTable
        Dim rtBoDORDAVIOShariahReClassUploadPdfAdp As New dsSDFSODEODTableAdapters.BoDORDAVIOShariahReClassUploadPdfTableAdapter

        Dim rtDORDAVIOSecuritySdf As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        Dim rtDORDAVIOSecuritySdfAdp As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter


        rtBoDORDAVIOShariahReClassUploadPdfAdp.Connection = GetConnection()
        rtDORDAVIOSecuritySdfAdp.Connection = GetConnection()


        Dim iR

        Dim xlWB As New DevExpress.Spreadsheet.Workbook


        ' Only the first configuration row is used. With none, indexing row 0 throws inside the
        ' Try and the Catch reports the error.
        rtBoDORDAVIOShariahReClassUploadPdf = rtBoDORDAVIOShariahReClassUploadPdfAdp.GetDataBySCIndex(v_sSCIndex)


        Try
            Dim rtBoDORDAVIOShariahReClassTrn As New dsSDFSODEOD.BoDORDAVIOShariahReClassTrnDataTable
            Dim rtBoDORDAVIOShariahReClassTrnAdp As New dsSDFSODEODTableAdapters.BoDORDAVIOShariahReClassTrnTableAdapter
            rtBoDORDAVIOShariahReClassTrnAdp.Connection = GetConnection()


            sSourceFilePath = rtBoDORDAVIOShariahReClassUploadPdf(0).FilePath & "\" & rtBoDORDAVIOShariahReClassUploadPdf(0).FileName

            ' Returns False here without logging, unlike the Catch path.
            If IO.File.Exists(sSourceFilePath) = False Then
                r_sMesg = "Source File is missing. Please check on " & sSourceFilePath
                MsgBox(r_sMesg, MsgBoxStyle.Critical, "Source File Missing")
                Return False
            End If


            ' Loads the file in memory, so no Excel process is started or released.
            xlWB.LoadDocument(sSourceFilePath, DevExpress.Spreadsheet.DocumentFormat.Xlsx)

            xlWB.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

            ' Gets the used row count by writing a COUNTA formula into Z1 of the first sheet and
            ' recalculating. The file on disk is never saved, so Z1 there is untouched.
            xlWB.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            xlWB.Worksheets(0).Calculate()
            Dim tR As Object = CInt(xlWB.Worksheets(0).Range("Z1").Value.ToString)

            Dim dtKeyInDate As Date = G_dtSysNow()

            For iR = 2 To tR
                ' Columns A and B hold the date and stock code; together with the SC index they
                ' identify an existing transaction.
                rtBoDORDAVIOShariahReClassTrn = rtBoDORDAVIOShariahReClassTrnAdp.GetDataByDateStkIndexIslamic(xlWB.Worksheets(0).Range("A" & iR).Value.ToString, xlWB.Worksheets(0).Range("B" & iR).Value.ToString, v_sSCIndex)
                Dim r As dsSDFSODEOD.BoDORDAVIOShariahReClassTrnRow
                If rtBoDORDAVIOShariahReClassTrn.Rows.Count = 0 Then
                    r = rtBoDORDAVIOShariahReClassTrn.NewBoDORDAVIOShariahReClassTrnRow
                Else
                    r = rtBoDORDAVIOShariahReClassTrn(0)
                End If

                With r
                    ._Date = xlWB.Worksheets(0).Range("A" & iR).Value.ToString
                    .qStockCode = xlWB.Worksheets(0).Range("B" & iR).Value.ToString
                    .SC_Index = v_sSCIndex
                    ' Column C holds the Islamic classification.
                    .Islamic = xlWB.Worksheets(0).Range("C" & iR).Value.ToString
                    .KeyInDate = dtKeyInDate
                    .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    If r.RowState = DataRowState.Detached Then .Table.Rows.Add(r)
                End With

                rtBoDORDAVIOShariahReClassTrnAdp.Update(r)

                ' Within one row, the transaction is written first. So if the security update
                ' below fails, that transaction stays saved.
                If bUpdStatic Then
                    Dim r2 As dsSDFTran.aaDORDAVIOSecuritySdfRow
                    ' Takes the first security row for the stock code. An unknown code throws on
                    ' index 0 and stops the import, leaving earlier rows saved.
                    r2 = rtDORDAVIOSecuritySdfAdp.GetDataByStockCode(xlWB.Worksheets(0).Range("B" & iR).Value.ToString)(0)
                    With r2
                        ' CInt needs column C to be integer text.
                        .IslamicFlag = CInt(xlWB.Worksheets(0).Range("C" & iR).Value.ToString)
                        .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        .KeyInDate = dtKeyInDate
                    End With
                    rtDORDAVIOSecuritySdfAdp.Update(r2)

                End If


            Next

            r_sMesg = "Uploaded"
            bReturn = True
        Catch ex As Exception
            WriteExceptionLogToLocalDB(ex, "ImportShariahReclassTrn - ")
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & sSourceFilePath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return bReturn
    End Function


End Class
End Namespace
