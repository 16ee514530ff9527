' Serves UTF order, transaction and holding data over WCF through IRadarUTFService. Saving and
' cancelling transactions, and listing orders, are forwarded to ClassUTF; transaction and holding
' reads query typed adapters on the FendarenCommon connection. The class keeps no state between
' calls.
Imports System.ServiceModel
Namespace RiskkSvc
Public Class RadarUTFService

    Implements IRadarUTFService
    ''' <summary>
    ''' Calls GetUTFOrderList on the ClassUTF type itself, with no instance, unlike the save and
    ''' cancel methods, which create one.
    ''' </summary>
    Function GetUTFOrderList(vs_FundGrp As String) As DsProUTFFo.FoUTFPositionTrnDataTable Implements IRadarUTFService.GetUTFOrderList
        GetUTFOrderList = ClassUTF.GetUTFOrderList(vs_FundGrp)
    End Function

    Function SaveUTFFoTrn(v_DT As DataTable, v_sUTFOrderID As String, v_sStockCode As String, v_sTrnCode As String, v_dtTradeDate As Date, v_dtValueDate As Date, v_dtSettleDate As Date, v_dPrice As Double, v_sUploaded As String, v_sRemarks As String, v_sCPCode As String) As Boolean Implements IRadarUTFService.SaveUTFFoTrn
        Dim CU As New ClassUTF
        Return CU.SaveUTFFoTrn(v_DT, v_sUTFOrderID, v_sStockCode, v_sTrnCode, v_dtTradeDate, v_dtValueDate, v_dtSettleDate, v_dPrice, v_sUploaded, v_sRemarks, v_sCPCode)
    End Function
    ''' <summary>
    ''' Besides the fund, trade date and upload-status filters, only transactions tied to the WCF
    ''' caller's identity name are returned.
    ''' </summary>
    Public Function GetFOUTFTrnByFundNDateNStatus(v_sFundCode As String, v_dtTradeDate As Date, v_sUploaded As String) As DsProUTFFo.FoUTFPositionTrnDataTable Implements IRadarUTFService.GetFOUTFTrnByFundNDateNStatus
        Dim dTrn As New DsProUTFFoTableAdapters.FoUTFPositionTrnTableAdapter
        Dim tblTrn As DsProUTFFo.FoUTFPositionTrnDataTable

        dTrn.Connection = FendarenCommon.GetConnection
        tblTrn = dTrn.GetDataByFundNTradeDateStatusNUserID(v_sFundCode, v_dtTradeDate, v_sUploaded, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        Return tblTrn

    End Function

    Function GetFOUTFTrnByOrderID(v_sOrderID As String) As DsProUTFFo.FoUTFPositionTrnDataTable Implements IRadarUTFService.GetFOUTFTrnByOrderID
        Dim da As New DsProUTFFoTableAdapters.FoUTFPositionTrnTableAdapter
        Dim dt As DsProUTFFo.FoUTFPositionTrnDataTable
        da.Connection = FendarenCommon.GetConnection
        dt = da.GetDataByUTFOrderID(v_sOrderID)
        Return dt
    End Function
    Function CancelFOUTFTrn(ByVal v_sUTFTrnID As String) As Boolean Implements IRadarUTFService.CancelFOUTFTrn
        Dim CU As New ClassUTF
        Return CU.CancelFOUTFTrn(v_sUTFTrnID)
    End Function


    ''' <summary>
    ''' Returns 0 when the holding query finds no row, and otherwise the first row's UnitFaceValue,
    ''' ignoring any further rows. The company comes from g_CompanyID and is passed ahead of the
    ''' stock code and fund code, which are passed in the reverse of this method's parameter order.
    ''' </summary>
    Public Function GetCurentUTFHolding(v_sFundCode As String, v_sStockCode As String) As Decimal Implements IRadarUTFService.GetCurentUTFHolding
        Dim da As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentUTFHoldingTableAdapter
        Dim dt As New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentUTFHoldingDataTable
        da.Connection = FendarenCommon.GetConnection
        dt = da.GetData(g_CompanyID, v_sStockCode, v_sFundCode)

        If dt.Rows.Count = 0 Then
            Return 0
        Else
            Return dt(0).UnitFaceValue
        End If
    End Function
End Class
End Namespace
