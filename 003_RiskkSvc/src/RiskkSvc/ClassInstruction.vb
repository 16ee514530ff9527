' Fetches the instruction rows for one product type, converts them into a DataTable named
' "Instruction", and, when any rows come back, adds Currency, Fund and Stock text columns filled
' by per-row lookups.
Namespace RiskkSvc
Public Class ClassInstruction
    Public Shared Function GetInstructionListByProductType(ByVal v_sProductType As String) As DataTable
        Dim oDs As New DsProGenFo.FoDORDAVIOInstructionTrnDataTable
        Dim oTable As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter()

        ' The adapter's connection is set before the query so that GetDataByProductType runs on
        ' it.
        oTable.Connection = FendarenCommon.GetConnection()
        oDs = oTable.GetDataByProductType(v_sProductType)

        Dim oDt As DataTable = FendarenUtility.ConvertTableSerialization("Instruction", oDs)

        ' On an empty result the three display columns are never added, so callers must not assume
        ' they exist.
        If oDt.Rows.Count > 0 Then
            Dim oCurrencyCol As DataColumn = New DataColumn("Currency", GetType(String))
            oDt.Columns.Add(oCurrencyCol)

            Dim oFundCol As DataColumn = New DataColumn("Fund", GetType(String))
            oDt.Columns.Add(oFundCol)

            Dim oStockCol As DataColumn = New DataColumn("Stock", GetType(String))
            oDt.Columns.Add(oStockCol)

            For i As Integer = 0 To oDt.Rows.Count - 1
                ' Each row makes three lookups keyed on its codes. Fund and Stock read "code -
                ' name", so code F01 with name Growth gives "F01 - Growth".
                oDt.Rows(i)("Currency") = FendarenUtility.GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", oDt.Rows(i)("qStockCode").ToString, "")
                oDt.Rows(i)("Fund") = oDt.Rows(i)("qFundCode").ToString + " - " + FendarenUtility.GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", oDt.Rows(i)("qFundCode").ToString, "")
                oDt.Rows(i)("Stock") = oDt.Rows(i)("qStockCode").ToString + " - " + FendarenUtility.GetDesc("StockName", "aaDORDAVIOSecuritySdf", "qStockCode", oDt.Rows(i)("qStockCode").ToString, "")
            Next
        End If

        Return oDt

    End Function

End Class
End Namespace
