' Declares the WCF service contract that clients use to read and maintain price-upload settings
' and SODEODSdf script sequences, to step through and check cycle sequences, to build the cycle
' exception summary and to run the TmpNorrotor and Shariah reclass imports. Every operation
' declares ServiceFault as its fault contract. Most operations send or return typed DataTables
' from dsSDFSODEOD and the DsPro datasets, so client and service must share those generated types.
' ByRef parameters are not shared memory over WCF: their final values travel back to the client in
' the reply message.
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
''' <summary>
''' ExceptionShielding applies the Enterprise Library WCF shielding policy to every operation, so
''' unhandled service exceptions reach clients as faults. A new operation should carry the same
''' FaultContract(GetType(ServiceFault)) so that clients can receive that fault.
''' </summary>
<System.ServiceModel.ServiceContract()>
<ExceptionShielding()>
Public Interface ISDFSODEODService
    'DORDAVIOPriceUploadAdmin
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub UpdatePriceUploadSdf(ByVal v_DT As dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable)

    <OperationContract()> _
     <FaultContract(GetType(ServiceFault))> _
    Function GetPriceUploadByPks(ByVal v_strFunctionName As String, ByVal v_strPath As String, ByVal v_iCycle As Integer, ByVal v_iProcess As Integer) As dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable

    ''' <summary>
    ''' Each Optional default of Nothing becomes the type's zero value. That is 0 for the Integer
    ''' parameters, including v_sProcess, which is typed Integer despite its prefix, and
    ''' DateTime.MinValue for v_dtLastUploadDate. A caller who passes 0 therefore can't be told
    ''' apart from one who left the argument out.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetPriceUploadSettingByCommonCriteria(Optional v_sFuncName As String = Nothing, Optional ByVal v_sPath As String = Nothing, Optional ByVal v_iCycle As Integer = Nothing, Optional ByVal v_sProcess As Integer = Nothing, Optional ByVal v_iSequence As Integer = Nothing, Optional ByVal v_iUseFlag As Integer = Nothing, Optional ByVal v_iInActive As Integer = Nothing, Optional ByVal v_dtLastUploadDate As DateTime = Nothing) As dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable

    ''' <summary>
    ''' Unlike the neighbouring reads, this returns a plain DataTable, so callers reach columns by
    ''' name rather than through typed rows.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetAllPriceUploadList(v_iCycle As Integer) As DataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetScriptByCycleNRootID(ByVal v_iCycle As Integer, ByVal v_sRoot As String) As dsSDFSODEOD.BoAAASODEODSdfDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetAllScriptList() As dsSDFSODEOD.BoAAASODEODSdfDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub UpdateSequencesSdf(ByVal v_DT As dsSDFSODEOD.BoAAASODEODSdfDataTable)

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCurrentSeqRootScriptIDByCycle(ByVal v_iCycle As Integer) As String

    ''' <summary>
    ''' All six results come back through ByRef parameters, which WCF returns in the reply, so the
    ''' Sub has no return value.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub GetCycleInfoByCycleRootScriptID(ByVal v_iCycle As Integer, ByVal v_sRootScriptID As String,
                                                   ByRef r_dtBusinessDate As Date,
                                                   ByRef r_iCurrentSeq As Integer,
                                                   ByRef r_iCurrentItem As Integer,
                                                   ByRef r_iTotItem As Integer,
                                                   ByRef r_sDesc As String,
                                                   ByRef r_sEODFlag As String)


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCycleScriptListByCycleRootScriptID(ByVal v_iCycle As Integer, ByVal v_sRootScriptID As String) As dsSDFSODEOD.sp_GetCycleScriptListByCycleRootScriptIDDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCycleDesc(ByVal v_iCycle As Integer, ByVal v_iSeq As Integer) As String

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub GetMaxCycleSeq(ByRef r_iCycle1 As Integer, ByRef r_iCycle2 As Integer)

    ''' <summary>
    ''' The Boolean result and the text left in r_sErrMesg together report the outcome, so callers
    ''' should read both.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function CycleSODCheck(ByVal v_iCycle As Integer, ByVal v_bEod As Boolean, ByRef r_sErrMesg As String) As Boolean

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Sub UpdateSODSequenceTo1(ByVal v_iCycle As Integer)

    ''' <summary>
    ''' Takes fifteen values ByVal and returns six figures ByRef, plus a separate Boolean. Many
    ''' neighbouring parameters share a type (three Dates, then runs of Doubles), so a swapped pair
    ''' still compiles and has to be caught by checking the order.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetValReturn(
               ByVal v_sPrdType As String,
               ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtPurchaseDate As Date,
               ByVal v_sMstID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String,
               ByVal v_dCurMVFC As Double, ByVal v_dCurLstMVFC As Double, ByVal v_dCurrUFV As Double,
               ByVal v_dYTM As Double, ByVal v_dCostFC As Double, ByVal v_dAccruedInterest As Double,
               ByVal v_dMstUnrealGainsStock As Double, ByVal v_dMstUnrealGainsExchg As Double,
               ByRef r_dIncome As Double, ByRef r_dRealGain As Double, ByRef r_dRealGainFx As Double,
               ByRef r_dUnRealGainStock As Double, ByRef r_dUnrealGainExchg As Double, ByRef r_dValReturn As Double) As Boolean

    <OperationContract()> _
      <FaultContract(GetType(ServiceFault))> _
      Function GetFundGLCode(v_vaCOID As String, v_dtStart As Date, v_dtEnd As Date, v_qFundCode As String,
                                     v_GLCode As String) As dsSDFSODEOD.sp_SYSAdvanceRollTBCheckDataTable

    ''' <summary>
    ''' This check and the three after it return table types from DsProRskMo, DsProGenUp and
    ''' DsProGenBo rather than dsSDFSODEOD, so changing those datasets changes this contract as
    ''' well.
    ''' </summary>
    <OperationContract()> _
        <FaultContract(GetType(ServiceFault))> _
    Function CheckTranMV(v_dtBizDate As Date) As DsProRskMo.sp_GetTranMVCheckDataTable

    <OperationContract()> _
     <FaultContract(GetType(ServiceFault))> _
    Function CheckNAV(v_dtValueDate As Date, v_dtLstValueDate As Date, v_sFundCode As String) As DsProGenUp.sp_BoNAVCheckDataTable

    ''' <summary>
    ''' The argument order is the reverse of CheckNAV: here the last accounting date comes before
    ''' the current one.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCheckHolding(ByVal v_dtLstAccDate As Date, ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As DsProGenBo.sp_BoHoldingCheckDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCorpEvtcheck(v_dtAccDate As Date) As DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable


    ''' <summary>
    ''' Returns a String and fills four counters ByRef. v_iCycle is the only input and it comes
    ''' last, after the ByRef parameters.
    ''' </summary>
    <OperationContract()> _
     <FaultContract(GetType(ServiceFault))> _
    Function GenSODEODExcp(ByRef r_iWarn As Integer, ByRef r_iCritcal As Integer,
                           ByRef r_iIncompleteVal As Integer, ByRef r_iLstAvailVal As Integer,
                           v_iCycle As Integer) As String

    <OperationContract()> _
   <FaultContract(GetType(ServiceFault))> _
  Function GetValuationCheck(v_dtValDate As Date, v_sFundCode As String, v_iCycle As Integer) As DsProGenUp.sp_BoValuationCheckDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetIncompleteValList(v_sFundCode As String, v_dtValueDate As Date, v_iCycle As Integer) As DsProGenUp.pvBoDORDAVIOPositionMstHstSelectIncompleteValListDataTable

    ''' <summary>
    ''' When opt_bReval is omitted it is False. The Integer result and r_sMesg both carry the
    ''' outcome back.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function ChkUpdCycleSeq(ByVal v_iCycle As Integer, ByVal v_sScriptID As String, v_bUpd As Boolean, ByRef r_sMesg As String,
                            Optional ByVal opt_bReval As Boolean = False) As Integer

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function CheckEODFlag(v_iCycle As Integer, ByRef r_sMeg As String) As Boolean

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetSODEODProcessTypeDesc(v_sProcessTypeID As String) As dsSDFSODEOD.BoAAASODEODProcessTypeSdfDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetAdHocSODEODListByProcessID(v_sProcessTypeID As String) As dsSDFSODEOD.pBoAAASODEODAdHocSdfDataTable

    ''' <summary>
    ''' Takes an untyped DataTable together with the process type ID that the rows belong to.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function SaveSODEODAdHocSdf(v_DT As DataTable, v_sProcessTypeID As String) As Boolean

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetScriptByRootID(v_sRoot As String) As dsSDFSODEOD.BoAAASODEODSdfDataTable

    'TmpNorrotorDeut
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function ImportTmpNorrotorDeut(v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

    ''' <summary>
    ''' Has the same shape as ImportTmpNorrotorDeut above: a business date goes in, and a Boolean
    ''' comes back together with r_sMesg and r_sErrMesg, both returned ByRef.
    ''' </summary>
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function ImportTmpNorrotorCIMB(v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function ImportNorrotorNAVIntoPriceSdf(v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

    'Shariah Provision Release
    <OperationContract()> <FaultContract(GetType(ServiceFault))>
    Function ImportShariahReclassTrn(v_sSCIndex As String, bUpdStatic As Boolean, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

End Interface

End Namespace
