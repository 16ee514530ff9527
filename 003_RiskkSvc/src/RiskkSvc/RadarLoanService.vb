' Exposes loan data through IRadarLoanService, mostly as thin database calls. Each data method
' creates a typed table adapter, points it at the connection from RiskkCommon.GetConnection, runs
' one query or Update, and returns the typed DataTable. Reads and updates come in pairs for the
' same tables, so a caller can fetch rows, edit them and hand the same table back. UpdateLonMst
' and ReverseLoanEvent pass their work to a new ClassRadarLoan. The frequency and payment lookups
' map codes to list positions or text without touching the database.
Imports System.Data.SqlClient
Imports ValmeLor

Namespace RiskkSvc
Public Class RadarLoanService : Implements IRadarLoanService

    ''' <summary>
    ''' Returns the table the adapter query produces; the table created on the declaration line is
    ''' replaced, so the caller gets only the query's rows.
    ''' </summary>
    Function GetSecAgentCode(ByVal v_sSecAgentCode As String) As DSProLonBo.BoLonSecAgentSdfDataTable Implements IRadarLoanService.GetSecAgentCode
        Dim da As New DSProLonBoTableAdapters.BoLonSecAgentSdfTableAdapter
        Dim dt As New DSProLonBo.BoLonSecAgentSdfDataTable

        ' Setting the connection before the query makes the adapter run against the database
        ' RiskkCommon.GetConnection supplies rather than the adapter's own configured connection;
        ' every method here does this before its first database call.
        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetDataBySecAgentCode(v_sSecAgentCode)

        Return dt
    End Function

    ''' <summary>
    ''' Update writes each row by its RowState: Added rows are inserted, Modified rows updated,
    ''' Deleted rows removed, and Unchanged rows skipped. A caller that calls AcceptChanges on the
    ''' table before passing it in writes nothing.
    ''' </summary>
    Sub UpdateSecAgentCode(ByVal v_DT As DSProLonBo.BoLonSecAgentSdfDataTable) Implements IRadarLoanService.UpdateSecAgentCode
        Dim da As New DSProLonBoTableAdapters.BoLonSecAgentSdfTableAdapter

        da.Connection = RiskkCommon.GetConnection()
        da.Update(v_DT)
    End Sub

    Function GetBorrowerCode(ByVal v_sBorrowerCode As String) As DSProLonBo.BoLonBorrowerSdfDataTable Implements IRadarLoanService.GetBorrowerCode
        Dim da As New DSProLonBoTableAdapters.BoLonBorrowerSdfTableAdapter
        Dim dt As New DSProLonBo.BoLonBorrowerSdfDataTable

        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetDataByBorrowerCode(v_sBorrowerCode)

        Return dt
    End Function
    Sub UpdateBorrowerCode(ByVal v_DT As DSProLonBo.BoLonBorrowerSdfDataTable) Implements IRadarLoanService.UpdateBorrowerCode
        Dim da As New DSProLonBoTableAdapters.BoLonBorrowerSdfTableAdapter

        da.Connection = RiskkCommon.GetConnection()
        da.Update(v_DT)
    End Sub

    Function GetLoanAppDetails(ByVal v_sLoanAccCode As String) As DSProLonBo.BoLonApplicationSdfDataTable Implements IRadarLoanService.GetLoanAppDetails
        Dim da As New DSProLonBoTableAdapters.BoLonApplicationSdfTableAdapter
        Dim dt As New DSProLonBo.BoLonApplicationSdfDataTable

        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetDataByLoanAccCode(v_sLoanAccCode)

        Return dt
    End Function

    ''' <summary>
    ''' The application rows are saved before the Using block, so they stay written even if the
    ''' collateral step that follows fails. When v_bUpdCollateral is True, every collateral row for
    ''' ov_sLoanAccCode is deleted and replaced by ov_DTCollateral; if that table is Nothing, the
    ''' account's collateral is only deleted.
    ''' </summary>
    Sub UpdateLonApp(ByVal v_DT As DSProLonBo.BoLonApplicationSdfDataTable, ByVal v_bUpdCollateral As Boolean, _
                     Optional ByVal ov_sLoanAccCode As String = Nothing, Optional ByVal ov_DTCollateral As DSProLonBo.BoLonCollateralMstDataTable = Nothing) Implements IRadarLoanService.UpdateLonApp
        Dim da As DSProLonBoTableAdapters.BoLonApplicationSdfTableAdapter
        Dim daCollateral As DSProLonBoTableAdapters.BoLonCollateralMstTableAdapter

        da = New DSProLonBoTableAdapters.BoLonApplicationSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        da.Update(v_DT)

        If v_bUpdCollateral Then
            daCollateral = New DSProLonBoTableAdapters.BoLonCollateralMstTableAdapter
            daCollateral.Connection = RiskkCommon.GetConnection()
            ' The delete runs before the update, both in one transaction. Rows in ov_DTCollateral are
            ' set to the Added state so the update inserts them rather than updating rows that were just removed.
            Using scope As New System.Transactions.TransactionScope()
                ' The delete runs inside the scope on the collateral adapter's connection, so it
                ' rolls back together with the inserts below.
                daCollateral.DeleteDataByLoanAccCode(ov_sLoanAccCode)

                If Not ov_DTCollateral Is Nothing Then
                    ' AcceptChanges comes first because DataRow.SetAdded works only on Unchanged
                    ' rows. It also drops rows already marked Deleted, so they are not
                    ' re-inserted. Example: three rows, one Modified and two Unchanged, all become
                    ' Unchanged, then Added, and Update issues three inserts.
                    ov_DTCollateral.AcceptChanges()
                    For Each row As System.Data.DataRow In ov_DTCollateral.Rows
                        row.SetAdded()
                    Next
                    daCollateral.Update(ov_DTCollateral)
                End If
                ' If the Using block is left without reaching Complete, such as on an exception
                ' from the delete or the inserts, the transaction rolls back and the old
                ' collateral rows remain.
                scope.Complete()
            End Using
        End If
    End Sub
    ''' <summary>
    ''' All four arguments go unchanged to the adapter's GetData; how they filter the rows is
    ''' decided by that query.
    ''' </summary>
    Function GetLoanAppByLoanAccCodeNAppDate(ByVal v_sLoanAccCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, _
                                             ByVal v_sStatus As String) _
                                             As DSProLonBo.pvGetLoanAppDataForApprovalDataTable _
                                             Implements IRadarLoanService.GetLoanAppByLoanAccCodeNAppDate
        Dim da As New DSProLonBoTableAdapters.pvGetLoanAppDataForApprovalTableAdapter
        Dim dt As New DSProLonBo.pvGetLoanAppDataForApprovalDataTable

        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetData(v_sLoanAccCode, v_dtStartDate, v_dtEndDate, v_sStatus)

        Return dt
    End Function
    ''' <summary>
    ''' A fresh ClassRadarLoan is made per call, so no state carries between calls; its Boolean
    ''' result is returned as is.
    ''' </summary>
    Function UpdateLonAppMst(ByVal v_DTApp As DSProLonBo.BoLonApplicationSdfDataTable, _
                            ByVal v_DTAppMst As DSProLonBo.BoLonApplicationMstSdfDataTable) As Boolean _
                            Implements IRadarLoanService.UpdateLonAppMst

        Dim objClassRadarLoan As ClassRadarLoan

        objClassRadarLoan = New ClassRadarLoan
        Return objClassRadarLoan.UpdateLonAppMst(v_DTApp, v_DTAppMst)
    End Function
    Function GetLoanAppMstByAccCode(ByVal v_sLoanAccCode As String) As DSProLonBo.BoLonApplicationMstSdfDataTable Implements IRadarLoanService.GetLoanAppMstByAccCode
        Dim da As New DSProLonBoTableAdapters.BoLonApplicationMstSdfTableAdapter
        Dim dt As New DSProLonBo.BoLonApplicationMstSdfDataTable

        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetDataByLoanAccCode(v_sLoanAccCode)

        Return dt
    End Function
    ''' <summary>
    ''' Same account lookup as GetLoanAppMstByAccCode, but it reads through the pv adapter, so the
    ''' row shape is that adapter's table.
    ''' </summary>
    Function GetLoanAppMstByAccCodeView(ByVal v_sLoanAccCode As String) As DSProLonBo.pvBoLonApplicationMstSdfDataTable Implements IRadarLoanService.GetLoanAppMstByAccCodeView
        Dim da As New DSProLonBoTableAdapters.pvBoLonApplicationMstSdfTableAdapter
        Dim dt As New DSProLonBo.pvBoLonApplicationMstSdfDataTable

        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetDataByLoanAccCode(v_sLoanAccCode)

        Return dt
    End Function
    ''' <summary>
    ''' Loads the collateral rows for one account, the same set UpdateLonApp deletes and replaces
    ''' for that account.
    ''' </summary>
    Function GetCollateralMst(ByVal v_sLoanAccCode As String) As DSProLonBo.BoLonCollateralMstDataTable Implements IRadarLoanService.GetCollateralMst
        Dim da As New DSProLonBoTableAdapters.BoLonCollateralMstTableAdapter
        Dim dt As New DSProLonBo.BoLonCollateralMstDataTable

        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetDataByLoanAccCode(v_sLoanAccCode)

        Return dt
    End Function
    ''' <summary>
    ''' Maps a frequency code to positions 0 to 6, in the same order as the codes in GetFreqDesc.
    ''' Example: "Q" gives 3 and "SA" gives 4. Any code not listed gives -1.
    ''' </summary>
    Function GetFreqSelectedIndex(ByVal v_sCalcFreq As String) As Integer Implements IRadarLoanService.GetFreqSelectedIndex
        Dim iSelIndex As Integer = -1

        Select Case v_sCalcFreq
            Case "D"
                iSelIndex = 0
            Case "W"
                iSelIndex = 1
            Case "M"
                iSelIndex = 2
            Case "Q"
                iSelIndex = 3
            Case "SA"
                iSelIndex = 4
            Case "A"
                iSelIndex = 5
            Case "N"
                iSelIndex = 6
        End Select

        Return iSelIndex
    End Function
    ''' <summary>
    ''' Uses the same seven codes as GetFreqSelectedIndex but returns display text; any other code
    ''' returns an empty string.
    ''' </summary>
    Function GetFreqDesc(ByVal v_sFreq As String) As String Implements IRadarLoanService.GetFreqDesc
        Dim sDesc As String = ""
        Select Case v_sFreq
            Case "D"
                sDesc = "Daily"
            Case "W"
                sDesc = "Weekly"
            Case "M"
                sDesc = "Monthly"
            Case "Q"
                sDesc = "Quaerterly"
            Case "SA"
                sDesc = "Semi-Annually"
            Case "A"
                sDesc = "Annually"
            Case "N"
                sDesc = "None"
        End Select
        Return sDesc
    End Function
    ''' <summary>
    ''' Maps in the other direction, from a position 0 to 3 to text. Example: 2 gives "Principal
    ''' &amp; Interest". Any other integer returns an empty string.
    ''' </summary>
    Function GetPymtStructure(ByVal v_iPymtIndex As Integer) As String Implements IRadarLoanService.GetPymtStructure
        Dim sPymtStructure As String = ""
        Select Case v_iPymtIndex
            Case 0
                sPymtStructure = "None"
            Case 1
                sPymtStructure = "Fixed Principal"
            Case 2
                sPymtStructure = "Principal & Interest"
            Case 3
                sPymtStructure = "Scheduled Principal"
        End Select
        Return sPymtStructure
    End Function

    ''' <summary>
    ''' Filters positions by both the loan account and the fund code;
    ''' GetCurLoanHoldingForLoanMaturity adds a maturity date to the same filter.
    ''' </summary>
    Function GetCurLoanHolding(ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable Implements IRadarLoanService.GetCurLoanHolding
        Dim DT As New DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable
        Dim daPosition As DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstExtHstTableAdapter = New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstExtHstTableAdapter

        daPosition.Connection = RiskkCommon.GetConnection()
        DT = daPosition.GetCurLoanHoldingByLoanAccCodeNFundCode(v_sLoanAccCode, v_sFundCode)

        Return DT
    End Function
    Function GetCurLoanHoldingForLoanMaturity(ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String, ByVal v_dtMaturityDate As Date) As DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable Implements IRadarLoanService.GetCurLoanHoldingForLoanMaturity
        Dim DT As New DsProGenBo.pvBoDORDAVIOPositionMstExtHstDataTable
        Dim daPosition As DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstExtHstTableAdapter = New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstExtHstTableAdapter

        daPosition.Connection = RiskkCommon.GetConnection()
        DT = daPosition.GetCurLoanHoldingByLoanAccCodeNFundCodeNMatDate(v_sLoanAccCode, v_sFundCode, v_dtMaturityDate)

        Return DT
    End Function

    Function GetLoanTrn(ByVal v_sLoanAccCode As String, ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sTrnCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarLoanService.GetLoanTrn
        Dim DT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim daDORDAVIOPrTrn As DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter

        daDORDAVIOPrTrn = New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        daDORDAVIOPrTrn.Connection = RiskkCommon.GetConnection()
        ' The company comes from MdlGlobalVariable.g_CompanyID, not from the caller. v_dtTradeDate
        ' is supplied for both date arguments, and "LOAN" and "LON" are fixed filter values.
        DT = daDORDAVIOPrTrn.GetDataByLoanAccCode(MdlGlobalVariable.g_CompanyID, v_sFundCode, "LOAN", v_dtTradeDate, v_dtTradeDate, "LON", v_sLoanAccCode, v_sTrnCode)

        Return DT
    End Function
    Function ReverseLoanEvent(ByVal v_DT As DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date) _
                                As Boolean Implements IRadarLoanService.ReverseLoanEvent
        Dim objClassRadarLoan As ClassRadarLoan

        objClassRadarLoan = New ClassRadarLoan
        ' Only the accounting date, the reversal date and the table of events are passed through.
        ' The four empty strings and False are fixed for every call from this service.
        Return objClassRadarLoan.ReverseLoanEvent(v_dtAccDate, v_dtRevDate, "", "", "", "", v_DT, False)
    End Function
    ''' <summary>
    ''' Returns the rows the adapter's GetData produces for the account and v_dtCFDate, with no
    ''' further processing here.
    ''' </summary>
    Function GetLoanProjSchedule(ByVal v_sLoanAccCode As String, ByVal v_dtCFDate As Date) As DSProLonBo.spGenLoanProjScheduleDataTable _
                                        Implements IRadarLoanService.GetLoanProjSchedule
        Dim DT As New DSProLonBo.spGenLoanProjScheduleDataTable
        Dim da As DSProLonBoTableAdapters.spGenLoanProjScheduleTableAdapter
        da = New DSProLonBoTableAdapters.spGenLoanProjScheduleTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        DT = da.GetData(v_sLoanAccCode, v_dtCFDate)

        Return DT
    End Function

    ''' <summary>
    ''' The value date, the integer tenor and the account go to the adapter's GetData in that order;
    ''' the aging rows are built by that query, not in this class.
    ''' </summary>
    Function GenAgingAnalysis(ByVal v_dtValueDate As Date, ByVal v_iTenor As Integer, ByVal v_sLoanAccCode As String) As DSProLonBo.spLonAgingAnalysisDataTable Implements IRadarLoanService.GenAgingAnalysis
        Dim DT As New DSProLonBo.spLonAgingAnalysisDataTable
        Dim daAging As DSProLonBoTableAdapters.spLonAgingAnalysisTableAdapter

        daAging = New DSProLonBoTableAdapters.spLonAgingAnalysisTableAdapter
        daAging.Connection = RiskkCommon.GetConnection()

        DT = daAging.GetData(v_dtValueDate, v_iTenor, v_sLoanAccCode)

        Return DT
    End Function
End Class
End Namespace
