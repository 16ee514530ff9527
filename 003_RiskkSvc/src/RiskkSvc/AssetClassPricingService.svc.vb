' Serves umbrella-fund setup, fund strategy, pool assignment and asset-class unit pricing to
' service callers. Simple reads and saves build a fresh typed table adapter per call, attach
' RiskkCommon.GetConnection, and return or update the typed table directly. Multi-step work such
' as strategy updates, pool assignment, closing and MAC pricing goes to a new ClassUmbrellaFund
' each time. Pool assignment rows carry the caller's identity from ServiceSecurityContext and the
' current time as audit fields. No state is shared between calls, so callers supply fund, pool and
' date on every request.
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports System.Data.DataTable



Namespace RiskkSvc
Public Class AssetClassPricingService
    Implements IAssetClassPricingService

    ''' <summary>
    ''' Returns every row from the adapter's default query, with no filter.
    ''' </summary>
    Public Function GetUFundList() As DsProGenAc.aaAAAACFundSdfDataTable Implements IAssetClassPricingService.GetUFundList
        Dim dt As New DsProGenAc.aaAAAACFundSdfDataTable
        Dim da As New DsProGenAcTableAdapters.aaAAAACFundSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection

        dt = da.GetData()
        GetUFundList = dt
    End Function

    Public Function GetUFund(v_suFUndCode As String) As DsProGenAc.aaAAAACFundSdfDataTable Implements IAssetClassPricingService.GetUFund
        Dim dt As New DsProGenAc.aaAAAACFundSdfDataTable
        Dim da As New DsProGenAcTableAdapters.aaAAAACFundSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection

        dt = da.GetDataByuFund(v_suFUndCode)
        GetUFund = dt
    End Function

    ''' <summary>
    ''' Update writes back whatever added, changed or deleted rows the caller's table holds;
    ''' unchanged rows are not sent.
    ''' </summary>
    Public Sub UpdateuFund(v_DT As DsProGenAc.aaAAAACFundSdfDataTable) Implements IAssetClassPricingService.UpdateuFund
        Dim da As New DsProGenAcTableAdapters.aaAAAACFundSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection

        da.Update(v_DT)
    End Sub

    '==STRATEGY==
    Public Function GetFundStrategy(v_dtStrategyDate As Date, v_sPoolID As String) As DsProGenAc.BoAAAACFundStrategyDataTable Implements IAssetClassPricingService.GetFundStrategy
        Dim dt As New DsProGenAc.BoAAAACFundStrategyDataTable
        Dim da As New DsProGenAcTableAdapters.BoAAAACFundStrategyTableAdapter
        da.Connection = RiskkCommon.GetConnection

        ' The middle filter is fixed at "%%", so callers can set only the date and the pool ID.
        dt = da.GetFundStrategyByDate(v_dtStrategyDate, "%%", v_sPoolID)
        GetFundStrategy = dt
    End Function

    ''' <summary>
    ''' Returns True only when ClassUmbrellaFund reports success. Otherwise the function ends
    ''' without a Return and VB yields the default False, with r_sMesg holding whatever the helper
    ''' set.
    ''' </summary>
    Public Function UpdateFundStrategy(v_dtValDate As Date, v_DT As System.Data.DataTable, v_sPoolID As String, ByRef r_sMesg As String) As Boolean Implements IAssetClassPricingService.UpdateFundStrategy
        Dim objUF As New ClassUmbrellaFund
        If objUF.UpdateFundStrategy(v_dtValDate, v_DT, v_sPoolID, r_sMesg) Then
            Return True
        End If
    End Function

    '==POOL ASSIGNED==
    Public Function GetPoolDetails(v_sPoolID As String, v_sPools As String) As DsProGenAc.BoAAAACFundPoolAssignedDataTable Implements IAssetClassPricingService.GetPoolDetails
        Dim dt As New DsProGenAc.BoAAAACFundPoolAssignedDataTable
        Dim da As New DsProGenAcTableAdapters.BoAAAACFundPoolAssignedTableAdapter
        da.Connection = RiskkCommon.GetConnection

        dt = da.GetData(v_sPoolID, v_sPools)
        GetPoolDetails = dt
    End Function
    Public Sub AddFundToPool(v_sPoolID As String, v_sPoolIDName As String, v_sPoolName As String, v_sFundCode As String, v_sDescription As String) Implements IAssetClassPricingService.AddFundToPool
        Dim dt As New DsProGenAc.BoAAAACFundPoolAssignedDataTable
        Dim da As New DsProGenAcTableAdapters.BoAAAACFundPoolAssignedTableAdapter
        da.Connection = RiskkCommon.GetConnection

        ' Each insert records server time from Now and the authenticated caller's name from
        ' ServiceSecurityContext alongside the pool and fund values.
        da.Insert(v_sPoolID, v_sPoolIDName, v_sPoolName, v_sFundCode, v_sDescription, Now, ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Sub
    Public Sub UpdateFundPoolAssigned(v_sPoolID As String, v_sPoolIDName As String, v_sPoolName As String, v_sFundCode As String, v_sDescription As String, v_sUpdateType As String) Implements IAssetClassPricingService.UpdateFundPoolAssigned
        Dim dt As New DsProGenAc.BoAAAACFundPoolAssignedDataTable
        Dim da As New DsProGenAcTableAdapters.BoAAAACFundPoolAssignedTableAdapter
        da.Connection = RiskkCommon.GetConnection

        ' The second filter here is the pool name, so the rows edited are those matching both the
        ' pool ID and v_sPoolName.
        dt = da.GetData(v_sPoolID, v_sPoolName)
        If dt.Rows.Count > 0 Then
            ' "DESC" edits only the first matching row's description and audit fields, while
            ' "POOLIDNAME" renames every matching row. Any other update type leaves the rows
            ' unchanged.
            If v_sUpdateType = "DESC" Then
                dt(0).Description = v_sDescription
                dt(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                dt(0).KeyInDate = Now
            ElseIf v_sUpdateType = "POOLIDNAME" Then
                For r As Integer = 0 To dt.Rows.Count - 1
                    dt(r).PoolIDName = v_sPoolIDName
                Next
            End If
        End If
        ' Update runs even when nothing matched or nothing changed; with no modified rows it
        ' writes nothing.
        da.Update(dt)
    End Sub

    Public Function GetPoolID(v_sPoolID As String) As DsProGenAc.pBoAAAACFundPoolAssignedGroupByPoolIDDataTable Implements IAssetClassPricingService.GetPoolID
        Dim dt As New DsProGenAc.pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
        Dim da As New DsProGenAcTableAdapters.pBoAAAACFundPoolAssignedGroupByPoolIDTableAdapter
        da.Connection = RiskkCommon.GetConnection

        dt = da.GetData(v_sPoolID)
        GetPoolID = dt
    End Function

    Public Function GetPoolIDPools(v_sPoolID As String, v_sPools As String) As DsProGenAc.BoAAAACFundPoolAssignedDataTable Implements IAssetClassPricingService.GetPoolIDPools
        Dim dt As New DsProGenAc.BoAAAACFundPoolAssignedDataTable
        Dim da As New DsProGenAcTableAdapters.BoAAAACFundPoolAssignedTableAdapter
        da.Connection = RiskkCommon.GetConnection

        dt = da.GetData(v_sPoolID, v_sPools)
        GetPoolIDPools = dt
    End Function

    ''' <summary>
    ''' Like UpdateFundStrategy, the result is True only when ClassUmbrellaFund agrees, and failure
    ''' details come back through r_sMesg.
    ''' </summary>
    Public Function AssignFundToPool(v_DT As System.Data.DataTable, ByRef r_sMesg As String) As Boolean Implements IAssetClassPricingService.AssignFundToPool
        Dim objUF As New ClassUmbrellaFund
        If objUF.AssignFundToPool(v_DT, r_sMesg) Then
            Return True
        End If
    End Function

    '==ASSET CLASS UNIT PRICING==
    Public Function GetACPricingTrnMain(v_sFundCode As String, v_dtValDate As Date, v_sPoolID As String) As DsProGenAc.pBoAAAACPricingTrnMainRecDataTable Implements IAssetClassPricingService.GetACPricingTrnMain
        Dim dt As New DsProGenAc.pBoAAAACPricingTrnMainRecDataTable
        Dim da As New DsProGenAcTableAdapters.pBoAAAACPricingTrnMainRecTableAdapter
        da.Connection = RiskkCommon.GetConnection

        ' Arguments go in fund, date, pool order here, whereas GetDataByDate in GetACPricingTrn
        ' takes the date first.
        dt = da.GetData(v_sFundCode, v_dtValDate, v_sPoolID)
        GetACPricingTrnMain = dt
    End Function

    Public Function GetACPricingTrn(v_sFundCode As String, v_dtValDate As Date, v_sPoolID As String) As DsProGenAc.BoAAAACUnitPricingTrnDataTable Implements IAssetClassPricingService.GetACPricingTrn
        Dim dt As New DsProGenAc.BoAAAACUnitPricingTrnDataTable
        Dim da As New DsProGenAcTableAdapters.BoAAAACUnitPricingTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection

        dt = da.GetDataByDate(v_dtValDate, v_sFundCode, v_sPoolID)
        GetACPricingTrn = dt
    End Function

    ''' <summary>
    ''' Writes one numeric value into the column named by v_sFieldName. That name must match a
    ''' column of the pricing table, and of the fund table when v_bFund is set, or the row indexer
    ''' throws. The Double is converted with CDec before storing.
    ''' </summary>
    Public Sub SaveParamToACTrn(v_suFundCode As String, v_dtValDate As Date, v_sFieldName As String, v_dValue As Double, v_bFund As Boolean) Implements IAssetClassPricingService.SaveParamToACTrn
        Dim daFund As New DsProGenAcTableAdapters.BoAAAACUnitPricingTrnTableAdapter
        Dim dtFund As New DsProGenAc.BoAAAACUnitPricingTrnDataTable
        daFund.Connection = RiskkCommon.GetConnection
        ' The pool argument is fixed at "%%" rather than taken from the caller. Only the first
        ' returned row is changed, and nothing is written when the query returns no rows.
        dtFund = daFund.GetDataByDate(v_dtValDate, v_suFundCode, "%%")
        If dtFund.Rows.Count > 0 Then
            dtFund(0).Item(v_sFieldName) = CDec(v_dValue)
            daFund.Update(dtFund)
        End If

        If v_bFund Then
            Dim daaFund As New DsProGenAcTableAdapters.aaAAAACFundSdfTableAdapter
            Dim dtaFund As New DsProGenAc.aaAAAACFundSdfDataTable
            daaFund.Connection = RiskkCommon.GetConnection
            dtaFund = daaFund.GetDataByuFund(v_suFundCode)
            ' The fund table holds this value under uFundMargin, so the column name is swapped
            ' before writing there. For example, a call with "Margin" and 0.5 sets Margin on the
            ' pricing row and uFundMargin on the fund row, both to 0.5.
            If v_sFieldName = "Margin" Then
                v_sFieldName = "uFundMargin"
            End If
            If dtaFund.Rows.Count > 0 Then
                dtaFund(0).Item(v_sFieldName) = CDec(v_dValue)
                daaFund.Update(dtaFund)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Forwards the same values but moves r_sMesg to the last position, in the order
    ''' ClassUmbrellaFund.CloseACPricingByFund takes them. The valuation date arrives as a string
    ''' while the pool date is a Date.
    ''' </summary>
    Public Function CloseACPricingByFund(v_suFundList As String, v_sValDate As String, ByRef r_sMesg As String, v_dtPoolDate As Date, v_sPoolID As String, v_iPoolNo As Integer) As Boolean Implements IAssetClassPricingService.CloseACPricingByFund
        Dim objUF As New ClassUmbrellaFund
        Return objUF.CloseACPricingByFund(v_suFundList, v_sValDate, v_dtPoolDate, v_sPoolID, v_iPoolNo, r_sMesg)
    End Function

    Public Function UpdateUnitNCapital(v_DT As DsProGenAc.BoAAAACUnitPricingTrnDataTable, ByRef r_sMesg As String) As Boolean Implements IAssetClassPricingService.UpdateUnitNCapital
        Dim dtable = New System.Data.DataTable
        Dim objUF As New ClassUmbrellaFund
        If objUF.UpdateUnitNCapital(v_DT, r_sMesg) Then
            Return True
        End If
    End Function

    Public Function CreateTrnNStrategy(v_suFundCode As String, v_dtLastValDate As Date, v_dtValDate As Date) As Boolean Implements IAssetClassPricingService.CreateTrnNStrategy
        Dim objUF As New ClassUmbrellaFund
        If objUF.CreateTrnNStrategy(v_suFundCode, v_dtLastValDate, v_dtValDate) Then
            Return True
        End If
    End Function


    '==BIG CHANGE IN UNIT STRATEGY==
    Public Function GetAcTrnNStrategy(v_dtValueDate As Date, v_suFundCode As String, v_sPoolID As String) As DsProGenAc.pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable Implements IAssetClassPricingService.GetAcTrnNStrategy
        Dim Acda As New DsProGenAcTableAdapters.pBoAAAACUnitPricingTrnSelectACTrnNStrategyTableAdapter
        Dim Acdt As New DsProGenAc.pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable
        Acda.Connection = RiskkCommon.GetConnection
        ' The adapter takes the fund code first, then the value date and pool ID, unlike this
        ' method's own parameter order.
        Return Acda.GetData(v_suFundCode, v_dtValueDate, v_sPoolID)
    End Function

    Public Function ChangeTrnNStgyValDate(v_arrFundList As String(), v_dtCurValDate As Date, v_dtNewValDate As Date, ByRef r_sMesg As String) As Boolean Implements IAssetClassPricingService.ChangeTrnNStgyValDate
        Dim objUF As New ClassUmbrellaFund
        If objUF.ChangeTrnNStgyValDate(v_arrFundList, v_dtCurValDate, v_dtNewValDate, r_sMesg) Then
            Return True
        End If
    End Function


    ''' <summary>
    ''' Same True-or-default-False pattern as above; r_sMesg is passed before v_sPoolID, matching
    ''' the helper's order.
    ''' </summary>
    Public Function ProcessMACPricing(v_suFundList As String, v_dtValDate As Date, v_iPoolNo As Integer, ByRef r_sMesg As String, v_sPoolID As String) As Boolean Implements IAssetClassPricingService.ProcessMACPricing
        Dim objUF As New ClassUmbrellaFund
        If objUF.ProcessMACPricing(v_suFundList, v_dtValDate, v_iPoolNo, r_sMesg, v_sPoolID) Then
            Return True
        End If
    End Function

    Public Function ProcessInvPool(v_dtValDate As Date, v_bFund As Boolean, v_suFundCode As String, v_sPoolID As String, v_iPoolNo As Integer) As System.Data.DataTable Implements IAssetClassPricingService.ProcessInvPool
        Dim dtPoolFund As New System.Data.DataTable
        Dim objUF As New ClassUmbrellaFund
        ' The DataTable comes straight from ClassUmbrellaFund, so its columns are whatever that
        ' helper builds.
        Return objUF.ProcessInvPool(v_dtValDate, v_bFund, v_suFundCode, v_sPoolID, v_iPoolNo)
    End Function

    ''' <summary>
    ''' The pool count is computed by ClassUmbrellaFund; this method adds nothing to it.
    ''' </summary>
    Public Function GetTotPoolNo(v_sPoolID As String) As Integer Implements IAssetClassPricingService.GetTotPoolNo
        Dim objUF As New ClassUmbrellaFund
        Return objUF.GetTotPoolNo(v_sPoolID)
    End Function

End Class
End Namespace
