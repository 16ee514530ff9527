' Reverses a margin posting by reading the manual journal rows stored under the given GL key and,
' when any exist, saving two offsetting pending rows built from the first one. Both new rows share
' one JV journal number, fund, currency, accounting date and trial balance reference. One row
' posts the negated amount to the account ending 200900 and the other posts the original amount to
' 500000. Returns True after the pair is saved, and False when nothing matches.
Imports System.Data.SqlClient
Imports ValmeLor.ModuleCommon
Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue

    Public Function ReverseMargin(ByVal v_sqEventID As String) As Boolean
        Dim oReverse As New ClassReverse

        Dim taManualJournal As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim dt As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        ReverseMargin = False
        taManualJournal.Connection = GetConnection()
        ' Only the first returned row is used, even if several match the key.
        dt = taManualJournal.GetDataByGLKey(v_sqEventID)
        If dt.Rows.Count > 0 Then
            Dim iFundCycle As Object = GetFundCycle(dt(0).qFundCode)
            ' The JV number is fetched once so both rows carry the same JournalID.
            Dim sRunNoJV As String = RiskkRunNo(g_CompanyID, "JV")
            Dim v_qFundPrefix As String = GetDesc("FundPrefix", "aaDORDAVIOFundSdf", "qFundCode", dt(0).qFundCode, "")
            Dim oManualJournal As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
            Dim taManualJournal2 As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
            Dim dr As DsProGenBo.BoDORDAVIOManualJournalTrnRow = oManualJournal.NewBoDORDAVIOManualJournalTrnRow()
            taManualJournal2.Connection = GetConnection()
            Dim oMacro As New ClassAccounting

            Dim v_sqAccDate As Date = dt(0).AccDate
            With dr
                .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                .JournalID = sRunNoJV
                ' For example, fund prefix "F1" and currency "USD" give "F1-USD000-200900".
                .GLCode = v_qFundPrefix & "-" & dt(0).qCurrencyCode & "000-200900"
                .qFundCode = dt(0).qFundCode
                .qCurrencyCode = dt(0).qCurrencyCode
                .AccDate = v_sqAccDate
                .Description = "REVERSE " & dt(0).Description
                ' An original amount of 1000 becomes -1000 here and +1000 on the second row, so
                ' the pair nets to zero.
                .Amount = dt(0).Amount * -1
                .TrialBalanceRef = dt(0).TrialBalanceRef
                .UnitPricingFlag = CommonFunctionOption.No
                .ApprovalStatus = "P"
                .AppDtTime = "1-1-1900"
                .AppOrRejBy = "N/A"
                .AutoPostFlag = 0
                ' This runs after the fields above are set, so it receives a filled row, apart
                ' from the key-in fields assigned below.
                .BCC = oMacro.MJWeKnowUDont(dr)

                .KeyInDate = G_dtSysNow()
                .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            End With
            oManualJournal.Rows.Add(dr)

            ' A new row is needed because dr still refers to the first row already added.
            dr = oManualJournal.NewBoDORDAVIOManualJournalTrnRow()
            With dr
                .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                .JournalID = sRunNoJV
                .GLCode = v_qFundPrefix & "-" & dt(0).qCurrencyCode & "000-500000"
                .qFundCode = dt(0).qFundCode
                .qCurrencyCode = dt(0).qCurrencyCode
                .AccDate = v_sqAccDate
                .Description = "REVERSE " & dt(0).Description
                .Amount = dt(0).Amount
                .TrialBalanceRef = dt(0).TrialBalanceRef
                .UnitPricingFlag = CommonFunctionOption.No
                .ApprovalStatus = "P"
                .AppDtTime = "1-1-1900"
                .AppOrRejBy = "N/A"
                .AutoPostFlag = 0
                .BCC = oMacro.MJWeKnowUDont(dr)

                .KeyInDate = G_dtSysNow()
                .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            End With
            oManualJournal.Rows.Add(dr)
            ' Both rows are written in one Update call, and an exception here leaves the result
            ' False.
            taManualJournal2.Update(oManualJournal)
            ReverseMargin = True
        End If
    End Function
End Class
End Namespace
