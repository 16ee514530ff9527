''' <summary>
''' Saves through the TableAdapters that had no insert, update or delete: each now writes its typed
''' table's columns, keyed on the columns its own queries pick one row by. Each checks the statement
''' the SQL Server stand-in received.
''' </summary>
<Collection("Service")>
Public Class TableAdapterSaveTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    ' K5
    <Fact>
    Public Sub SDFGeneral_UpdateFoDORDAVIOQuotationTrn_InsertsTheNewQuotationWithItsFiveColumns()
        Dim r_DT As New dsSDFGeneral.FoDORDAVIOQuotationTrnDataTable
        r_DT.Rows.Add("Q1", "STK1", "EQ", "CP1", #6/28/2024#)
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFGeneralService)("SDFGeneralService"), Sub(c) c.UpdateFoDORDAVIOQuotationTrn(r_DT),
            "^INSERT INTO \[FoDORDAVIOQuotationTrn\] \(\[qQuotationID\], \[qStockCode\], \[qProductType\], \[qCPCode\], \[TradeDate\]\) VALUES \(@qQuotationID, @qStockCode, @qProductType, @qCPCode, @TradeDate\) @qQuotationID='Q1', @qStockCode='STK1', @qProductType='EQ', @qCPCode='CP1', @TradeDate='2024-06-28 00:00:00'$"))
    End Sub
End Class
