' Exposes reference data from the dsSDFCommon typed dataset as the operations of
' ISDFCommonService: cities, states, countries, companies, currencies, holidays, sectors,
' exchanges and data types. It also offers a dynamic lookup and a pass-through query. Each method
' creates a new adapter, sets its Connection from FendarenCommon.GetConnection, then runs one
' query or saves a table. The holiday writes build their own tables. Adds create one new row
' stamped with a RiskkRunNo ID, G_dtSysNow and the caller's identity, while deletes load the
' matching rows and mark them deleted. Both kinds then audit through ClassAudit.AuditLog before
' Update writes the table.
Imports System.ServiceModel
Imports System.Data.SqlClient

Namespace RiskkSvc
Public Class SDFCommonService
    Implements ISDFCommonService

    Public Function GetCity(CountryID As String, StateID As String) As dsSDFCommon.aaDORDAVIOCitySdfDataTable Implements ISDFCommonService.GetCity
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCitySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCommon.aaDORDAVIOCitySdfDataTable
        ds = tasv.GetDataByCountryState(CountryID, StateID)
        Return ds
    End Function
    ''' <summary>
    ''' Audited under the Enquiry category, while the holiday writes below use Setting. The table's
    ''' row states decide what Update writes.
    ''' </summary>
    Public Sub UpdateCompany(DT As dsSDFCommon.aaDORDAVIOCompanySdfDataTable) Implements ISDFCommonService.UpdateCompany
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCompanySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, tasv, , DT)
        tasv.Update(DT)
    End Sub
    Public Function GetCompany() As dsSDFCommon.aaDORDAVIOCompanySdfDataTable Implements ISDFCommonService.GetCompany
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCompanySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As dsSDFCommon.aaDORDAVIOCompanySdfDataTable
        ds = tasv.GetData()
        Return ds
    End Function
    Public Function GetCompanyByID(v_strCompanyID As String) As dsSDFCommon.aaDORDAVIOCompanySdfDataTable Implements ISDFCommonService.GetCompanyByID
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCompanySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As dsSDFCommon.aaDORDAVIOCompanySdfDataTable
        ds = tasv.GetDataByID(v_strCompanyID)
        Return ds
    End Function
    Public Function GetCurrency() As dsSDFCommon.aaDORDAVIOCurrencySdfDataTable Implements ISDFCommonService.GetCurrency
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As dsSDFCommon.aaDORDAVIOCurrencySdfDataTable
        ds = tasv.GetData
        Return ds
    End Function
    ''' <summary>
    ''' v_sSelectTop is either left empty, so nothing is appended, or gets a space and the
    ''' LookUpCount setting added. For example, "TOP" with a setting of 50 becomes "TOP 50".
    ''' </summary>
    Public Function GetCurrencyLookUp(v_sCurrencyCode As String, v_sSelectTop As String) As dsSDFCommon.paaDORDAVIOCurrencySdfLookUpDataTable Implements ISDFCommonService.GetCurrencyLookUp
        Dim tasv As New dsSDFCommonTableAdapters.paaDORDAVIOCurrencySdfLookUpTableAdapter
        Dim ds As New dsSDFCommon.paaDORDAVIOCurrencySdfLookUpDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ' CInt converts the setting first, so a setting that is not numeric raises an
        ' InvalidCastException before any query runs. GetLookUpDataDynamically appends the setting
        ' text without this conversion.
        If v_sSelectTop <> "" Then v_sSelectTop &= " " & CInt(FendarenUtility.GetSetting(g_CompanyID, "LookUpCount"))
        ds = tasv.GetLookUpData(v_sCurrencyCode, v_sSelectTop)
        Return ds
    End Function
    Public Function GetAllCurrency() As dsSDFCommon.paaDORDAVIOCurrencySdfLookUpDataTable Implements ISDFCommonService.GetAllCurrency
        Dim tasv As New dsSDFCommonTableAdapters.paaDORDAVIOCurrencySdfLookUpTableAdapter
        Dim ds As New dsSDFCommon.paaDORDAVIOCurrencySdfLookUpDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetAllCurrency
        Return ds
    End Function
    Public Function GetCountry() As dsSDFCommon.aaDORDAVIOCountrySdfDataTable Implements ISDFCommonService.GetCountry
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCountrySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCommon.aaDORDAVIOCountrySdfDataTable
        ' Fills a table created here rather than taking one from GetData, and returns every
        ' country row the adapter's fill query yields.
        tasv.Fill(ds)
        Return ds
    End Function
    Public Function GetCommonHoliday(CountryID As String) As dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable Implements ISDFCommonService.GetCommonHoliday
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCommonHolidaySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable
        ds = tasv.GetDataByCountry(CountryID)
        Return ds
    End Function

    ''' <summary>
    ''' Common holidays are stored by day and month only, while public holidays keep the full Date,
    ''' so the two kinds are saved and matched differently.
    ''' </summary>
    Public Sub AddCommonHoliday(CountryID As String, HolidayDate As Date, Description As String) _
                                Implements ISDFCommonService.AddCommonHoliday
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCommonHolidaySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim str As String
        Dim Id As String
        ' The ID is taken from RiskkRunNo for g_CompanyID and "CH" before the row exists.
        ' AddPublicHoliday uses "PH" the same way.
        Id = FendarenUtility.RiskkRunNo(g_CompanyID, "CH")
        ' Builds DDMM text with the year dropped. For day 5 of month 3, "05" & "03" gives "0503".
        ' DeleteCommonHoliday builds the same text, so its lookup matches rows saved here.
        str = Format(HolidayDate.Day, "00") & Format(HolidayDate.Month, "00")

        Dim ds As New dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable
        Dim dr As dsSDFCommon.aaDORDAVIOCommonHolidaySdfRow
        dr = ds.NewaaDORDAVIOCommonHolidaySdfRow
        dr.qComHolidayID = Id
        dr.ComHolidayDesc = Description
        dr.ComHolidayDate = str
        dr.qCountryID = CountryID
        ' KeyInDate comes from G_dtSysNow, whereas InsertCshCounterParty in the cash service uses
        ' Now.
        dr.KeyInDate = FendarenUtility.G_dtSysNow()
        dr.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
        ' The row must be added before auditing and Update. A row from NewRow is detached until
        ' added, so Update would write nothing.
        ds.Rows.Add(dr)
        ' Audit sees the table while the row is still marked Added, because a successful Update
        ' accepts the change afterwards.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, tasv, , ds)
        tasv.Update(ds)
    End Sub
    Public Sub DeleteCommonHoliday(CountryID As String, HolidayDate As Date) _
                                Implements ISDFCommonService.DeleteCommonHoliday
        Dim str As String
        ' Same DDMM form as AddCommonHoliday, so every year of HolidayDate yields the same text
        ' and removes the same rows.
        str = Format(HolidayDate.Day, "00") & Format(HolidayDate.Month, "00")
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCommonHolidaySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable
        ds = tasv.GetDataByCountryHol(CountryID, str)
        Dim intCtr As Integer
        ' Rows loaded from the database are Unchanged, so Delete only marks them Deleted and
        ' leaves them in Rows. Count and the indexes therefore stay stable through the loop, and
        ' Update then issues the deletes. If no row matches, the loop is empty and Update has
        ' nothing to write.
        For intCtr = 0 To ds.Rows.Count - 1
            ds(intCtr).Delete()
        Next
        ClassAudit.AuditLog(ClassAudit.Category.Setting, tasv, , ds)
        tasv.Update(ds)
    End Sub
    ''' <summary>
    ''' v_dtDate is passed on unchanged as text. DeleteCommonHoliday gives this same query the DDMM
    ''' form, so a caller needs that form to match stored rows.
    ''' </summary>
    Public Function GetCommonHolidayByHol(CountryID As String, v_dtDate As String) As dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable Implements ISDFCommonService.GetCommonHolidayByHol
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOCommonHolidaySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable
        ds = tasv.GetDataByCountryHol(CountryID, v_dtDate)
        Return ds
    End Function
    Public Function GetHoliday(CountryID As String, StateID As String, Year As Integer) As dsSDFCommon.aaDORDAVIOHolidaySdfDataTable Implements ISDFCommonService.GetHoliday
        Try
            Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOHolidaySdfTableAdapter
            tasv.Connection = FendarenCommon.GetConnection
            Dim ds As New dsSDFCommon.aaDORDAVIOHolidaySdfDataTable
            ' For Year Y the range runs from 1 Jan Y to 1 Jan Y+1 minus one day, which is 31 Dec
            ' Y, so one calendar year is read. Year must lie in 1 to 9998, since New Date(Year +
            ' 1, 1, 1) throws above year 9999.
            Dim newYear As New Date(Year, 1, 1)
            Dim nextYear As New Date(Year + 1, 1, 1)
            nextYear = nextYear.Subtract(New System.TimeSpan(1, 0, 0, 0))
            ds = tasv.GetDataByCountryState(CountryID, StateID, newYear, nextYear)
            Return ds
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub AddPublicHoliday(CountryID As String, StateID As String, HolidayDate As Date, Description As String) _
                                Implements ISDFCommonService.AddPublicHoliday
        Try
            Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOHolidaySdfTableAdapter
            tasv.Connection = FendarenCommon.GetConnection
            Dim Id As String
            Id = FendarenUtility.RiskkRunNo(g_CompanyID, "PH")

            Dim ds As New dsSDFCommon.aaDORDAVIOHolidaySdfDataTable
            Dim dr As dsSDFCommon.aaDORDAVIOHolidaySdfRow
            dr = ds.NewaaDORDAVIOHolidaySdfRow
            dr.qHolidayCodeID = Id
            dr.HolidayDesc = Description
            dr.qStateID = StateID
            ' Stores the full Date, year included, unlike the DDMM text used for common holidays.
            dr.HolidayDate = HolidayDate
            dr.qCountryID = CountryID
            dr.KeyInDate = FendarenUtility.G_dtSysNow()
            dr.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            ds.Rows.Add(dr)
            ClassAudit.AuditLog(ClassAudit.Category.Setting, tasv, , ds)
            tasv.Update(ds)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    Public Sub DeletePublicHoliday(CountryID As String, StateID As String, HolidayDate As Date) _
                                Implements ISDFCommonService.DeletePublicHoliday
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOHolidaySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCommon.aaDORDAVIOHolidaySdfDataTable
        ' HolidayDate is both the start and the end of the range query that GetHoliday uses,
        ' narrowing it to that one date for the given country and state.
        ds = tasv.GetDataByCountryState(CountryID, StateID, HolidayDate, HolidayDate)
        Dim intRow As Integer
        ' Deleting by index is stable for the same reason as in DeleteCommonHoliday: Unchanged
        ' rows stay in Rows, marked Deleted, until Update runs.
        For intRow = 0 To ds.Rows.Count - 1
            ds(intRow).Delete()
        Next
        ClassAudit.AuditLog(ClassAudit.Category.Setting, tasv, , ds)
        tasv.Update(ds)
    End Sub
    Public Function GetHolidayByCountryHol(CountryID As String, v_dtDate As Date) As dsSDFCommon.aaDORDAVIOHolidaySdfDataTable Implements ISDFCommonService.GetHolidayByCountryHol
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOHolidaySdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCommon.aaDORDAVIOHolidaySdfDataTable
        ' Unlike GetCommonHolidayByHol, the date here is a Date, since public holidays keep the
        ' full date.
        ds = tasv.GetDataByCountryHol(CountryID, v_dtDate)
        Return ds
    End Function
    Public Function Get3YrsHoliday(CountryID As String, StateID As String, Year As Integer) As dsSDFCommon.aaDORDAVIOHolidaySdfDataTable Implements ISDFCommonService.Get3YrsHoliday
        Try

            Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOHolidaySdfTableAdapter
            tasv.Connection = FendarenCommon.GetConnection
            Dim ds As New dsSDFCommon.aaDORDAVIOHolidaySdfDataTable
            ' For Year Y the range is 1 Jan Y-1 through 31 Dec Y+1, covering the year before, the
            ' year itself and the year after. Year must lie in 2 to 9998, or one of the Date
            ' constructors throws.
            Dim newYear As New Date(Year - 1, 1, 1)
            Dim nextYear As New Date(Year + 1, 12, 31)
            ds = tasv.GetDataByCountryState(CountryID, StateID, newYear, nextYear)
            Return ds
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function GetState(CountryID As String) As dsSDFCommon.aaDORDAVIOStateSdfDataTable Implements ISDFCommonService.GetState
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOStateSdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCommon.aaDORDAVIOStateSdfDataTable
        ' CountryID is the only filter, so the result holds every state row of that country.
        ds = tasv.GetDataByCountry(CountryID)
        Return ds
    End Function
    Public Function GetSectorKLSE() As dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable Implements ISDFCommonService.GetSectorKLSE
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOSectorKLSESdfTableAdapter
        Dim ds As New dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetData()
        Return ds
    End Function

    Function GetKLSESectorBySector(SectorCode As String) As dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable Implements ISDFCommonService.GetKLSESectorBySector
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOSectorKLSESdfTableAdapter
        Dim ds As New dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ' Reads the same KLSE sector table as GetSectorKLSE, narrowed to the one SectorCode.
        ds = tasv.GetDataBySector(SectorCode)
        Return ds
    End Function

    Function GetSectorDetailsbySectorList(v_sSectorList As String) As dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable Implements ISDFCommonService.GetSectorDetailsbySectorList
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOSectorKLSESdfTableAdapter
        Dim ds As New dsSDFCommon.aaDORDAVIOSectorKLSESdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ' v_sSectorList reaches GetDataBySectorList as one string. This method neither splits it
        ' nor checks it.
        ds = tasv.GetDataBySectorList(v_sSectorList)
        Return ds
    End Function

    Public Function GetInternalSector() As dsSDFCommon.aaDORDAVIOSectorInternalSdfDataTable Implements ISDFCommonService.GetInternalSector

        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOSectorInternalSdfTableAdapter
        Dim ds As New dsSDFCommon.aaDORDAVIOSectorInternalSdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetData()
        Return ds

    End Function
    Public Function GetDataTypes() As dsSDFCommon.aaDORDAVIODataTypeSdfDataTable Implements ISDFCommonService.GetDataTypes
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIODataTypeSdfTableAdapter
        Dim ds As New dsSDFCommon.aaDORDAVIODataTypeSdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetData
        Return ds
    End Function
    Public Function GetaaDORDAVIOExchangeSdf() As dsSDFCommon.aaDORDAVIOExchangeSdfDataTable Implements ISDFCommonService.GetaaDORDAVIOExchangeSdf
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As dsSDFCommon.aaDORDAVIOExchangeSdfDataTable
        ds = tasv.GetData()
        Return ds
    End Function
    Public Function GetaaDORDAVIOExchangeSdfByExchangeCode(v_sExchangeCode As String) As dsSDFCommon.aaDORDAVIOExchangeSdfDataTable Implements ISDFCommonService.GetaaDORDAVIOExchangeSdfByExchangeCode
        Dim tasv As New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As dsSDFCommon.aaDORDAVIOExchangeSdfDataTable
        ds = tasv.GetDataByExchgCode(v_sExchangeCode)
        Return ds
    End Function

    ''' <summary>
    ''' Only v_sValue and v_sSelectTop are adjusted here. The table, column, extra-column and
    ''' condition arguments pass through exactly as given.
    ''' </summary>
    Public Function GetLookUpDataDynamically(v_sTableName As String, v_sCode As String, v_sDescription As String, _
                                      v_sExtraColumn As String, v_sValue As String, v_sOtherCondition As String, v_sSelectTop As String) As dsSDFCommon.pDynamicLookUpDataTable Implements ISDFCommonService.GetLookUpDataDynamically

        Dim tasv As New dsSDFCommonTableAdapters.pDynamicLookUpTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        ' Same handling of v_sSelectTop as GetCurrencyLookUp, but the setting text is appended
        ' without CInt, so it reaches the query as read.
        If v_sSelectTop <> "" Then v_sSelectTop &= " " & FendarenUtility.GetSetting(g_CompanyID, "LookUpCount")
        ' Doubles each single quote, so ab'c becomes ab''c, the form a quote takes inside a quoted
        ' SQL string.
        v_sValue = Replace(v_sValue, "'", "''")
        Dim ds As dsSDFCommon.pDynamicLookUpDataTable

        ' The argument order differs from this method's parameter order: value and top come first,
        ' and the table name comes near the end. Keep it matched to the adapter's signature when
        ' changing either one.
        ds = tasv.GetLookUpDataDynamically(v_sValue, v_sSelectTop, v_sCode, v_sDescription, v_sExtraColumn, _
                                           v_sTableName, v_sOtherCondition)
        Return ds
    End Function
    Public Function ExecQuery(v_sSQL As String) As dsSDFCommon.pExecQueryDataTable Implements ISDFCommonService.ExecQuery
        Dim tasv As New dsSDFCommonTableAdapters.pExecQueryTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As dsSDFCommon.pExecQueryDataTable

        ' v_sSQL goes to the adapter's GetData as given, and the resulting rows come back in a
        ' pExecQuery table.
        ds = tasv.GetData(v_sSQL)
        Return ds
    End Function

End Class
End Namespace
