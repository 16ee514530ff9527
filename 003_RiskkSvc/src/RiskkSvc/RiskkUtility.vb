' Shared helpers that read business dates, holidays, settings, fund and security attributes and
' exchange rates, round amounts, issue running numbers, copy fund and security records, and move
' DataTables between SQL Server, memory and CSV files. Each lookup builds its table adapter or
' SqlDataAdapter afresh per call on RiskkCommon.GetConnection, so calls share only globals such as
' g_CompanyID and the database itself. GetSetting, GetDesc and GetBoBizDate sit under many other
' helpers, and a missing setting or an ambiguous GetDesc lookup comes back as "0", which callers
' turn into 0 or False. The duplicate and auto-create routines wrap several inserts in one
' TransactionScope and stamp KeyInBy from the WCF security context, so they must run inside a
' service call.
Imports System
Imports System.Data
Imports System.Globalization
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.IO
Imports RiskkSvc.dsSDFTran
Imports RiskkSvc.dsSDFTranTableAdapters
Imports RiskkSvc.dsSDFEquity
Imports RiskkSvc.dsSDFEquityTableAdapters
Imports RiskkSvc.dsSDFCommon
Imports RiskkSvc.dsSDFCommonTableAdapters
Imports System.Globalization.CultureInfo
Imports ValmeLor
Imports System.Transactions
Imports System.ServiceModel

Namespace RiskkSvc
''' <summary>
''' Every member is Shared except RollExchangeRate, so the class is used without creating an
''' instance.
''' </summary>
Public Class RiskkUtility

    ''' <summary>
    ''' Returns the caller's address as seen by WCF for the current request.
    ''' </summary>
    Public Shared Function GetIPAddress() As String
        Dim endpoint As ServiceModel.Channels.RemoteEndpointMessageProperty
        ' OperationContext.Current is Nothing outside a WCF operation, so this must run on a
        ' thread that is serving a service call or the lookup fails with a NullReferenceException.
        endpoint = TryCast(OperationContext.Current.IncomingMessageProperties(ServiceModel.Channels.RemoteEndpointMessageProperty.Name), ServiceModel.Channels.RemoteEndpointMessageProperty)
        Return endpoint.Address.ToString
    End Function

    ''' <summary>
    ''' Copies only the named columns from sourceRow into newRow and returns newRow without adding
    ''' it to any table. The caller adds it, and every name must exist in both tables.
    ''' </summary>
    Private Shared Function CreateRowClone(ByVal sourceRow As DataRow, ByVal newRow As DataRow, ByVal fieldNames() As String) As DataRow
        Dim field As String
        For Each field In fieldNames
            ' Assignment goes by column name, so the two tables may order their columns
            ' differently.
            newRow(field) = sourceRow(field)
        Next
        Return newRow
    End Function
    ''' <summary>
    ''' Records the current row's key values so the next sorted row can be compared with it.
    ''' lastValues must be at least as long as fieldNames, because both are walked by the same
    ''' index.
    ''' </summary>
    Private Shared Sub SetLastValues(ByVal lastValues() As Object, ByVal sourceRow As DataRow, ByVal fieldNames() As String)
        For i As Integer = 0 To fieldNames.Length - 1
            lastValues(i) = sourceRow(fieldNames(i))
        Next
    End Sub
    ''' <summary>
    ''' Compares the remembered key values with the current row field by field and stops at the
    ''' first difference. With fields A and B, a remembered (1, "x") against a current (1, "y")
    ''' matches on A, fails on B and returns False.
    ''' </summary>
    Private Shared Function FieldValuesAreEqual(ByVal lastValues() As Object, ByVal currentRow As DataRow, ByVal fieldNames() As String) As Boolean
        Dim areEqual As Boolean = True

        For i As Integer = 0 To fieldNames.Length - 1
            ' A Nothing slot means no row has been remembered yet, so the first row of a pass
            ' always counts as different and is kept. The check uses Object.Equals on the boxed
            ' values, so DBNull in both places counts as equal.
            If lastValues(i) Is Nothing OrElse Not lastValues(i).Equals(currentRow(fieldNames(i))) Then
                areEqual = False
                Exit For
            End If
        Next
        Return areEqual
    End Function
    ''' <summary>
    ''' Returns the caller's identity name, or "System" when there is no WCF security context. The
    ''' duplicate routines below read the identity directly and have no such fallback.
    ''' </summary>
    Public Shared Function GetPrimaryIdentity() As String
        If IsNothing(ServiceSecurityContext.Current) Then
            Return "System"
        Else
            Return ServiceSecurityContext.Current.PrimaryIdentity.Name

        End If

    End Function
    '****************** Data setting on System level******************     
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DTSelectDistinct( _
            ByVal SourceTable As DataTable, ByVal ParamArray FieldNames() As String) As DataTable

        ' Returns the distinct combinations of the named columns by sorting the rows and keeping
        ' each row whose key differs from the last kept one. Without at least one field name there
        ' is nothing to compare, so the call is refused.
        If FieldNames Is Nothing OrElse FieldNames.Length = 0 Then _
            Throw New ArgumentNullException("FieldNames")

        ' Starts with every slot Nothing, which guarantees the first sorted row is added.
        Dim lastValues(FieldNames.Length - 1) As Object
        Dim newTable As New DataTable

        For Each fieldName As String In FieldNames
            ' The result columns take their types from the source. A name missing from SourceTable
            ' makes Columns(fieldName) Nothing, and reading DataType then fails.
            newTable.Columns.Add(fieldName, SourceTable.Columns(fieldName).DataType)
        Next

        ' An empty filter with the joined field list as the sort string returns every row ordered
        ' by those fields, so equal combinations become neighbours and one pass is enough. Sorted
        ' rows (1,a),(1,a),(2,b) give the result (1,a),(2,b).
        For Each Row As DataRow In _
                    SourceTable.Select("", String.Join(", ", FieldNames))

            If Not FieldValuesAreEqual(lastValues, Row, FieldNames) Then
                newTable.Rows.Add(CreateRowClone(Row, _
                    newTable.NewRow, FieldNames))

                ' The buffer only changes when a new combination is added, since a skipped row
                ' holds the same values anyway.
                SetLastValues(lastValues, Row, FieldNames)
            End If
        Next

        Return newTable
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetBoBizDate(Optional ByVal v_iCycle As Integer = 0, Optional ByVal v_iDateRange As Integer = 0) As Date
        ' Reads the cycle's row and picks a date by v_iDateRange: 0 gives BoBizDate, -1
        ' BoLstBizDate and -2 BoLstLstBizDate. Any other range matches no Case and leaves the
        ' function's default Date.
        Try

            Dim ta_Cycle As New Global.RiskkSvc.dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
            Dim tb_Cycle As New dsClSetting._aaDORDAVIOCycleSdfDataTable
            ta_Cycle.Connection = RiskkCommon.GetConnection
            ' If the cycle has no row, tb_Cycle(0) throws, and the Catch below rethrows the
            ' message.
            tb_Cycle = ta_Cycle.GetDataByqCycle(v_iCycle)
            Select Case v_iDateRange
                Case Is = 0
                    GetBoBizDate = tb_Cycle(0).BoBizDate
                Case Is = -1
                    GetBoBizDate = tb_Cycle(0).BoLstBizDate
                Case Is = -2
                    GetBoBizDate = tb_Cycle(0).BoLstLstBizDate
            End Select
        Catch ex As Exception
            ' Rewrapping keeps only the message, so callers see a plain Exception without the
            ' original type or stack trace. The same pattern recurs in many helpers below.
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetGlobalCurrency() As String
        Try
            ' GetSetting returns "0" when the setting is absent, so a missing global currency
            ' comes back as "0" rather than failing here.
            GetGlobalCurrency = GetSetting(g_CompanyID, "GlobalCurrency")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetWeekDay(ByVal v_dtBeginDate As Date, Optional ByVal v_iNoOfDay As Integer = 0) As Date
        ' Asks the week-day procedure for the date v_iNoOfDay steps from v_dtBeginDate under
        ' g_CompanyID and returns the WeekDays column of its first row. GetSubsequentHoliday
        ' passes 1 to step forward, and GetBizDateList passes growing offsets from a fixed start.
        Try
            Dim ta_WeekDay As New dsClSettingTableAdapters.sp_GetWeekDaysTableAdapter
            Dim tb_WeekDay As dsClSetting.sp_GetWeekDaysDataTable
            ta_WeekDay.Connection = RiskkCommon.GetConnection
            tb_WeekDay = ta_WeekDay.GetWeekDay(v_dtBeginDate, v_iNoOfDay, g_CompanyID)
            ' An empty result makes tb_WeekDay(0) fail, and the Catch turns that into a plain
            ' Exception.
            GetWeekDay = tb_WeekDay(0).WeekDays
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetSettleDate(ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String) As Date
        ' Lets the exchange adapter compute the settlement date for a trade date and stock code.
        Dim ta As New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ' The variable is seeded with g_dtDefaultDate and passed to the adapter as an output
        ' argument, so whatever the adapter leaves in it is returned, including the seed if
        ' nothing is written.
        Dim v_dtSettleDate As Date = g_dtDefaultDate
        ta.GetSettleDate(v_dtTradeDate, v_sStockCode, v_dtSettleDate)
        GetSettleDate = v_dtSettleDate
    End Function

    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetWorkDayCash(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer, ByVal v_sStockCode As String) As Date
        '-Get Cash Settlement Date
        Try
            ' Same shape as GetWeekDay, but the cash variant also takes the stock code and reads
            ' CashWeekDay from the first returned row.
            Dim ta_WeekDayCash As New dsClSettingTableAdapters.sp_GetWeekDaysCashTableAdapter
            Dim tb_WeekDayCash As dsClSetting.sp_GetWeekDaysCashDataTable
            ta_WeekDayCash.Connection = RiskkCommon.GetConnection
            tb_WeekDayCash = ta_WeekDayCash.GetDay(v_dtBeginDate, v_iNoOfDay, g_CompanyID, v_sStockCode)
            GetWorkDayCash = tb_WeekDayCash(0).CashWeekDay
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function WorkDay(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer, ByVal v_sHolidayCountry As String) As Date
        Try
            ' Returns the first WorkDay value the procedure yields for the begin date, day count
            ' and holiday country. NextValDate calls it with an offset of 1 for the company's
            ' country.
            Dim ta_Work As New dsClSettingTableAdapters.sp_GetWorkDayTableAdapter
            ta_Work.Connection = RiskkCommon.GetConnection
            Dim tb_Work As dsClSetting.sp_GetWorkDayDataTable
            tb_Work = ta_Work.GetWorkDay(v_dtBeginDate, v_iNoOfDay, v_sHolidayCountry)
            WorkDay = tb_Work(0).WorkDay
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetMaxDate(ByVal v_dtDate As String) As Date
        ' Takes a comma-separated list of dates as text and returns the latest. Each element is
        ' compared against the running maximum and converted to Date through the current culture.
        Dim v_dtFinalDate As Date
        Dim Values As Integer
        Dim myArrayList(100) As String
        ' Split replaces the declared array, so its initial size has no effect. An empty input
        ' gives one empty element, whose conversion to Date on the next line throws.
        myArrayList = Split(v_dtDate, ",")
        v_dtFinalDate = myArrayList(0)
        ' Count - 1 is the last index, so a single-item list skips the loop and returns its only
        ' date.
        Values = myArrayList.Count - 1
        For i As Integer = 1 To Values
            If v_dtFinalDate < myArrayList(i) Then
                v_dtFinalDate = myArrayList(i)
            End If
        Next
        Return v_dtFinalDate
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DayOfWeek(ByVal v_dtDate As Date, ByVal v_sHolCountry As String) As String
        ' Returns "Hol" when the date is a holiday for the country, otherwise the first three
        ' letters of the weekday name in the current culture.
        DayOfWeek = ""
        If Holiday(v_dtDate, v_sHolCountry) = True Then
            DayOfWeek = "Hol"
        Else
            ' Both Weekday and WeekdayName count from Monday, so the numbering lines up: a Monday
            ' gives 1, WeekdayName(1) gives "Monday", and Left(...,3) gives "Mon".
            DayOfWeek = Left(WeekdayName(Weekday(v_dtDate, FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday), 3)
        End If
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function Holiday(ByVal v_dtDate As Date, ByVal v_sCountryCode As String) As Boolean
        ' A date is a holiday when any row exists for it, first in the country holiday table and
        ' then, only if none was found, in the common holiday table.
        Try
            Holiday = False
            Dim ta_Hol As New dsSDFCommonTableAdapters.aaDORDAVIOHolidaySdfTableAdapter
            Dim tb_Hol As New dsSDFCommon.aaDORDAVIOHolidaySdfDataTable
            ta_Hol.Connection = RiskkCommon.GetConnection
            tb_Hol = ta_Hol.GetDataByCountryHol(v_sCountryCode, v_dtDate)
            If tb_Hol.Rows.Count > 0 Then
                Holiday = True
            End If
            If Holiday = False Then
                Dim ta_comHol As New dsSDFCommonTableAdapters.aaDORDAVIOCommonHolidaySdfTableAdapter
                Dim tc_Hol As New dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable
                ta_comHol.Connection = RiskkCommon.GetConnection
                ' The common holiday query takes the date as text, so its format follows the
                ' current culture's Date.ToString.
                tc_Hol = ta_comHol.GetDataByCountryHol(v_sCountryCode, v_dtDate.ToString)
                If tc_Hol.Rows.Count > 0 Then
                    Holiday = True
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetSubsequentHoliday(ByVal v_dtDate As Date, ByVal v_sCountryCode As String) As DataTable
        ' Collects the run of consecutive holidays that starts on v_dtDate into a two-column table
        ' of date and description. The run ends at the first date found in neither holiday table.
        ' If v_dtDate itself is not a holiday, the table comes back empty but keeps its columns.
        Try
            Dim tb_SubSequentHolList As New DataTable
            tb_SubSequentHolList.TableName = "SubSequentHolidayList"
            Dim dtHolDate As New DataColumn("HolDate", GetType(System.DateTime))
            tb_SubSequentHolList.Columns.Add(dtHolDate)
            Dim stHolDesc As New DataColumn("HolDesc", GetType(String))
            tb_SubSequentHolList.Columns.Add(stHolDesc)
            Dim dtHolValDate As Date = v_dtDate
            Dim bExitLoop As Boolean = False
            ' Loops until Exit Do. bExitLoop is never set, so leaving depends entirely on reaching
            ' a date that is not a holiday.
            Do Until bExitLoop = True
                Dim ta_Hol As New dsSDFCommonTableAdapters.aaDORDAVIOHolidaySdfTableAdapter
                ta_Hol.Connection = RiskkCommon.GetConnection
                Dim tb_Hol As New dsSDFCommon.aaDORDAVIOHolidaySdfDataTable
                tb_Hol = ta_Hol.GetDataByCountryHol(v_sCountryCode, dtHolValDate)
                ' A country holiday is preferred over a common holiday on the same date, and only
                ' the first matching row's date and description are kept.
                If tb_Hol.Rows.Count > 0 Then
                    tb_SubSequentHolList.Rows.Add(tb_Hol(0).HolidayDate, tb_Hol(0).HolidayDesc)
                Else
                    Dim ta_comHol As New dsSDFCommonTableAdapters.aaDORDAVIOCommonHolidaySdfTableAdapter
                    ta_comHol.Connection = RiskkCommon.GetConnection
                    Dim tc_Hol As New dsSDFCommon.aaDORDAVIOCommonHolidaySdfDataTable
                    tc_Hol = ta_comHol.GetDataByCountryHol(v_sCountryCode, dtHolValDate.ToString)
                    If tc_Hol.Rows.Count > 0 Then
                        tb_SubSequentHolList.Rows.Add(tc_Hol(0).ComHolidayDate, tc_Hol(0).ComHolidayDesc)
                    Else
                        Exit Do
                    End If
                End If
                ' Advances one week day through the database, so each step costs one query for the
                ' next date plus up to two holiday queries.
                dtHolValDate = GetWeekDay(dtHolValDate, 1)
            Loop
            GetSubsequentHoliday = tb_SubSequentHolList
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function G_dtSysNow() As Date
        ' Returns the server's local clock. The duplicate and auto-create routines use it for
        ' their KeyInDate stamps.
        G_dtSysNow = DateTime.Now
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function RiskkRunNo(ByVal CompanyID As String, ByVal ModCode As String) As String

        '**************************************************************************************************
        'Prog ID            :      clRunningNoMain
        'Prog Desc          :      Running No Function  at Class Level
        'System             :      Riskk Portal
        'Sub System         :      Currency Maintenance
        'Calc Spec Ref      :      N/A
        'UT ID              :      N/A
        'Group By           :      N/A
        'Currency           :      N/A
        'Macro Used         :      N/A
        'Operator           :      Senior Supervisor, Supervisor
        'Called by          :      Form Level
        'Calls              :      Script Level
        'Input              :      ModCode,EnterID(UserID)
        'Output             :      RunNo,curRunNo(Next new Running No),Message Description
        '**************************************************************************************************
        Dim sRunNoTmp As String
        ' Builds the next running number for a prefix code as prefix, separator, optional year
        ' digits, optional month digits and a zero-padded counter, then saves the counter plus one
        ' back to the prefix row.
        Dim sFYr As String = ""
        Dim sFMth As String = ""
        Dim sCurMth As String = ""
        Dim sCurYr As String = ""
        Dim sRunNoSep As String = ""
        Dim dtBoBizDate As Date
        ' Year and month come from the current business date of cycle 0, not from the system
        ' clock, so counters reset when the business date rolls over.
        dtBoBizDate = GetBoBizDate(0, 0) 'Use BoBizDate for ValDate Processing

        Dim ta As New dsSDFSODEODTableAdapters.aaDORDAVIORunningNoPrefSdfTableAdapter
        Dim tb As New dsSDFSODEOD.aaDORDAVIORunningNoPrefSdfDataTable
        ta.Connection = RiskkCommon.GetConnection

        tb = ta.GetDataByPrefix(ModCode)
        ' An unknown prefix code has no row and ends at the Else, which throws with the code in
        ' the message.
        If tb.Count > 0 Then
            sCurMth = Format(Month(dtBoBizDate), "00")
            sCurYr = Format(Year(dtBoBizDate), "0000")
            ' With ResetByYear = 1 the counter restarts at 1 whenever the business year differs
            ' from the stored FinYear, and the stored year is brought up to date.
            If tb(0).ResetByYear = 1 Then
                If sCurYr <> tb(0).FinYear.ToString Then
                    tb(0).FinYear = sCurYr
                    tb(0).CurRunNo = "1"
                ElseIf sCurYr <> tb(0).FinYear.ToString Then
                    tb(0).FinYear = sCurYr
                End If
                ' NoOfYear is the number of year digits kept. More than four is refused because
                ' the formatted year has only four digits.
                If tb(0).NoOfYear > 4 Then Throw New Exception("Error! No of Year")
                ' Keeps the rightmost NoOfYear digits of the four-digit year: 2 keeps the last two
                ' digits, and 0 yields an empty year part.
                sFYr = Right(Format(tb(0).FinYear, "0000"), tb(0).NoOfYear)
            End If
            ' With ResetByMth = 1 a change of month restarts the counter at 1 and stores the new
            ' month. The month part is always emitted two digits wide, whether or not it changed.
            If tb(0).ResetByMth = 1 Then
                If sCurMth <> Format(tb(0).FinMth, "00") Then
                    tb(0).FinMth = sCurMth
                    sFMth = Format(tb(0).FinMth, "00")
                    tb(0).CurRunNo = 1
                Else
                    sFMth = Format(tb(0).FinMth, "00")
                End If
            End If
            ' A length of 0 would leave no digits for the counter, so it is refused before any
            ' formatting.
            Select Case Math.Abs(tb(0).RunNoLength)
                Case Is = 0
                    Throw New Exception("Your Current Running No Length can not set as 0.")

            End Select
            ' 10 ^ RunNoLength - 1 is the largest counter that fits the width (9999 for length 4).
            ' A larger stored counter wraps round to 1 instead of widening the number.
            If tb(0).CurRunNo > (10 ^ tb(0).RunNoLength - 1) Then
                ' Str(10 ^ 4) gives " 10000", and its rightmost four characters "0000" become the
                ' format mask, so Format(1, "0000") yields "0001".
                sRunNoTmp = Format(1, Right$(Str(10 ^ tb(0).RunNoLength), tb(0).RunNoLength))
                sRunNoTmp = Right$(sRunNoTmp, tb(0).RunNoLength)
            Else
                ' A counter of 37 with length 4 formats as "0037". With prefix "INV", separator
                ' "-" and no year or month parts, the returned number is "INV-0037".
                sRunNoTmp = Format(tb(0).CurRunNo, Right$(Str(10 ^ tb(0).RunNoLength), tb(0).RunNoLength))
                sRunNoTmp = Right$(sRunNoTmp, tb(0).RunNoLength)
            End If
            RiskkRunNo = Trim(tb(0).qPrefix) & tb(0).PrefixSep & sFYr & sFMth & sRunNoTmp
            ' The stored counter becomes the emitted counter plus one (38 in the example above),
            ' so the next call continues from there.
            tb(0).CurRunNo = CDec(sRunNoTmp) + 1
            ' Writes the changed FinYear, FinMth and CurRunNo back. The number is only consumed
            ' once this update succeeds.
            ta.Update(tb)
        Else
            Throw New Exception("Invalid Running No Prefix Code!-" & ModCode)
        End If
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '********************* Settings ************************************'
    Public Shared Function GetSetting(ByVal CompanyID As String, ByVal v_Name As String) As String
        ' Looks a setting up by name and returns its S_Value, or "0" when the setting does not
        ' exist. Callers such as CustomRound and GetGSTRateByCountryNDate convert the result, so a
        ' missing setting behaves as 0 or False.
        Dim ta_Setting As New dsClSettingTableAdapters._SettingTableAdapter
        Dim tb_Setting As New dsClSetting._SettingDataTable
        ta_Setting.Connection = RiskkCommon.GetConnection
        tb_Setting = ta_Setting.GetDataBySettingName(v_Name)
        If tb_Setting.Count > 0 Then
            GetSetting = tb_Setting.Item(0).S_Value
        Else : GetSetting = "0"
        End If
    End Function

    ' #######################
    ' Include with progen
    ' #######################
    '********************* Cycle Dates  Retreieval ************************************'
    Public Shared Function GetCycleDetail(ByVal v_sCol As String, ByVal v_iCycle As Integer) As String
        ' Returns one column of a cycle's row as text. The three business-date columns are
        ' formatted as dd-MMM-yyyy, where the month abbreviation follows the current culture, and
        ' any other name reads the raw column.
        Dim ta_Cycle As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
        Dim tb_Cycle As New dsClSetting._aaDORDAVIOCycleSdfDataTable
        ta_Cycle.Connection = RiskkCommon.GetConnection
        tb_Cycle = ta_Cycle.GetDataByqCycle(v_iCycle)
        If tb_Cycle.Count > 0 Then
            Select Case v_sCol
                Case "BoBizDate"
                    GetCycleDetail = tb_Cycle(0).BoBizDate.ToString("dd-MMM-yyyy")
                Case "BoLstBizDate"
                    GetCycleDetail = tb_Cycle(0).BoLstBizDate.ToString("dd-MMM-yyyy")
                Case "BoLstLstBizDate"
                    GetCycleDetail = tb_Cycle(0).BoLstLstBizDate.ToString("dd-MMM-yyyy")
                Case Else
                    ' An unknown column name throws from Item instead of falling back to an empty
                    ' string.
                    GetCycleDetail = tb_Cycle(0).Item(v_sCol).ToString
            End Select
        Else : GetCycleDetail = ""
        End If
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '2.Get Fund Cycle--------------------------------
    Public Shared Function GetFundCycle(ByVal v_sFundCode As String) As Integer
        ' Returns the fund's cycle through a scalar query.
        Dim ta_FundCycle As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_FundCycle.Connection = RiskkCommon.GetConnection
        ' The scalar is read through .Value, so no default is substituted when the query yields
        ' nothing. GetCashCycle and GetCloseCycle depend on this result.
        GetFundCycle = (ta_FundCycle.GetFundCycle(v_sFundCode)).Value
    End Function
    '2.Get Fund type--------------------------------
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetFundType(ByVal v_sFundCode As String) As Integer
        Dim ta_Fund As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_Fund.Connection = RiskkCommon.GetConnection
        ' Returns the adapter's scalar directly, converted to Integer on return. The three helpers
        ' that follow use the same one-query pattern for other fund attributes.
        Return ta_Fund.GetFundType(v_sFundCode)

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetFundUTFlag(ByVal v_sFundCode As String) As Integer
        Dim ta_Fund As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_Fund.Connection = RiskkCommon.GetConnection
        Return ta_Fund.GetFundUTFlag(v_sFundCode)

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetFundUPMultiClassType(ByVal v_sFundCode As String) As Integer
        Dim ta_Fund As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_Fund.Connection = RiskkCommon.GetConnection
        Return ta_Fund.GetFundUPMultiClassType(v_sFundCode)

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetFundBaseFundCode(ByVal v_sFundCode As String) As String
        Dim ta_Fund As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_Fund.Connection = RiskkCommon.GetConnection
        Return ta_Fund.GetFundBaseFundCode(v_sFundCode)

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '2.5 Check Asset managed by EFM or Other - 2Mar10
    Public Shared Function CheckEFM(ByVal v_sFundCode As String) As Boolean
        'T['] Function execute before any trancation
        'T['] Retrieve fund manager code by fund code
        Dim v_sFundMgrCode As String
        ' A fund counts as EFM-managed when its manager's InternalExternal flag is "1". This takes
        ' two GetDesc lookups: fund code to manager code, then manager code to the flag.
        Dim v_cFundMgrIntExt As String
        ' For an unknown fund, GetDesc returns "0", and the second lookup then searches for a
        ' manager coded "0".
        v_sFundMgrCode = GetDesc("qManagerCode", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "")
        'T['] Get EFM flag by fund manager code
        v_cFundMgrIntExt = GetDesc("InternalExternal", "aaDORDAVIOMngSdf", "qManagerCode", v_sFundMgrCode, "")
        If v_cFundMgrIntExt = "1" Then
            CheckEFM = True
        Else
            CheckEFM = False
        End If
    End Function

    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetCashCycle(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Integer
        'T['] Function execute before any trancation
        'T['] Retrieve fund manager code by fund code
        Dim v_sFundMgrCode As String
        ' Chooses the cycle that drives cash: the fund's cycle when its manager's InternalExternal
        ' flag is "1", otherwise the stock's cycle when a stock code is given, otherwise 0.
        Dim v_cFundMgrIntExt As String
        v_sFundMgrCode = GetDesc("qManagerCode", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "")
        'T['] Get fund manager internal or external indicator by fund manager code
        v_cFundMgrIntExt = GetDesc("InternalExternal", "aaDORDAVIOMngSdf", "qManagerCode", v_sFundMgrCode, "")
        If v_cFundMgrIntExt = "1" Then
            GetCashCycle = GetFundCycle(v_sFundCode)
        ElseIf v_sStockCode <> "" Then
            ' GetStockCycle throws for an unknown stock, so a non-empty but invalid stock code
            ' fails here instead of falling through to 0.
            GetCashCycle = GetStockCycle(v_sStockCode)
        Else
            GetCashCycle = 0 ' temporary code
        End If
    End Function
    '2.Get Fund Cash Accrued Valuation-------------
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetFundCshAccruedValuation(ByVal v_sFundCode As String) As Integer
        Dim ta_FundCycle As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_FundCycle.Connection = RiskkCommon.GetConnection
        ' Returns the fund's cash accrued valuation setting as the adapter's scalar, converted to
        ' Integer.
        GetFundCshAccruedValuation = ta_FundCycle.GetFundCshAccruedValuation(v_sFundCode)
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '2.Get Fund Impure Income Flag----------------------------'
    Public Shared Function GetFundImpureIncFlag(ByVal v_sFundCode As String) As Boolean
        Try
            ' CBool accepts GetDesc's "0" (missing or ambiguous fund) as False and any other
            ' numeric text as True. Text that is neither numeric nor Boolean throws
            ' InvalidCastException.
            GetFundImpureIncFlag = CBool(GetDesc("IncPurificationFlag", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""))

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '2.Get Stock Cycle--------------------------------
    Public Shared Function GetStockCycle(ByVal v_sStockCode As String) As Integer
        ' Returns the security's StockCycle. Unlike most lookups here, an unknown stock code
        ' throws instead of returning a default.
        Dim ta_SecCycle As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim tb_SecCycle As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        ta_SecCycle.Connection = RiskkCommon.GetConnection
        tb_SecCycle = ta_SecCycle.GetDataByStockCode(v_sStockCode)
        If tb_SecCycle.Count > 0 Then
            GetStockCycle = tb_SecCycle(0).StockCycle
        Else
            ' Condition where Stock Cycle is not found
            Throw New Exception("Unable to locate Stock Cycle for " & v_sStockCode)
        End If

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetCloseCycle(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Integer

        ' The close cycle is a flag: 0 only when both the fund's and the stock's cycles are 0, and
        ' 1 otherwise. A fund on cycle 0 with a stock on cycle 2 gives 1.
        Dim v_iStkCycle As Integer = 0
        Dim v_iFdCycle As Integer = 0
        Dim v_iCloseCycle As Integer = 0

        v_iFdCycle = GetFundCycle(v_sFundCode)
        ' Both lookups run before the test, so an unknown stock throws even when the fund's cycle
        ' alone would decide the result.
        v_iStkCycle = GetStockCycle(v_sStockCode)

        If v_iFdCycle = 0 And v_iStkCycle = 0 Then
            v_iCloseCycle = 0
        Else
            v_iCloseCycle = 1
        End If
        Return v_iCloseCycle

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '2.Get Fund Currency----------------------------------------'
    'T['] For each transaction the system must be able to retrieve all relevant pricing information.
    'T['] For each transaction, the pricing information retrieved from the Fund Host File and Stock Host 
    'T['] file must be recorded into the Pricing Host File.
    Public Shared Function GetFundCurrency(ByVal v_sFundCode As String) As String
        ' Returns the fund's currency, and a blank value throws a SystemErr0011 message naming the
        ' fund. No empty string is passed back to the caller.
        Dim ta_Fund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_Fund.Connection = RiskkCommon.GetConnection
        Dim tb_fund As dsSDFTran.aaDORDAVIOFundSdfDataTable
        Dim v_FundCurrency As String = ""
        v_FundCurrency = ta_Fund.GetFundCurrency(v_sFundCode).ToString
        If Trim(v_FundCurrency) <> "" Then
            GetFundCurrency = v_FundCurrency
        Else
            Throw (New Exception(RiskkMsg.GetMessage(RiskkMsg.MessageType.SystemErr0011, v_sFundCode & " - Fund Currency")))

        End If

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetFundBondTrnMethod(ByVal v_sFundCode As String) As Integer
        Dim ta_Fund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_Fund.Connection = RiskkCommon.GetConnection
        Dim intBondTranMethod As Integer
        ' The scalar query runs twice: once to test for Nothing, which maps to 0, and again to
        ' read the value.
        If IsNothing(ta_Fund.GetBondTranMethodByFundCode(v_sFundCode)) Then
            intBondTranMethod = 0
        Else
            intBondTranMethod = ta_Fund.GetBondTranMethodByFundCode(v_sFundCode)
        End If

        Return intBondTranMethod
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '2.1Get Fund CCY'
    Public Shared Function GetPricingCurrency(ByVal v_sFundCode As String) As String
        ' Same pattern as GetFundCurrency, but for the pricing currency. A blank value throws with
        ' "Pricing Currency" in the message.
        Dim ta_Fund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_Fund.Connection = RiskkCommon.GetConnection
        Dim tb_fund As dsSDFTran.aaDORDAVIOFundSdfDataTable
        Dim v_PricingCurrency As String = ""
        v_PricingCurrency = ta_Fund.GetPricingCurrency(v_sFundCode).ToString
        If Trim(v_PricingCurrency) <> "" Then
            GetPricingCurrency = v_PricingCurrency
        Else
            Throw (New Exception(RiskkMsg.GetMessage(RiskkMsg.MessageType.SystemErr0011, v_sFundCode & " - Pricing Currency")))
        End If

    End Function

    ' #######################
    ' Include with progen
    ' #######################
    ' ########################################################################
    ' This is for checking :Is Exp option is really applicable (Need to include
    '                       when exp option is not applicable )
    ' #########################################################################
    Public Shared Function GetExpFlag(ByVal v_sFundCode As String) As Boolean
        ' Converts the fund's ExpFlag with CBool, so a missing or ambiguous fund ("0" from
        ' GetDesc) reads as False.
        GetExpFlag = CBool(GetDesc("ExpFlag", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""))
    End Function
    '----------------------
    ' Include with progen
    ' #######################
    Public Shared Function GetGSTExpFlag(ByVal v_sFundCode As String) As Boolean
        ' Same conversion as GetExpFlag, applied to the GSTExpFlag column.
        GetGSTExpFlag = CBool(GetDesc("GSTExpFlag", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""))
    End Function
    '2.Get Stock Currency
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetStockCurrency(ByVal v_sStockCode As String) As String
        ' Returns the security's currency. Every failure, whether the stock is unknown
        ' (tb_Stock(0) throws), the currency is blank or the database errors, surfaces as the same
        ' "Unable to Get Stock Currency" message.
        Try
            Dim ta_Stock As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
            Dim tb_Stock As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
            Dim v_StockCurrency As String = ""
            ta_Stock.Connection = RiskkCommon.GetConnection
            tb_Stock = ta_Stock.GetDataByStockCode(v_sStockCode)
            v_StockCurrency = tb_Stock(0).StockCurrency
            If Trim(v_StockCurrency) <> "" Then
                Return v_StockCurrency
            Else
                Throw New Exception("Unable to Get Stock Currency -" & v_sStockCode)
            End If
        Catch ex As Exception
            ' The original exception is replaced, not wrapped, so the underlying cause is not
            ' carried to the caller.
            ex = New Exception("Unable to Get Stock Currency -" & v_sStockCode)
            Throw ex
        End Try

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '2.Get Security Name-------------
    Public Shared Function GetStockName(ByVal v_sStockCode As String) As String
        Dim ta_Stock As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        ta_Stock.Connection = RiskkCommon.GetConnection
        ' Returns the adapter's scalar for the stock name as it comes back.
        GetStockName = ta_Stock.GetStockName(v_sStockCode)
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetSecurityProductType(ByVal v_sStockCode As String) As String
        ' Returns the security's product type code, or an empty string for an unknown stock.
        ' GetPriceHst and GetNoOfSettleDays branch on the same column.
        Dim ta_Stock As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim tb_Stock As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        ta_Stock.Connection = RiskkCommon.GetConnection
        tb_Stock = ta_Stock.GetDataByStockCode(v_sStockCode)
        If tb_Stock.Rows.Count > 0 Then
            GetSecurityProductType = tb_Stock(0).qProductType
        Else
            Return ""
        End If
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '5.Get Last Business Date-----
    Public Shared Function GetLstBizDateByDate(ByVal v_dtBizDate As Date) As Date
        ' Returns the last business date recorded before the given date in the business-date
        ' history.
        Try
            Dim ta As New dsSDFSODEODTableAdapters.aaDORDAVIOBizDateHstTableAdapter
            Dim tbBizDate As dsSDFSODEOD.aaDORDAVIOBizDateHstDataTable
            ta.Connection = RiskkCommon.GetConnection
            tbBizDate = ta.GetLstBiz(v_dtBizDate)
            ' When the history has no row, neither Return runs and the function yields the default
            ' Date value.
            If tbBizDate.Rows.Count > 0 Then
                If IsDBNull(tbBizDate(0).BizDateHst) Then

                    ' A DBNull history date is replaced by the text "1-Jan-1900", which is
                    ' converted to Date through the current culture on return.
                    Return "1-Jan-1900"
                Else
                    Return tbBizDate.Item(0).BizDateHst
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    '* +
    '* Name       : GetExchgRate
    '* Purpose    : To Get Exchange Rate and Checking
    '* from Currency
    '* to Currency
    '* Params     : Cycle Date, Commodity Ccy, Settle Ccy
    '* Returns    : Exchange Rate
    '* -
    ' #######################
    ' Changed in revision 24499
    ' #######################
    '---------------------
    ' Include with progen
    ' #######################
    Public Shared Function GetExchgRate(ByVal v_dtDate As Date, ByVal v_sCommodityCurr As String, ByVal v_sPriceCurr As String, ByVal v_iBuyRate As Integer, ByVal v_sExchgMethod As String, ByVal v_iErrLevel As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByRef v_FxSource As Integer) As Double
        ' The adapter returns one comma-separated string. Its first field is the rate, and the
        ' second and third fields are passed back through r_sMesg and r_sErrMesg.
        Dim v_sExchgRate As String
        Dim v_dExchgRate As Double
        Dim ta_aaDORDAVIOCurrencySdfTableAdapter As New dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter
        ta_aaDORDAVIOCurrencySdfTableAdapter.Connection = RiskkCommon.GetConnection
        ' The company is taken from g_CompanyID, and v_FxSource is passed on to the adapter
        ' together with the dates, currencies, buy-rate choice, method and error level.
        v_sExchgRate = ta_aaDORDAVIOCurrencySdfTableAdapter.GetExchgRate(v_dtDate, v_sCommodityCurr, v_sPriceCurr, v_iBuyRate, v_sExchgMethod, v_iErrLevel, g_CompanyID, v_FxSource).ToString
        ' CDbl makes a non-numeric first field throw, so callers always get a number or an
        ' exception.
        v_dExchgRate = CDbl(ClassCommonLib.GetParam(v_sExchgRate, ",", 1))
        r_sMesg = ClassCommonLib.GetParam(v_sExchgRate, ",", 2)
        r_sErrMesg = ClassCommonLib.GetParam(v_sExchgRate, ",", 3)
        Return v_dExchgRate
    End Function

    ''' <summary>
    ''' Rounds v_dUFV by a decimal setting and a rounding option (0 round, 1 cut down, 2 round up)
    ''' and returns the result as text with two decimals. A 99 for either argument reads the
    ''' matching company setting instead.
    ''' </summary>
    Public Shared Function CustomRound(ByRef v_dUFV As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer) As String
        Dim v_iRoundOption As Integer
        Dim v_iDecimal As Integer
        Dim v_iNoPt As Integer
        Dim v_dAV As Double
        Dim v_strInput As String
        Dim v_longLeft As Long
        Try
            ' For decimals 0, 1 and 2 the scale v_iNoPt is 10 to that power. A decimal setting of
            ' 3 uses a scale of 100 and works in whole hundreds, both when read from the setting
            ' and when passed directly.
            If v_iRoundDecPoint = 99 Then
                v_iDecimal = GetSetting(g_CompanyID, "RoundDecPoint")
                v_iNoPt = If(v_iDecimal = 3, 100, 10 ^ v_iDecimal)
            Else
                If v_iRoundDecPoint = 0 Then
                    v_iDecimal = 0
                    v_iNoPt = 1
                ElseIf v_iRoundDecPoint = 1 Then
                    v_iDecimal = 1
                    v_iNoPt = 10
                ElseIf v_iRoundDecPoint = 2 Then
                    v_iDecimal = 2
                    v_iNoPt = 100
                ElseIf v_iRoundDecPoint = 3 Then
                    v_iDecimal = 3
                    v_iNoPt = 100
                End If
            End If
            If v_iRoundOpt = 99 Then
                v_iRoundOption = GetSetting(g_CompanyID, "RoundOption")
            Else
                If v_iRoundOpt = 0 Then
                    v_iRoundOption = 0
                ElseIf v_iRoundOpt = 1 Then
                    v_iRoundOption = 1
                ElseIf v_iRoundOpt = 2 Then
                    v_iRoundOption = 2
                End If
            End If
            ' Option 0 uses Math.Round's default midpoint rule (to even). With 3 decimals, 12345
            ' becomes 123.45, then 123, then 12300, while 12350 becomes 123.5, then 124, then
            ' 12400. Only this option writes the rounded value back through the ByRef v_dUFV.
            If v_iRoundOption = 0 Then
                If v_iDecimal = 3 Then
                    v_dUFV = Math.Round(v_dUFV / 100, 0) * 100
                Else
                    v_dUFV = Math.Round(v_dUFV, v_iDecimal)
                End If
                ' The "0.00" mask fixes the text at two decimals whatever decimal setting was
                ' used.
                CustomRound = Format(v_dUFV, "0.00")
            ElseIf v_iRoundOption = 1 Then
                ' Option 1 cuts digits off by text. It scales the value, keeps its text up to and
                ' including the decimal point, and scales back. With 2 decimals, 12.349 becomes
                ' 1234.9, then "1234.", then 1234, then 12.34.
                v_longLeft = 0
                v_dAV = 0
                v_dAV = v_dUFV
                ' With 3 decimals the scaling is inverted, dividing first and multiplying back.
                ' 12345 becomes 123.45, then 123, then 12300, which cuts down to the hundred.
                If v_iDecimal = 3 Then
                    v_dAV = v_dAV / v_iNoPt
                    ' InStr works on the Double's text form, so this branch depends on that text
                    ' showing its fraction after a "." character.
                    v_longLeft = InStr(1, v_dAV, ".", CompareMethod.Text)
                    If v_longLeft > 0 Then
                        v_dAV = CDbl(Left(v_dAV, v_longLeft)) * v_iNoPt
                    Else
                        v_dAV = v_dAV * v_iNoPt
                    End If

                Else
                    v_dAV = v_dAV * v_iNoPt
                    v_longLeft = InStr(1, v_dAV, ".", CompareMethod.Text)
                    If v_longLeft > 0 Then
                        v_dAV = CDbl(Left(v_dAV, v_longLeft)) / v_iNoPt
                    Else
                        v_dAV = v_dAV / v_iNoPt
                    End If

                End If
                CustomRound = Format(v_dAV, "0.00")
            ElseIf v_iRoundOption = 2 Then
                v_dAV = 0
                v_dAV = v_dUFV

                If v_iDecimal = 3 Then
                    v_dAV = v_dAV / v_iNoPt
                    v_longLeft = InStr(1, v_dAV, ".", CompareMethod.Text)
                    If v_longLeft > 0 Then
                        v_dAV = (CDbl(Left(v_dAV, v_longLeft)) + 1) * v_iNoPt
                    Else
                        v_dAV = v_dAV * v_iNoPt
                    End If
                    ' The second pass repeats the test on the first result and only changes it if
                    ' a fraction still shows. With 3 decimals, 12345 becomes 12400 after the first
                    ' pass, and the second pass sees 124 with no fraction and keeps 12400.
                    v_dAV = v_dAV / v_iNoPt
                    v_longLeft = InStr(1, v_dAV, ".", CompareMethod.Text)
                    If v_longLeft > 0 Then
                        v_dAV = (CDbl(Left(v_dAV, v_longLeft)) + 1) * v_iNoPt
                    Else
                        v_dAV = v_dAV * v_iNoPt
                    End If
                Else
                    v_dAV = v_dAV * v_iNoPt
                    v_longLeft = InStr(1, v_dAV, ".", CompareMethod.Text)
                    If v_longLeft > 0 Then
                        v_dAV = (CDbl(Left(v_dAV, v_longLeft)) + 1) / v_iNoPt
                    Else
                        v_dAV = v_dAV / v_iNoPt
                    End If
                    ' The same second pass for decimals 0 to 2: 12.35 scales back to 1235 with no
                    ' fraction, so it stays 12.35.
                    v_dAV = v_dAV * v_iNoPt
                    v_longLeft = InStr(1, v_dAV, ".", CompareMethod.Text)
                    If v_longLeft > 0 Then
                        v_dAV = (CDbl(Left(v_dAV, v_longLeft)) + 1) / v_iNoPt
                    Else
                        v_dAV = v_dAV / v_iNoPt
                    End If
                End If
                CustomRound = Format(v_dAV, "0.00")
            Else
                CustomRound = Format(v_dAV, "0.00")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #############################################
    ' Changed in revision 24110
    '#############################################
    Public Shared Function CurrencyRound(ByVal v_dAmount As Double, ByVal v_sCurrency As String) As Double
        ' Rounds an amount using the currency's own RoundDecPoint and RoundOption from the
        ' currency table, and returns a Double. Unlike CustomRound, 3 decimals here means a scale
        ' of 1000.
        Dim lngNoPt As Integer
        Dim lngLeft As Long
        Dim ta_CurrencyTableAdapters As New dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter
        ta_CurrencyTableAdapters.Connection = RiskkCommon.GetConnection
        Dim v_iDecPt As Integer
        Dim v_iRound As Integer
        ' Each of these two lines queries the currency table. First throws when the currency code
        ' has no row.
        v_iDecPt = ta_CurrencyTableAdapters.GetDataByCurrCode(v_sCurrency).First.RoundDecPoint
        v_iRound = ta_CurrencyTableAdapters.GetDataByCurrCode(v_sCurrency).First.RoundOption
        If v_iDecPt = 0 Then
            lngNoPt = 1
        ElseIf v_iDecPt = 1 Then
            lngNoPt = 10
        ElseIf v_iDecPt = 2 Then
            lngNoPt = 100
        ElseIf v_iDecPt = 3 Then
            lngNoPt = 1000
        End If
        If v_iRound = 0 Then
            ' Option 0 rounds halves away from zero, so with 0 decimals 2.5 gives 3.
            CurrencyRound = Math.Round(v_dAmount, v_iDecPt, MidpointRounding.AwayFromZero)
        ElseIf v_iRound = 1 Then
            ' Option 1 cuts down by text, the same way as CustomRound. With 2 decimals, 12.349
            ' becomes 1234.9, then "1234.", then 12.34.
            lngLeft = 0
            v_dAmount = v_dAmount * lngNoPt

            lngLeft = InStr(1, v_dAmount, ".", CompareMethod.Text)
            If lngLeft > 0 Then
                v_dAmount = CDbl(Left(v_dAmount, lngLeft)) / lngNoPt
            Else
                v_dAmount = v_dAmount / lngNoPt
            End If
            CurrencyRound = v_dAmount
        ElseIf v_iRound = 2 Then
            ' Option 2 adds one unit when a fraction shows after scaling. Unlike CustomRound, it
            ' makes a single pass: with 2 decimals, 12.341 becomes 12.35.
            v_dAmount = v_dAmount * lngNoPt
            lngLeft = InStr(1, v_dAmount, ".", CompareMethod.Text)
            If lngLeft > 0 Then
                v_dAmount = (CDbl(Left(v_dAmount, lngLeft)) + 1) / lngNoPt
            Else
                v_dAmount = v_dAmount / lngNoPt
            End If
            CurrencyRound = v_dAmount
        Else
            ' Any other option returns the amount unchanged.
            CurrencyRound = v_dAmount
        End If

    End Function
    '* +
    '* Name       : GetDesc
    '* Purpose    : To Get Descriptor
    '* Params     : Field Name, Table Name, Primary Key, Key Record, Extra condition
    '* Returns    : Descriptor
    '* - 
    '------------------------
    ' Include with progen
    ' #######################
    Public Shared Function GetDesc(ByVal v_Field As String, ByVal v_Table As String, _
                        ByVal v_PKey As String, ByVal v_KeyRecord As String, Optional ByVal v_ExtraCondition As String = "") As String
        ' Reads one column from one row, matched on a key column. It returns the value as text
        ' only when exactly one row matches; zero or several matching rows give "0", and a DBNull
        ' value gives an empty string.
        Try

            Dim tb_Desc As New DataTable
            Dim strSelect As String
            Dim v_Conn As SqlConnection = RiskkCommon.GetConnection
            Dim oDataSet As New DataSet
            ' Field, table, key column and the extra condition are spliced into the SQL text as
            ' given, and only the key value travels as a parameter. The extra condition is
            ' appended after the key test, so it must start with a connector such as AND.
            strSelect = "SELECT " & v_Field & " FROM " & v_Table & " WHERE " & v_PKey & " = @KeyRecord " & v_ExtraCondition
            Dim oSelectCmd As New SqlDataAdapter(strSelect, v_Conn)
            ' A Nothing key is sent as an empty string.
            oSelectCmd.SelectCommand.Parameters.AddWithValue("@KeyRecord", If(v_KeyRecord, ""))
            oSelectCmd.Fill(oDataSet)
            tb_Desc = oDataSet.Tables(0)
            ' Both tests are evaluated, and together they admit exactly one row. Callers such as
            ' CheckEFM and GetFundAmortMethod rely on "0" for the other cases.
            If tb_Desc.Rows.Count > 0 And tb_Desc.Rows.Count < 2 Then
                GetDesc = tb_Desc(0).Item(0).ToString
            Else : GetDesc = "0"
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try


    End Function

    'this function is to get the table
    Public Shared Function GettheTableForReport(ByVal v_Table As String, _
                        ByVal v_Field As String, _
                        ByVal v_FieldValue As String) As DataSet

        ' Returns every column of the rows where one column equals the given value, as a DataSet
        ' filled by a single SELECT.
        Dim v_conn As SqlConnection
        Dim strSelect As String
        Dim tb_groupDiv As New DataTable
        Dim ds As New DataSet


        Try

            v_conn = RiskkCommon.GetConnection
            strSelect = "SELECT * FROM " & v_Table & " WHERE " & v_Field & " = @FieldValue"
            Dim oSelectCmd As New SqlDataAdapter(strSelect, v_conn)
            ' As in GetDesc, only the compared value is a parameter, and Nothing is sent as an
            ' empty string.
            oSelectCmd.SelectCommand.Parameters.AddWithValue("@FieldValue", If(v_FieldValue, ""))
            oSelectCmd.Fill(ds)

            If ds.Tables.Count < 1 Then Return Nothing : Exit Function
            Return ds
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function CheckRecExist(ByVal v_sPrimColName As String, ByVal v_sValue As String, ByVal v_sTableName As String, Optional ByVal o_ExtraCondition As String = "") As Boolean
        ' Returns True when at least one row has the given value in the named column, with an
        ' optional extra condition appended after leading spaces are trimmed.
        Try

            Dim tb_Rec As New DataTable
            Dim strSelect As String
            Dim v_Conn As SqlConnection = RiskkCommon.GetConnection
            Dim oDataSet As New DataSet
            strSelect = "SELECT " & v_sPrimColName & " FROM " & v_sTableName & " WHERE " & v_sPrimColName & " = @Value " & LTrim(o_ExtraCondition)
            Dim oSelectCmd As New SqlDataAdapter(strSelect, v_Conn)
            oSelectCmd.SelectCommand.Parameters.AddWithValue("@Value", If(v_sValue, ""))
            oSelectCmd.Fill(oDataSet)
            ' Any count above zero is enough, so duplicate keys still report that the record
            ' exists.
            If oDataSet.Tables(0).Rows.Count > 0 Then
                CheckRecExist = True
                Exit Function
            End If
            CheckRecExist = False
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try


    End Function

    ''' <summary>
    ''' Returns the stored price of a stock for a valuation date, choosing the price source from the
    ''' fund by the stock's product type.
    ''' </summary>
    Public Shared Function GetPriceHst(ByVal v_iCycle As Integer, ByVal v_sStockCode As String, ByVal v_sFundCode As String, Optional ByVal o_bThrowException As Boolean = True, Optional ByVal o_dtHstDate As Date = Nothing) As Double
        Dim ta_Sec As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim tb_Sec As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        Dim ta_Fd As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim tb_Fd As dsSDFTran.aaDORDAVIOFundSdfDataTable
        Dim v_iSource As Short
        Dim v_sProdType As String
        Dim v_dtValDate As Date

        tb_Sec = ta_Sec.GetDataByStockCode(v_sStockCode)
        ' The row count converts to Boolean, so any non-zero count takes this branch. An unknown
        ' stock either throws or returns 0, depending on o_bThrowException.
        If tb_Sec.Rows.Count Then
            v_sProdType = tb_Sec.Item(0).qProductType
        Else
            If o_bThrowException Then
                Throw New Exception("Unable to Retrieve Stock Code = '" & v_sStockCode & "'")
            Else
                Return 0
            End If
        End If
        tb_Fd = ta_Fd.GetDataByCode(v_sFundCode)

        If tb_Fd.Rows.Count Then
            ' EQT and BND stocks use the fund's EQTSource and BNDSource columns. Other product
            ' types, and funds that are not found, use source 1.
            Select Case v_sProdType
                Case Is = "EQT"
                    v_iSource = tb_Fd.Item(0).EQTSource
                Case Is = "BND"
                    v_iSource = tb_Fd.Item(0).BNDSource
                Case Else
                    v_iSource = 1
            End Select
        Else
            v_iSource = 1
        End If

        ' An omitted o_dtHstDate arrives as the zero Date, so passing that value explicitly also
        ' selects the previous business date of the cycle.
        If o_dtHstDate = Nothing Then
            v_dtValDate = GetBoBizDate(v_iCycle, -1)
        Else
            v_dtValDate = o_dtHstDate
        End If

        Dim ta_APrice As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim tb_APrice As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        tb_APrice = ta_APrice.GetDataByDateCodeSource(v_dtValDate, v_sStockCode, v_iSource)
        ' A missing price returns 0 instead of throwing, whatever o_bThrowException says.
        If tb_APrice.Rows.Count Then
            Return CDbl(tb_APrice.Item(0).Price)
        Else
            Return 0
        End If

    End Function

    'Convert Table Serialization 
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function ConvertTableSerialization(ByVal v_TableName As String, _
                                                     ByVal v_DT As DataTable) As DataTable
        ' Copies a table into a new untyped DataTable with the given name, column by column and
        ' value by value. Names, types and expressions are carried over; keys, constraints and
        ' default values are not.
        Dim nDT As New DataTable(v_TableName)
        'Clone ReportHistory structure
        For iCol As Integer = 0 To v_DT.Columns.Count - 1
            nDT.Columns.Add(v_DT.Columns.Item(iCol).ColumnName, _
                v_DT.Columns.Item(iCol).DataType, _
                v_DT.Columns.Item(iCol).Expression)
        Next
        'Clone ReportHistory row
        Dim nRow As DataRow
        For iRow As Integer = 0 To v_DT.Rows.Count - 1
            nRow = nDT.NewRow
            For iCol As Integer = 0 To v_DT.Columns.Count - 1
                ' Values are copied by column position, which matches because the columns were
                ' added in the same order.
                nRow.Item(iCol) = v_DT(iRow).Item(iCol)
            Next
            nDT.Rows.Add(nRow)
        Next
        Return nDT
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    '#########For Rollover function#####'
    Public Shared Function NextValDate(ByVal v_dtValDate As Date) As Date
        ' Takes the next work day in the company's country, then holds it inside the month of
        ' v_dtValDate through CheckEOMDate.
        NextValDate = WorkDay(v_dtValDate, 1, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, ""))
        NextValDate = CheckEOMDate(v_dtValDate, NextValDate)
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function CheckEOMDate(ByVal v_dtPrevDate As Date, ByVal v_dtNewDate As Date) As Date
        ' Keeps a roll inside the starting month. If the previous date is not already the month's
        ' last day and the new date spills past it, the last day is returned instead.
        Dim v_dtLastDayOfMonth As Date
        v_dtLastDayOfMonth = LastDayOfMonth(v_dtPrevDate)
        If v_dtPrevDate <> v_dtLastDayOfMonth Then
            ' For example, when the previous date is the 29th of a 31-day month and the new date
            ' is the 2nd of the next month, the 31st is returned. From the 31st itself the new
            ' date passes through unchanged.
            If v_dtNewDate > v_dtLastDayOfMonth Then
                CheckEOMDate = v_dtLastDayOfMonth
            Else
                CheckEOMDate = v_dtNewDate
            End If
        Else
            CheckEOMDate = v_dtNewDate
        End If
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function LastDayOfMonth(ByVal v_srcDate As Date) As Date
        ' Finds the month's last day by adding one month and then going back by the day number of
        ' the result.
        Dim tempDate As Date

        '-- Get the first day of next month.
        tempDate = DateAdd("m", 1, v_srcDate)
        '-- Set to the last day of the desired month.
        tempDate = DateAdd("d", -Day(tempDate), tempDate)
        '-- Return the result.
        LastDayOfMonth = tempDate
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    'Added on 21-7-2010
    '-This function is used to get default Payment entity from Fund or Fund Group 
    '-Refer Requirement 3.1.3.8 for Function Specification
    Public Shared Function GetPaymetEntity(ByVal v_sFundCode As String, ByVal v_sSettCur As String) As String
        'Retrieving Fund Currency
        'If match with Input Currency, then use Fund Payment Local Entity as Payment Entity
        'Else, use Fund Payment Foreign Entity
        Try
            ' Chooses the fund's local payment entity when the settlement currency equals the fund
            ' currency, and the foreign entity otherwise. An unknown fund returns an empty string.
            GetPaymetEntity = ""
            Dim ta_Fund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
            Dim tb_Fund As New dsSDFTran.aaDORDAVIOFundSdfDataTable
            ta_Fund.Connection = RiskkCommon.GetConnection
            tb_Fund = ta_Fund.GetPaymentEntity(v_sFundCode)
            If tb_Fund.Count > 0 Then
                ' The comparison is case-sensitive and does not trim, so currency codes must match
                ' the stored FundCurrency exactly.
                If v_sSettCur = tb_Fund(0).FundCurrency Then
                    GetPaymetEntity = tb_Fund(0).PaymentEntityLoc
                    Exit Function
                Else
                    GetPaymetEntity = tb_Fund(0).PaymentEntityFor
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    'Getting fund list for all fund list.
    Public Shared Function GetFundList(Optional ByRef r_sFundList As String = "") As String()

        'Create Funds Array
        Dim strFundsArray() As String

        ' Returns every fund code as an array and also appends each code plus "|" to r_sFundList,
        ' after whatever text the caller passed in.
        Dim tbFunds As New dsSDFTran.aaDORDAVIOFundSdfDataTable
        Dim ta_Fund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        ta_Fund.Connection = RiskkCommon.GetConnection
        tbFunds = ta_Fund.GetData

        ' Starting at size one means an empty fund table still returns a one-element array whose
        ' only element is Nothing.
        ReDim strFundsArray(0)
        For iCnt As Integer = 0 To tbFunds.Rows.Count - 1
            ' ReDim Preserve grows the array by one on every row, so each code lands at its row
            ' index.
            ReDim Preserve strFundsArray(iCnt)
            strFundsArray(iCnt) = tbFunds(iCnt).qFundCode
            r_sFundList = r_sFundList & strFundsArray(iCnt) & "|"
        Next
        Return strFundsArray
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    'Getting security list by product type.
    Public Shared Function GetSecurityList(ByVal v_sProdType As String, Optional ByRef or_sSecurityList As String = Nothing) As String()

        'Create Securities Array
        Dim strSecurityArray() As String

        ' Same as GetFundList, but filtered by product type and returning stock codes. A Nothing
        ' list string concatenates as empty text.
        Dim tbStocks As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        Dim ta_Stock As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        ta_Stock.Connection = RiskkCommon.GetConnection
        tbStocks = ta_Stock.GetDataByProductType(v_sProdType)

        ReDim strSecurityArray(0)
        For iCnt As Integer = 0 To tbStocks.Rows.Count - 1
            ReDim Preserve strSecurityArray(iCnt)
            strSecurityArray(iCnt) = tbStocks(iCnt).qStockCode
            or_sSecurityList = or_sSecurityList & strSecurityArray(iCnt) & "|"
        Next
        Return strSecurityArray
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetBizDateList(ByVal v_dtStartDate As Date, Optional ByVal v_dtEndDate As Date = Nothing, Optional ByRef r_dtBizList As String = "") As Date()
        ' Lists the week days from v_dtStartDate up to but not including v_dtEndDate, asking
        ' GetWeekDay for offsets 0, 1, 2 and so on from the fixed start. Each date is also
        ' appended, with "|", to r_dtBizList.
        Dim dtBizDateList() As Date
        Dim dtBizDate As Date = v_dtStartDate
        Dim iCnt As Integer = 0
        ReDim Preserve dtBizDateList(iCnt)
        dtBizDate = GetWeekDay(v_dtStartDate, iCnt)
        ' An omitted end date is the zero Date, so the test fails and the result is a single
        ' element holding the first week day, with r_dtBizList left untouched.
        If dtBizDate < v_dtEndDate Then
            Do While dtBizDate < v_dtEndDate
                ReDim Preserve dtBizDateList(iCnt)
                dtBizDateList(iCnt) = dtBizDate
                r_dtBizList = r_dtBizList & dtBizDateList(iCnt) & "|"
                iCnt = iCnt + 1
                ' Every iteration costs one database call, because each date is recomputed from
                ' the start date and not from the previous date.
                dtBizDate = GetWeekDay(v_dtStartDate, iCnt)
            Loop
        Else
            ReDim Preserve dtBizDateList(iCnt)
            dtBizDateList(0) = dtBizDate
        End If
        Return dtBizDateList
    End Function

    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function QuickDTColumn(ByVal v_DT As DataTable, _
                                           ByVal v_ColList As String) As DataTable
        'ColList Format 
        'ColName,ColType,Default Value
        'Separated by " | "
        Dim iCol() As String
        ' Adds columns described as "Name,Type,Default" entries separated by "|". For example,
        ' "Qty,INTEGER,0|Remark" adds an Integer Qty defaulting to 0 and a String Remark
        ' defaulting to an empty string. Names are not trimmed, so "A | B" yields "A " and " B".
        Dim iColList() As String = v_ColList.Split("|")
        Dim sColName As String
        Dim sColType As String
        Dim vColDefault As Object
        Dim ColType As Type = GetType(String)
        Dim ColDefault As Object = Nothing
        Dim iCols As Integer = iColList.Length
        For iCount As Integer = 0 To iCols - 1
            iCol = iColList(iCount).Split(",")
            sColName = iCol(0)
            sColType = "STRING"
            If iCol.Length >= 2 Then sColType = iCol(1)
            ' A missing default is an empty string. INTEGER, DOUBLE, DECIMAL and DATE columns
            ' therefore need an explicit default, because CInt, CDbl, CDec and CDate cannot
            ' convert an empty string.
            ColDefault = ""
            If iCol.Length >= 3 Then ColDefault = iCol(2)
            ' Type names are matched after UCase, and any unlisted type becomes String.
            Select Case UCase(sColType)
                Case Is = "INTEGER"
                    ColType = GetType(Integer)
                    If Not IsNothing(ColDefault) Then ColDefault = CInt(ColDefault)
                Case Is = "DOUBLE"
                    ColType = GetType(Double)
                    If Not IsNothing(ColDefault) Then ColDefault = CDbl(ColDefault)
                Case Is = "DECIMAL"
                    ColType = GetType(Decimal)
                    If Not IsNothing(ColDefault) Then ColDefault = CDec(ColDefault)
                Case Is = "DATE"
                    ColType = GetType(Date)
                    If Not IsNothing(ColDefault) Then ColDefault = CDate(ColDefault)
                Case Else
                    ColType = GetType(String)
                    ColDefault = CStr(ColDefault)
            End Select
            Dim nCol As New DataColumn(sColName, ColType)
            If Not IsNothing(ColDefault) Then nCol.DefaultValue = ColDefault
            v_DT.Columns.Add(nCol)
        Next
        ' Returns the same table instance that was passed in, now with the added columns.
        Return v_DT

    End Function
    ' #########################################################
    ' Changed in revision 24565
    ' #########################################################
    Public Shared Function GetCharByNo(ByVal v_iNo As Integer) As String
        ' Turns a number from 1 to 702 into spreadsheet-style column letters: 1 gives "A", 26
        ' gives "Z", 27 gives "AA", 52 gives "AZ" and 702 gives "ZZ".
        Dim arAlpha() As String
        arAlpha = {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}
        Dim i2, i1 As Integer
        ' i1 is the last letter, from 1 to 26. Subtracting it leaves a multiple of 26, so i2 is
        ' the leading letter, with 0 mapping to the empty first entry. An input of 0 gives an
        ' empty string, and 703 or more runs past the array.
        i1 = (v_iNo - 1) Mod 26 + 1
        i2 = (v_iNo - i1) / 26
        GetCharByNo = arAlpha(i2) & arAlpha(i1)
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetNoOfSettleDays(Optional ByVal ov_strExchange As String = Nothing, Optional ByVal ov_sStockCode As String = Nothing) As Integer
        ' Returns the exchange's SettlementLeg. When a stock code is given, it first looks up the
        ' stock's exchange and replaces any exchange argument with it.
        Dim tbExchSdf As dsSDFCommon.aaDORDAVIOExchangeSdfDataTable = New dsSDFCommon.aaDORDAVIOExchangeSdfDataTable
        Dim taExchSdf As New dsSDFCommonTableAdapters.aaDORDAVIOExchangeSdfTableAdapter
        Dim strProdType As String
        Dim v_sStockCode As String = ov_sStockCode
        If Not IsNothing(v_sStockCode) Then
            strProdType = UCase(GetDesc("qProductType", "aaDORDAVIOSecuritySdf", "qStockCode", v_sStockCode, ""))
            ' Only EQT and DEV stocks have an exchange column to look up, and every other product
            ' type returns 1 at once.
            Select Case strProdType
                Case "EQT"
                    ov_strExchange = GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", v_sStockCode, "")
                Case "DEV"
                    ov_strExchange = GetDesc("Exchange", "aaDerSecurityPdf", "qDerLink", v_sStockCode, "")
                Case Else
                    Return 1
            End Select
        End If

        taExchSdf.Connection = RiskkCommon.GetConnection
        tbExchSdf = taExchSdf.GetDataByExchgCode(ov_strExchange)
        ' An exchange with no row leaves the function's default of 0.
        If tbExchSdf.Rows.Count > 0 Then
            GetNoOfSettleDays = tbExchSdf.Item(0).SettlementLeg
        End If
    End Function

    Public Shared Function CheckCurrencyCnt(ByVal v_sCurrencyCode As String) As Integer
        Dim ta_Currency As New dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter
        ta_Currency.Connection = RiskkCommon.GetConnection
        ' Returns the currency count the adapter reports for the code.
        CheckCurrencyCnt = ta_Currency.GetCurrenctCntByCurr(v_sCurrencyCode)

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetCounterPartyCode(ByVal v_sAccNumber As String) As String
        Dim ta_BankAccount As New dsSDFAccountingTableAdapters.aaDORDAVIOBankAccountSdfTableAdapter
        ta_BankAccount.Connection = RiskkCommon.GetConnection
        ' Returns the counterparty code that the bank-account adapter holds for the account
        ' number.
        GetCounterPartyCode = ta_BankAccount.GetCPCode(v_sAccNumber)
    End Function

    ''' <summary>
    ''' Returns the counterparty code of the first defaulted bank account for the payment entity and
    ''' currency, and throws when there is none.
    ''' </summary>
    Public Shared Function GetDefaultedBank(ByVal v_sPaymentEntity As String, ByVal v_sCurrencyCode As String) As String
        GetDefaultedBank = ""
        Dim ta_Bnk As New dsSDFAccountingTableAdapters.aaDORDAVIOBankAccountSdfTableAdapter
        Dim tb_Bnk As New dsSDFAccounting.aaDORDAVIOBankAccountSdfDataTable
        ta_Bnk.Connection = RiskkCommon.GetConnection
        tb_Bnk = ta_Bnk.GetDefaultedBank(v_sPaymentEntity, v_sCurrencyCode)
        If tb_Bnk.Count > 0 Then
            Return tb_Bnk(0).qCPCode
        Else
            Throw New Exception("Unable to get Defaulted Bank for Payment Entity " & v_sPaymentEntity)
        End If
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    ' Modified on         : 20110512
    ' purpose             : To accomodate Defaulted Auto Capital Account for Entity Investment                     
    Public Shared Function GetFundDefaultedBankForAutoCapitalProcess(ByVal v_sPaymentEntity As String, ByVal v_sCurrencyCode As String) As String
        ' Same as GetDefaultedBank but uses the auto capital process query. Its error message is
        ' identical, so the two cannot be told apart from the message alone.
        GetFundDefaultedBankForAutoCapitalProcess = ""
        Dim ta_Bnk As New dsSDFAccountingTableAdapters.aaDORDAVIOBankAccountSdfTableAdapter
        Dim tb_Bnk As New dsSDFAccounting.aaDORDAVIOBankAccountSdfDataTable
        ta_Bnk.Connection = RiskkCommon.GetConnection
        tb_Bnk = ta_Bnk.GetDefaultedBankForAutoCapProcess(v_sPaymentEntity, v_sCurrencyCode)
        If tb_Bnk.Count > 0 Then
            Return tb_Bnk(0).qCPCode
        Else
            Throw New Exception("Unable to get Defaulted Bank for Payment Entity " & v_sPaymentEntity)
        End If
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function CheckSecExist(ByVal v_sStockCode As String) As Boolean
        ' Returns True when the security table has at least one row for the stock code.
        ' DupSecurity uses it to refuse a target code that already exists.
        Dim v_bRetrieve As Boolean
        Dim v_taSecurity As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        v_taSecurity.Connection = RiskkCommon.GetConnection
        If v_taSecurity.GetDataByStockCode(v_sStockCode).Rows.Count = 0 Then
            v_bRetrieve = False
            Return v_bRetrieve
        Else
            v_bRetrieve = True
            Return v_bRetrieve
        End If
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function CheckFundExist(ByVal v_sFundCode As String) As Boolean
        ' Returns True when the fund table has at least one row for the code. DupFund uses it to
        ' refuse an existing target.
        Dim v_bRetrieve As Boolean
        Dim v_taFund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        v_taFund.Connection = RiskkCommon.GetConnection

        If v_taFund.GetDataByCode(v_sFundCode).Rows.Count = 0 Then
            v_bRetrieve = False
            Return v_bRetrieve
        Else
            v_bRetrieve = True
            Return v_bRetrieve
        End If
    End Function

    ''' <summary>
    ''' Copies a security under a new code. It copies the product-specific detail row, then the
    ''' generic security row with the new name, description and audit stamps, then the stock's veto,
    ''' limit attribute and report attribute rows. All of this happens in one TransactionScope, so a
    ''' failure at any step undoes the earlier inserts.
    ''' </summary>
    Public Shared Function DupSecurity(ByVal v_strProductType As String, ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String, ByVal v_sTargetStockName As String, ByVal v_sTargetStockDesc As String) As Boolean
        DupSecurity = False
        ' The target check runs before the scope opens, so it is not part of the transaction.
        If CheckSecExist(v_sTargetStockCode) = True Then
            Throw New Exception("Target Stock Code : " & v_sTargetStockCode & ", already exist in database, unable to add.")
        End If
        Dim dbmsOptions As New TransactionOptions
        Dim dbmsTimeOut As New TimeSpan(0, 0, 50)
        dbmsOptions.IsolationLevel = Transactions.IsolationLevel.Serializable
        ' Connections opened inside the Using enlist in this ambient transaction. Complete is
        ' reached only after the last copy, and leaving the block by an exception disposes the
        ' scope without it, which rolls the work back.
        Dim dbmsTS As New TransactionScope()
        Using dbmsTS

            Select Case UCase(v_strProductType)
                Case Is = "EQT"
                    'Check if source stock code valid
                    Dim ta_StockEqtPdf As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter   'Get Source Stock Specific Table
                    ta_StockEqtPdf.Connection = RiskkCommon.GetConnection

                    Dim tb_StockEqt As dsSDFEquity.aaEqtSecurityPdfDataTable
                    tb_StockEqt = ta_StockEqtPdf.GetDataByEqtLink(v_sSourceStockCode)
                    'Insert
                    If tb_StockEqt.Rows.Count > 0 Then
                        Dim tbInsert As New DataTable
                        tbInsert = tb_StockEqt.Clone
                        tbInsert.NewRow()
                        ' ImportRow keeps the source row's Unchanged state. SetAdded marks it
                        ' Added so that the adapter's Update issues an INSERT instead of an
                        ' UPDATE, and the link key is then switched to the target code.
                        tbInsert.ImportRow(tb_StockEqt.Item(0))
                        tbInsert.Rows(0).SetAdded()
                        tbInsert(0).Item("qEqtLink") = v_sTargetStockCode
                        ta_StockEqtPdf.Update(tbInsert(0))
                    Else
                        Throw New Exception("Source Stock " & v_sSourceStockCode & " Not Exist, Unable to Duplicate Stock")

                    End If
                Case Is = "BND"
                    'Check if source stock code valid
                    Dim ta_StockBndPdf As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter   'Get Source Stock Specific Table
                    ta_StockBndPdf.Connection = RiskkCommon.GetConnection

                    Dim tb_StockBnd As dsSDFBond.aaBndSecurityPdfDataTable
                    tb_StockBnd = ta_StockBndPdf.GetDataByBndLink(v_sSourceStockCode)
                    'Insert
                    If tb_StockBnd.Rows.Count > 0 Then
                        Dim tbInsert As New DataTable
                        tbInsert = tb_StockBnd.Clone
                        tbInsert.NewRow()
                        tbInsert.ImportRow(tb_StockBnd.Item(0))
                        tbInsert.Rows(0).SetAdded()
                        tbInsert(0).Item("qBndLink") = v_sTargetStockCode
                        ta_StockBndPdf.Update(tbInsert(0))
                    Else
                        Throw New Exception("Source Stock " & v_sSourceStockCode & " Not Exist, Unable to Duplicate Stock")

                    End If
                Case Is = "CSH"
                    'Check if source stock code valid
                    Dim ta_StockCshPdf As New dsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter   'Get Source Stock Specific Table
                    ta_StockCshPdf.Connection = RiskkCommon.GetConnection

                    Dim tb_StockCsh As dsSDFCash.aaCshSecurityPdfDataTable
                    tb_StockCsh = ta_StockCshPdf.GetDataByCshLink(v_sSourceStockCode)
                    'Insert
                    If tb_StockCsh.Rows.Count > 0 Then
                        Dim tbInsert As New DataTable
                        tbInsert = tb_StockCsh.Clone
                        tbInsert.NewRow()
                        tbInsert.ImportRow(tb_StockCsh.Item(0))
                        tbInsert.Rows(0).SetAdded()
                        tbInsert(0).Item("qCshLink") = v_sTargetStockCode
                        ta_StockCshPdf.Update(tbInsert(0))
                    Else
                        Throw New Exception("Source Stock " & v_sSourceStockCode & " Not Exist, Unable to Duplicate Stock")

                    End If
                Case Is = "DEV"
                    'Check if source stock code valid
                    Dim ta_StockDerPdf As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter   'Get Source Stock Specific Table
                    ta_StockDerPdf.Connection = RiskkCommon.GetConnection

                    Dim tb_StockDer As dsSDFDer.aaDerSecurityPdfDataTable
                    tb_StockDer = ta_StockDerPdf.GetDataByDerLink(v_sSourceStockCode)
                    'Insert
                    If tb_StockDer.Rows.Count > 0 Then
                        Dim tbInsert As New DataTable
                        tbInsert = tb_StockDer.Clone
                        tbInsert.NewRow()
                        tbInsert.ImportRow(tb_StockDer.Item(0))
                        tbInsert.Rows(0).SetAdded()
                        tbInsert(0).Item("qDerLink") = v_sTargetStockCode
                        ta_StockDerPdf.Update(tbInsert(0))
                    Else
                        Throw New Exception("Source Stock " & v_sSourceStockCode & " Not Exist, Unable to Duplicate Stock")

                    End If

                ' Product types other than EQT, BND, CSH and DEV have no detail table here, so
                ' only the generic row and the attribute rows are copied.
                Case Else
            End Select

            Dim ta_Stock As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter  'Get Source Stock Generic Table
            Dim tb_Stock As dsSDFTran.aaDORDAVIOSecuritySdfDataTable
            ta_Stock.Connection = RiskkCommon.GetConnection

            tb_Stock = ta_Stock.GetDataByStockCode(v_sSourceStockCode)
            'Insert
            If tb_Stock.Rows.Count > 0 Then
                Dim tbInsert As New DataTable
                tbInsert = tb_Stock.Clone
                tbInsert.NewRow()
                tbInsert.ImportRow(tb_Stock.Item(0))
                tbInsert.Rows(0).SetAdded()
                tbInsert(0).Item("qStockCode") = v_sTargetStockCode
                ' The link column name is built as "q" plus the product type in proper case ("EQT"
                ' gives "qEqtLink"). DEV is the exception and maps to "qDerLink". For any other
                ' type the built name must exist as a column, or the assignment throws.
                tbInsert(0).Item(If(UCase(v_strProductType) = "DEV", "qDerLink", "q" & StrConv(v_strProductType, VbStrConv.ProperCase) & "Link")) = v_sTargetStockCode
                tbInsert(0).Item("StockName") = v_sTargetStockName
                tbInsert(0).Item("Description") = v_sTargetStockDesc
                tbInsert(0).Item("KeyInDate") = G_dtSysNow()
                ' Reads the identity directly, so a call without a WCF security context fails here
                ' instead of using GetPrimaryIdentity's "System" fallback.
                tbInsert(0).Item("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                ta_Stock.Update(tbInsert(0))
            Else
                Throw New Exception("Source Stock " & v_sSourceStockCode & " Not Exist, Unable to Duplicate Stock")

            End If

            'Insert Duplicate Veto Record
            If DupVetoStock(v_sSourceStockCode, v_sTargetStockCode) = False Then
                Throw New Exception("Fail to Duplicate Stock Veto. Source Stock Code " & v_sSourceStockCode & ", Target" & v_sTargetStockCode)
            End If

            If DupLimitStockAtt(v_sSourceStockCode, v_sTargetStockCode) = False Then
                Throw New Exception("Fail to Duplicate Limit Stock Attribute. Source Stock Code " & v_sSourceStockCode & ", Target" & v_sTargetStockCode)
            End If

            If DupSecRptAttribute(v_sSourceStockCode, v_sTargetStockCode) = False Then
                Throw New Exception("Fail to Duplicate Security Report Attribute. Source Stock Code " & v_sSourceStockCode & ", Target" & v_sTargetStockCode)
            End If
            dbmsTS.Complete()
        End Using
        DupSecurity = True

    End Function

    'Insert Duplicate Limit Stock Attribute Record
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DupLimitStockAtt(ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String) As Boolean
        ' Copies every limit stock attribute row of the source stock to the target code with fresh
        ' audit stamps. A stock with no such rows copies nothing and still returns True.
        DupLimitStockAtt = False

        Dim ta_VetoSecurity As New dsSDFComplianceTableAdapters._Limit_StockAttributeTableAdapter
        ta_VetoSecurity.Connection = RiskkCommon.GetConnection
        Dim tb_Stock As dsSDFCompliance._Limit_StockAttributeDataTable
        tb_Stock = ta_VetoSecurity.GetDataByStockCode(v_sSourceStockCode)

        Dim tbVetoStockAtt2 As DataTable
        tbVetoStockAtt2 = tb_Stock.Clone
        ' The clone starts empty, so intRec is the index of the row just imported. Each row is
        ' marked Added and inserted with its own Update call.
        Dim intRec As Integer = 0
        For Each rowStock As DataRow In tb_Stock.Rows
            tbVetoStockAtt2.ImportRow(rowStock)
            tbVetoStockAtt2.Rows(intRec).SetAdded()
            tbVetoStockAtt2(intRec).Item("qStockCode") = v_sTargetStockCode
            tbVetoStockAtt2(intRec).Item("KeyInDate") = G_dtSysNow()
            tbVetoStockAtt2(intRec).Item("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ta_VetoSecurity.Update(tbVetoStockAtt2(intRec))
            intRec = intRec + 1
        Next
        Return True
    End Function

    'Insert Duplicate Veto Record
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DupVetoStock(ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String) As Boolean
        ' Copies the source stock's veto rows to the target code, passing "%%" as the veto
        ' argument of the query, and inserts each row separately.
        DupVetoStock = False

        Dim ta_VetoSecurity As New dsSDFComplianceTableAdapters._VetoStockTableAdapter
        ta_VetoSecurity.Connection = RiskkCommon.GetConnection
        Dim tb_VetoStock As dsSDFCompliance._VetoStockDataTable
        tb_VetoStock = ta_VetoSecurity.GetDataByStockorVeto(v_sSourceStockCode, "%%")

        Dim tbVetoStock2 As DataTable
        tbVetoStock2 = tb_VetoStock.Clone
        Dim intRec As Integer = 0
        For Each rowVeto As DataRow In tb_VetoStock.Rows
            tbVetoStock2.ImportRow(rowVeto)
            tbVetoStock2.Rows(intRec).SetAdded()
            ' VS_StockCode is the column rewritten here, unlike the qStockCode column in the other
            ' stock copies.
            tbVetoStock2(intRec).Item("VS_StockCode") = v_sTargetStockCode
            tbVetoStock2(intRec).Item("KeyInDate") = G_dtSysNow()
            tbVetoStock2(intRec).Item("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ta_VetoSecurity.Update(tbVetoStock2(intRec))
            intRec = intRec + 1
        Next
        Return True
    End Function

    'Insert Duplicate Security Report Attribute
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DupSecRptAttribute(ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String) As Boolean
        ' Copies the source stock's report attribute rows to the target code, row by row, with the
        ' same import, SetAdded and Update pattern as the other copies.
        DupSecRptAttribute = False

        Dim ta_aaDORDAVIORptAttributeSdfTable As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
        ta_aaDORDAVIORptAttributeSdfTable.Connection = RiskkCommon.GetConnection
        Dim tb_aaDORDAVIORptAttributeSdf As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable

        tb_aaDORDAVIORptAttributeSdf = ta_aaDORDAVIORptAttributeSdfTable.GetDataByStockCode(v_sSourceStockCode)

        Dim tb_aaDORDAVIORptAttributeSdf2 As DataTable
        tb_aaDORDAVIORptAttributeSdf2 = tb_aaDORDAVIORptAttributeSdf.Clone
        Dim intRec As Integer = 0
        For Each rowVeto As DataRow In tb_aaDORDAVIORptAttributeSdf.Rows
            tb_aaDORDAVIORptAttributeSdf2.ImportRow(rowVeto)
            tb_aaDORDAVIORptAttributeSdf2.Rows(intRec).SetAdded()
            tb_aaDORDAVIORptAttributeSdf2(intRec).Item("qStockCode") = v_sTargetStockCode
            tb_aaDORDAVIORptAttributeSdf2(intRec).Item("KeyInDate") = G_dtSysNow()
            tb_aaDORDAVIORptAttributeSdf2(intRec).Item("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ta_aaDORDAVIORptAttributeSdfTable.Update(tb_aaDORDAVIORptAttributeSdf2(intRec))
            intRec = intRec + 1
        Next
        Return True
    End Function
    'End of function'
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DupFund(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As Boolean
        ' Copies a fund under a new code with a new prefix, name and description. It then copies
        ' the fund's veto, limit and report attribute rows, all in one TransactionScope so a
        ' failure undoes every insert.
        DupFund = False
        If CheckFundExist(v_sTargetFundCode) = True Then
            Throw New Exception("Target Fund Code : " & v_sTargetFundCode & ", already exist in database, unable to add.")
        End If

        Dim dbmsTimeOut As New TimeSpan(0, 0, 50)
        Dim dbmsOptions As New TransactionOptions
        dbmsOptions.IsolationLevel = Transactions.IsolationLevel.Serializable
        ' The scope is created with default options, so it uses the default isolation level and
        ' timeout. Complete is only reached after all four copies succeed.
        Dim dbmsTS As New TransactionScope()

        'Encapsulate begin and end transaction statements within Transaction Scope context
        Using dbmsTS

            Dim ta_Fund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
            ta_Fund.Connection = RiskkCommon.GetConnection
            Dim tb_Fund As dsSDFTran.aaDORDAVIOFundSdfDataTable
            tb_Fund = ta_Fund.GetDataByCode(v_sSourceFundCode)
            If tb_Fund.Rows.Count > 0 Then
                Dim tbFund As DataTable
                tbFund = tb_Fund.Clone
                tbFund.NewRow()
                tbFund.ImportRow(tb_Fund.Item(0))
                tbFund.Rows(0).SetAdded()
                tbFund(0).Item("qFundCode") = v_sTargetFundCode
                tbFund(0).Item("FundPrefix") = v_sTargetFundPrefix
                tbFund(0).Item("FundName") = v_sTargetFundName
                tbFund(0).Item("FundDesc") = v_sTargetFundDesc
                tbFund(0).Item("KeyInDate") = G_dtSysNow()
                tbFund(0).Item("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                ' The audit entry is written with the source table before the insert and inside
                ' the scope, so it is rolled back together with the copy.
                ClassAudit.AuditLog(ClassAudit.Category.Wizard, ta_Fund, "", tb_Fund, Nothing)
                ta_Fund.Update(tbFund(0))
            Else
                Throw New Exception("Source Fund " & v_sSourceFundCode & " Not Exist, Unable to Duplicate Fund")

            End If

            'Insert Duplicate Veto Record
            If DupVetoFund(v_sSourceFundCode, v_sTargetFundCode) = False Then
                Throw New Exception("Fail to Duplicate Fund Veto. Source Fund Code " & v_sSourceFundCode & ", Target" & v_sTargetFundCode)
            End If

            If DupFundLimit(v_sSourceFundCode, v_sTargetFundCode) = False Then
                Throw New Exception("Fail to Duplicate Fund Limit. Source Fund Code " & v_sSourceFundCode & ", Target" & v_sTargetFundCode)
            End If

            If DupFundRptAttribute(v_sSourceFundCode, v_sTargetFundCode) = False Then
                Throw New Exception("Fail to Duplicate Fund Report Attribute. Source Fund Code " & v_sSourceFundCode & ", Target" & v_sTargetFundCode)
            End If

            dbmsTS.Complete()
        End Using
        DupFund = True

    End Function

    'Insert Duplicate Veto Record
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DupVetoFund(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String) As Boolean
        ' Copies all of the source fund's veto rows, found with "%%" as the veto argument, to the
        ' target fund code with fresh audit stamps.
        DupVetoFund = False

        Dim ta_VetoFund As New dsSDFComplianceTableAdapters._VetoFundTableAdapter
        ta_VetoFund.Connection = RiskkCommon.GetConnection
        Dim tb_VetoFund As dsSDFCompliance._VetoFundDataTable
        tb_VetoFund = ta_VetoFund.GetDataByFundorVeto(v_sSourceFundCode, "%%")

        Dim tb_VetoFund2 As DataTable
        tb_VetoFund2 = tb_VetoFund.Clone
        Dim intRec As Integer = 0
        For Each rowVeto As DataRow In tb_VetoFund.Rows
            tb_VetoFund2.ImportRow(rowVeto)
            tb_VetoFund2.Rows(intRec).SetAdded()
            tb_VetoFund2(intRec).Item("VF_FundCode") = v_sTargetFundCode
            tb_VetoFund2(intRec).Item("KeyInDate") = G_dtSysNow()
            tb_VetoFund2(intRec).Item("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ta_VetoFund.Update(tb_VetoFund2(intRec))
            intRec = intRec + 1
        Next
        Return True
    End Function

    'Insert Duplicate Fund Report Attribute
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DupFundRptAttribute(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String) As Boolean
        ' Copies the source fund's report attribute rows to the target fund code one row at a
        ' time.
        DupFundRptAttribute = False

        Dim ta_aaDORDAVIORptAttributeSdfTable As New dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
        ta_aaDORDAVIORptAttributeSdfTable.Connection = RiskkCommon.GetConnection
        Dim tb_aaDORDAVIORptAttributeSdf As dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable

        tb_aaDORDAVIORptAttributeSdf = ta_aaDORDAVIORptAttributeSdfTable.GetDataByFundCode(v_sSourceFundCode)

        Dim tb_aaDORDAVIORptAttributeSdf2 As DataTable
        tb_aaDORDAVIORptAttributeSdf2 = tb_aaDORDAVIORptAttributeSdf.Clone
        Dim intRec As Integer = 0
        For Each rowVeto As DataRow In tb_aaDORDAVIORptAttributeSdf.Rows
            tb_aaDORDAVIORptAttributeSdf2.ImportRow(rowVeto)
            tb_aaDORDAVIORptAttributeSdf2.Rows(intRec).SetAdded()
            tb_aaDORDAVIORptAttributeSdf2(intRec).Item("qFundCode") = v_sTargetFundCode
            tb_aaDORDAVIORptAttributeSdf2(intRec).Item("KeyInDate") = G_dtSysNow()
            tb_aaDORDAVIORptAttributeSdf2(intRec).Item("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ta_aaDORDAVIORptAttributeSdfTable.Update(tb_aaDORDAVIORptAttributeSdf2(intRec))
            intRec = intRec + 1
        Next
        Return True
    End Function
    'End of function'
    'Insert Duplicate Fund Limit
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DupFundLimit(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String) As Boolean
        ' Copies the source fund's limit type rows to the target fund code with fresh audit
        ' stamps, inserting each row separately.
        DupFundLimit = False

        Dim ta_FundLimit As New dsSDFComplianceTableAdapters._Limit_FundLimitTypeTableAdapter
        ta_FundLimit.Connection = RiskkCommon.GetConnection
        Dim tb_FundLimit As dsSDFCompliance._Limit_FundLimitTypeDataTable
        tb_FundLimit = ta_FundLimit.GetDataByFundCode(v_sSourceFundCode)

        Dim tbFundLimit2 As DataTable
        tbFundLimit2 = tb_FundLimit.Clone
        Dim intRec As Integer = 0
        For Each rowVeto As DataRow In tb_FundLimit.Rows
            tbFundLimit2.ImportRow(rowVeto)
            tbFundLimit2.Rows(intRec).SetAdded()
            tbFundLimit2(intRec).Item("qFundCode") = v_sTargetFundCode
            tbFundLimit2(intRec).Item("KeyInDate") = G_dtSysNow()
            tbFundLimit2(intRec).Item("KeyInBy") = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ta_FundLimit.Update(tbFundLimit2(intRec))
            intRec = intRec + 1
        Next
        Return True
    End Function
    'End Of Function'

    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function DBDate(ByVal dt As Date) As String
        ' Produces yyyyMMdd followed by a space and the short time. Month 3 and day 5 become
        ' "0305", and FormatDateTime's ShortTime gives the 24-hour time, such as 14:07.
        Return Year(dt) & Right("0" & Month(dt), 2) & Right("0" & Day(dt), 2) & " " & FormatDateTime(dt, DateFormat.ShortTime)

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    'Support for Roll Check progress
    Public Shared Function GetRollCheckDate() As Date
        ' The setting text must match g_DefaultDateFormatString under g_DefaultLocalization. A
        ' missing setting comes back as "0" and makes ParseExact throw a FormatException.
        Return Date.ParseExact(GetSetting(g_CompanyID, "RollCheckDate"), g_DefaultDateFormatString, New CultureInfo(g_DefaultLocalization))

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetWorkDayDiff(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As Integer
        ' Counts the Monday-to-Friday dates from the start date up to but not including the end
        ' date, without consulting holidays. From one Monday to the next it returns 5, and an end
        ' date on or before the start returns 0.
        GetWorkDayDiff = 0
        Do While v_dtStartDate < v_dtEndDate
            ' Both comparisons are evaluated with And, and a day counts only when it is neither
            ' Saturday nor Sunday.
            If v_dtStartDate.DayOfWeek <> System.DayOfWeek.Saturday And v_dtStartDate.DayOfWeek <> System.DayOfWeek.Sunday Then
                GetWorkDayDiff = GetWorkDayDiff + 1
            End If
            v_dtStartDate = v_dtStartDate.AddDays(1)
        Loop
    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function GetWorkDayDiffExcludeHoliday(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As Integer
        ' Like GetWorkDayDiff, but also skips dates that Holiday reports for the company's
        ' country. Each counted weekday costs up to two holiday queries.
        GetWorkDayDiffExcludeHoliday = 0
        Dim strCountryID As String = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")
        Do While v_dtStartDate < v_dtEndDate
            If v_dtStartDate.DayOfWeek <> System.DayOfWeek.Saturday And v_dtStartDate.DayOfWeek <> System.DayOfWeek.Sunday Then
                If Holiday(v_dtStartDate, strCountryID) = False Then
                    GetWorkDayDiffExcludeHoliday = GetWorkDayDiffExcludeHoliday + 1
                End If
            End If
            v_dtStartDate = v_dtStartDate.AddDays(1)
        Loop
    End Function
    ' #############################################################################
    ' Include with progen
    ' #############################################################################
    Public Shared Function AutoCreateSecurity(ByVal v_sStockCode As String, _
                                                ByVal v_sStockName As String, _
                                                ByVal v_sStockDesc As String, _
                                                ByVal v_sProductType As String, _
                                                ByVal v_sAssetClass As String, _
                                                ByVal v_sCPCode As String, _
                                                ByVal v_sSettCurr As String, _
                                                ByVal v_sAccType As String, _
                                                ByVal v_sSecPdfTable As String, _
                                                ByVal v_sSecPdfType As String, _
                                                ByVal v_iCycle As Integer, _
                                                Optional ByVal v_bApprove As Boolean = True, _
                                                Optional ByVal v_sDevFloatCurr As String = "", _
                                                Optional ByVal v_sDevFixCode As String = "", _
                                                Optional ByVal v_iCalcMethod As Integer = 0, _
                                                Optional ByVal v_sCurrencyPair As String = Nothing, _
                                                Optional ByVal v_dIntRate As Double = 0, _
                                                Optional ByVal v_iBasis As Integer = -1 _
                                                ) As Boolean
        ' Creates a cash (CSH) or deposit (DEV) security: first the detail row in its own table,
        ' then the generic security row, both inside one TransactionScope. Any other table type
        ' throws, and the scope then rolls back.
        Try
            ' Validate if the secpdf table and type is within the ones this function can accept
            Dim trAutoCreateSec As New TransactionScope
            Using trAutoCreateSec

                AutoCreateSecurity = False

                ' 20140716, static data population changes
                If v_sDevFloatCurr = "" Then v_sDevFloatCurr = "N/A"
                ' Blank optional inputs get defaults before use: the floating currency becomes
                ' "N/A", the fix code becomes the settlement currency, the currency pair becomes
                ' "N/A", and calculation method 0 becomes 1.
                If v_sDevFixCode = "" Then v_sDevFixCode = v_sSettCurr
                If v_sCurrencyPair Is Nothing Then v_sCurrencyPair = "N/A"

                Dim v_sGlobalCurr As String = GetGlobalCurrency()

                ' we dont have input for below two variables as is in sections like Fund, Price/FXRate and Security. thus defaulting the most general item in list
                If v_iCalcMethod = 0 Then v_iCalcMethod = 1

                Select Case v_sSecPdfTable
                    Case "CSH"
                        ' Cash Security
                        Dim ta_StockCshPdf As New dsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter
                        Dim tb_StockCsh As New dsSDFCash.aaCshSecurityPdfDataTable
                        ta_StockCshPdf.Connection = RiskkCommon.GetConnection
                        Dim nrCsh As dsSDFCash.aaCshSecurityPdfRow = tb_StockCsh.NewaaCshSecurityPdfRow
                        nrCsh.qCshLink = v_sStockCode
                        nrCsh.qCPCode = v_sCPCode
                        nrCsh.qCshType = v_sSecPdfType
                        nrCsh.ForeignBnk = 0
                        ' Basis is 360 for a USD settlement currency and 365 otherwise.
                        nrCsh.Basis = IIf(v_sSettCurr = "USD", 360, 365)
                        nrCsh.WithHoldingTax = 0


                        tb_StockCsh.Rows.Add(nrCsh)
                        ta_StockCshPdf.Update(tb_StockCsh)
                    Case "DEV"
                        ' Deposit Security
                        Dim ta_StockDerPdf As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter
                        Dim tb_StockDer As New dsSDFDer.aaDerSecurityPdfDataTable
                        ta_StockDerPdf.Connection = RiskkCommon.GetConnection
                        Dim nrDer As dsSDFDer.aaDerSecurityPdfRow = tb_StockDer.NewaaDerSecurityPdfRow
                        nrDer.qDerLink = v_sStockCode
                        nrDer.qStockCode = v_sStockCode
                        nrDer.qDerType = v_sSecPdfType
                        nrDer.qCPCode = v_sCPCode
                        nrDer.Exchange = "N/A"
                        nrDer.MaturityDate = "01-JAN-3000"
                        nrDer.fPriceMultiple = 1
                        nrDer.iContractMultiple = 0
                        nrDer.mnSpotMthDep = 0
                        nrDer.mnBackMthDep = 0
                        nrDer.mnSpreadDep = 0
                        nrDer.mnClearingFee = 0
                        nrDer.iMaxContractLimit = 0
                        nrDer.vaOptType_PutCall = "N/A"
                        nrDer.vaOptType_AE = "A"
                        nrDer.fStrikePrice = 0
                        nrDer.vaLinkedAsset = ""
                        nrDer.fIntRate = v_dIntRate
                        nrDer.dtLCD = "01-JAN-3000"
                        nrDer.dtNCD = "01-JAN-3000"
                        nrDer.qCurrencyCode = v_sDevFixCode
                        nrDer.qFloatCurrency = v_sDevFloatCurr
                        nrDer.iFrecuency = 0
                        ' A v_iBasis of -1, the default, applies the same USD 360 / 365 rule; any
                        ' other value is used as given.
                        nrDer.Basis = IIf(v_iBasis = -1, IIf(v_sSettCurr = "USD", 360, 365), v_iBasis)
                        nrDer.vaFloatIndex = "N/A"
                        nrDer.iCalcMethod = v_iCalcMethod
                        nrDer.qCurrencyPair = v_sCurrencyPair

                        tb_StockDer.Rows.Add(nrDer)
                        ta_StockDerPdf.Update(tb_StockDer)
                    Case Else
                        ' Throwing inside the Using disposes the scope without Complete, so
                        ' nothing is written for an unsupported table type.
                        Throw New Exception("System does't allowed auto security creation for this stock code! Please use Security Wizard.")
                End Select

                Dim ta_Stock As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter  'Get Source Stock Generic Table
                Dim tb_Stock As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
                ta_Stock.Connection = RiskkCommon.GetConnection

                Dim nrSec As dsSDFTran.aaDORDAVIOSecuritySdfRow
                nrSec = tb_Stock.NewaaDORDAVIOSecuritySdfRow
                nrSec.qStockCode = v_sStockCode
                ' Only the link column matching v_sSecPdfTable carries the stock code, and the
                ' other link columns are set to "N/A".
                nrSec.qEqtLink = IIf(v_sSecPdfTable = "EQT", v_sStockCode, "N/A")
                nrSec.qBndLink = IIf(v_sSecPdfTable = "BND", v_sStockCode, "N/A")
                nrSec.qCshLink = IIf(v_sSecPdfTable = "CSH", v_sStockCode, "N/A")
                nrSec.qDerLink = IIf(v_sSecPdfTable = "DEV", v_sStockCode, "N/A")
                nrSec.ISINCode = "N/A"
                nrSec.qAssetClass = v_sAssetClass
                nrSec.StockName = v_sStockName
                nrSec.Description = v_sStockDesc
                nrSec.qProductType = v_sProductType
                nrSec.IssuedSize = 0
                nrSec.qIssuerCode = "N/A"
                nrSec.qKLSESector = 0
                nrSec.qIntSector = 0
                nrSec.qAssetAccType = v_sAccType
                nrSec.StockCurrency = v_sSettCurr
                ' The country comes from the settlement currency's row through GetDesc, so an
                ' unknown currency stores "0".
                nrSec.qCountryID = GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", v_sSettCurr, "")
                ' Approved securities are active (0), and unapproved ones are created with
                ' Inactive set to 99.
                nrSec.Inactive = IIf(v_bApprove = True, 0, 99)
                nrSec.StockCycle = v_iCycle
                nrSec.LowCostMV = 0
                nrSec.ListedFlag = 0
                nrSec.IslamicFlag = 0
                nrSec.KeyInDate = G_dtSysNow()
                nrSec.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                nrSec.RebatableFlag = 0
                nrSec.RebateFeeRate = 0

                nrSec.IDSource = 2
                nrSec.ComplianceAssetClass = v_sAssetClass
                Dim ta_MisSdfTableAdapters As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
                ta_MisSdfTableAdapters.Connection = RiskkCommon.GetConnection
                ' ValMethod is looked up from the product type and the detail type, and stored as
                ' text.
                nrSec.ValMethod = ta_MisSdfTableAdapters.GetValMethod(v_sProductType, v_sSecPdfType).ToString
                tb_Stock.Rows.Add(nrSec)
                ta_Stock.Update(tb_Stock)

                AutoCreateSecurity = True
                ' The result flag is set before Complete, so a failure while completing still
                ' reaches the Catch and is rethrown.
                trAutoCreateSec.Complete()
            End Using
            Return AutoCreateSecurity
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ' #############################################################################
    ' '#############################################################################
    Public Shared Function GetAmountByCcyPairExchg(ByVal v_sCurrencyPair As String, ByVal v_sCurrency As String, ByVal v_dAmount As Double, ByVal v_dExchgRate As Double) As Double

        ' Converts an amount through a "BASE/QUOTE" pair. An amount in the base currency is
        ' multiplied by the rate and rounded in the quote currency, and an amount in the quote
        ' currency is divided by the rate and rounded in the base currency. For example, with
        ' "XXX/YYY" at rate 4, 100 XXX gives 400 YYY and 400 YYY gives 100 XXX.
        Dim vCurrencyPair() As String
        Dim v_dRes As Double = 0

        vCurrencyPair = Split(v_sCurrencyPair, "/")
        ' A zero rate returns 0 before the pair is checked, which also avoids dividing by zero.
        If v_dExchgRate = 0 Then
            Return 0
        Else
            If vCurrencyPair.Length = 2 Then
                ' A currency that is neither side of the pair leaves v_dRes at 0. A pair without
                ' exactly one "/" throws.
                If v_sCurrency = vCurrencyPair(0) Then
                    v_dRes = CurrencyRound(v_dAmount * v_dExchgRate, vCurrencyPair(1))
                ElseIf v_sCurrency = vCurrencyPair(1) Then
                    v_dRes = CurrencyRound(v_dAmount / v_dExchgRate, vCurrencyPair(0))
                End If
            Else
                Throw New Exception("Invalid Currency Pair")
            End If
            Return v_dRes
        End If

    End Function
    ' #######################
    ' Include with progen
    ' #######################
    Public Shared Function CalcCcyPairExchgRate(ByVal v_sCurrencyPair As String, ByVal v_sCurrency1 As String, ByVal v_dAmount1 As Double, ByVal v_sCurrency2 As String, ByVal v_dAmount2 As Double) As Double
        ' Derives a pair's rate from two amounts as quote units per base unit, rounded to two
        ' decimals with halves away from zero. If v_sCurrency1 is the base, 100 base against 425
        ' quote gives 4.25; if v_sCurrency1 is the quote, amount1 is divided by amount2 instead.
        Dim vCurrencyPair() As String
        Dim v_dRes As Double = 0

        ' A zero amount returns 0 before the pair is validated, so a malformed pair only throws
        ' when both amounts are non-zero.
        If v_dAmount1 = 0 Or v_dAmount2 = 0 Then
            Return 0
        Else
            vCurrencyPair = Split(v_sCurrencyPair, "/")
            If vCurrencyPair.Length = 2 Then
                If v_sCurrency1 = vCurrencyPair(0) Then
                    v_dRes = Math.Round(v_dAmount2 / v_dAmount1, 2, MidpointRounding.AwayFromZero)
                ElseIf v_sCurrency1 = vCurrencyPair(1) Then
                    v_dRes = Math.Round(v_dAmount1 / v_dAmount2, 2, MidpointRounding.AwayFromZero)
                End If
            Else
                Throw New Exception("Invalid Currency Pair")
            End If
            Return v_dRes
        End If

    End Function
    ' #############################################################################
    Public Shared Function GetSkipAmortAccre(ByVal v_sFundCode As String) As Boolean
        ' Converts the fund's SkipAmortAccre flag with CBool, so an unknown fund reads as False.
        GetSkipAmortAccre = CBool(GetDesc("SkipAmortAccre", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""))
    End Function
    'T["] added on 20090506
    Public Shared Function GetTotalSBLUnit(ByVal v_sFundCode As String, _
                                            ByVal v_sStockCode As String) As Double
        ' Totals the SBL units for a fund and stock on the business date of their close cycle, and
        ' returns 0 when the query yields Nothing. The scalar query runs twice, once for the test
        ' and once for the value.
        Dim v_iCloseCycle As Integer = GetCloseCycle(v_sFundCode, v_sStockCode)
        Dim v_dtValDate As Date = GetBoBizDate(v_iCloseCycle, 0)
        Dim ta_Position As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim tb_Position As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        ta_Position.Connection = RiskkCommon.GetConnection
        If IsNothing(ta_Position.GetTotUnitSBLByFundByStock(v_sFundCode, v_sStockCode, v_dtValDate)) Then
            GetTotalSBLUnit = 0
        Else
            GetTotalSBLUnit = CDbl((ta_Position.GetTotUnitSBLByFundByStock(v_sFundCode, v_sStockCode, v_dtValDate).Value))
        End If
    End Function

    ''' <summary>
    ''' Looks up the rate for the country and value date. It is forced to 0 when the settlement
    ''' currency is not MYR and the SkipSSTForForeign setting is true.
    ''' </summary>
    Public Shared Function GetGSTRateByCountryNDate(ByVal v_sCountryID As String, ByVal v_sSettCurrency As String, ByVal v_dtValueDate As Date) As Double
        'if currency is not MYR and SkipSSTForForeign is set, system defaulted to 0% GST Rate
        Dim v_dGSTRate As Double = 0
        Dim ta_VatRateSdf As New Global.RiskkSvc.DsProGenGSTTableAdapters.aaAAAVATRateSdfTableAdapter
        ta_VatRateSdf.Connection = RiskkCommon.GetConnection
        v_dGSTRate = CDbl(ta_VatRateSdf.GetGSTRate(v_sCountryID, v_dtValueDate))

        ' A missing setting comes back as "0", which CBool reads as False, so the rate is kept.
        If v_sSettCurrency <> "MYR" And CBool(GetSetting(g_CompanyID, "SkipSSTForForeign")) = True Then
            v_dGSTRate = 0
        End If
        Return v_dGSTRate
    End Function

    Public Shared Function GetBndYieldTolerance() As Double
        ' Maps the BndYieldTolerance setting: 0 gives 0.2, 1 gives 0.0, and any other value gives
        ' 0.9. A missing setting ("0") therefore gives 0.2.
        Select Case CInt(Global.RiskkSvc.RiskkUtility.GetSetting(g_CompanyID, "BndYieldTolerance"))
            Case Is = 0
                GetBndYieldTolerance = 0.2
            Case Is = 1
                GetBndYieldTolerance = 0.0
            Case Else

                GetBndYieldTolerance = 0.9
        End Select
    End Function

    ' #############################################################################
    ' Include with progen
    ' #############################################################################
    Public Shared Function GetBondType(ByVal v_sStockCode As String) As Integer
        Dim ta_Sec As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
        Dim tb_Sec As New dsSDFBond.aaBndSecurityPdfDataTable
        ta_Sec.Connection = RiskkCommon.GetConnection
        tb_Sec = ta_Sec.GetDataByBndLink(v_sStockCode)
        If tb_Sec.Rows.Count > 0 Then
            ' Returns the bond's qBondType as an Integer, and 0 when the stock has no bond row.
            GetBondType = CInt(tb_Sec.Item(0).qBondType)
        Else
            GetBondType = 0

        End If

    End Function

    ' #############################################################################
    ' Include with progen
    ' #############################################################################
    Public Shared Function RunQuery(ByVal SQL As String) As DataSet
        ' Runs the given SQL text unchanged, with a 600-second command timeout, and returns every
        ' result set as a table of the DataSet. Fill opens and closes the connection itself.
        Dim con As SqlConnection = RiskkCommon.GetConnection()
        Dim sda As SqlDataAdapter = New SqlDataAdapter(SQL, con)
        sda.SelectCommand.CommandTimeout = 600
        Dim ds As DataSet = New DataSet
        sda.Fill(ds)
        Return ds
    End Function

    ' #############################################################################
    ' Include with progen
    ' #############################################################################
    Public Shared Function GetFundFxSource(ByVal v_FundCode As String) As Integer
        ' Returns the fund's FX source through .Value, so an empty result surfaces as an exception
        ' instead of a default.
        Try
            Dim ta_Fund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
            ta_Fund.Connection = RiskkCommon.GetConnection
            ' 20180411 revision 25134 for 25177
            Return ta_Fund.GetFundFxSource(v_FundCode).Value
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ' #############################################################################
    '' Function Name    : GetFundStrategy
    'Purpose            : given a input of Fund Code ..it will return the Strategy Code
    'date written       : 03 mar 2006
    ' #############################################################################
    ' #############################################################################
    ' Include with progen
    ' #############################################################################
    Public Shared Function GetFundStrategy(ByVal v_sFundCode As String) As String
        ' Returns the fund's strategy code, or "DF" when the fund does not exist.
        Dim ta_fund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim tb_fund As dsSDFTran.aaDORDAVIOFundSdfDataTable
        ta_fund.Connection = RiskkCommon.GetConnection
        tb_fund = ta_fund.GetDataByCode(v_sFundCode)
        If tb_fund.Rows.Count > 0 Then
            Return tb_fund.Item(0).qStrategyCode
        Else
            Return "DF"
        End If
    End Function
    ' #############################################################################
    ' Include with progen
    ' #############################################################################
    Public Shared Function GetFundAmortMethod(ByVal v_sFundCode As String) As Integer
        Try
            ' Converts GetDesc's text with CInt, so a missing or ambiguous fund gives amortisation
            ' method 0.
            GetFundAmortMethod = CInt(Global.RiskkSvc.RiskkUtility.GetDesc("AmortMethod", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""))
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ' #############################################################################
    ' Include with progen
    ' #############################################################################
    Public Shared Function GetFinYearEnd(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date
        ' Returns the YearEnd of the procedure's first row for the fund and date. With no row, the
        ' function yields the default Date.
        Dim ta_sp As New Global.RiskkSvc.DsProGenBoTableAdapters.sp_GetFinYearEndTableAdapter
        Dim tb_sp As DsProGenBo.sp_GetFinYearEndDataTable
        ta_sp.Connection = RiskkCommon.GetConnection
        tb_sp = ta_sp.GetData(v_FundCode, v_ValDate)
        If tb_sp.Rows.Count > 0 Then
            Return tb_sp.Item(0).YearEnd
        End If
    End Function

    ' #############################################################################
    ' Include with progen
    ' #############################################################################

    Public Shared Function GetFinYearStart(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date
        ' Same pattern as GetFinYearEnd, returning YearStart from the first row.
        Dim ta_sp As New Global.RiskkSvc.DsProGenBoTableAdapters.sp_GetFinYearStartTableAdapter
        Dim tb_sp As DsProGenBo.sp_GetFinYearStartDataTable
        ta_sp.Connection = RiskkCommon.GetConnection
        tb_sp = ta_sp.GetData(v_FundCode, v_ValDate)
        If tb_sp.Rows.Count > 0 Then
            Return tb_sp.Item(0).YearStart
        End If
    End Function

    ''' <summary>
    ''' Returns the last quarter date the function gives for the value date and business-day
    ''' argument under g_CompanyID, or the default Date when it returns no row.
    ''' </summary>
    Public Shared Function GetLstQtrDate(ByVal v_dtValDate As Date, ByVal v_iBizDay As Integer) As Date
        Dim ta_sp As New Global.RiskkSvc.DsProGenUpTableAdapters.fn_GetLstQtrDateTableAdapter
        Dim tb_sp As DsProGenUp.fn_GetLstQtrDateDataTable
        ta_sp.Connection = RiskkCommon.GetConnection
        tb_sp = ta_sp.GetData(v_dtValDate, v_iBizDay, g_CompanyID)
        If tb_sp.Rows.Count > 0 Then
            Return tb_sp.Item(0).LstQtrDate
        End If

    End Function

    Public Sub RollExchangeRate(ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, ByVal v_sFundCode As String)

        Dim dbmsTransOpt As New TransactionScope
        Using dbmsTransOpt
            Dim ta_position As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            ta_position.Connection = RiskkCommon.GetConnection
            Dim tbFxCashHolding As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            Dim iCnt As Integer = 0

            If tbFxCashHolding.Rows.Count > 0 Then
                For i As Integer = 0 To tbFxCashHolding.Rows.Count - 1
                    Dim drTemp As DsProGenBo.BoDORDAVIOPositionTrnRow = tbFxCashHolding.Item(i)
                    Select Case drTemp.qProductType
                        Case "CSH"

                            If drTemp.TranProceed <> 0 And drTemp.qTrnCode <> "RM" Then
                                If drTemp.qTrnCode <> "RP" Then
                                End If
                            End If
                        Case "BND"
                        Case "EQT"
                    End Select
                Next
            End If
            dbmsTransOpt.Complete()
        End Using
    End Sub

    Public Shared Function PDFToStringExtractor(ByVal v_sFilePath As String) As String
        ' Opens the PDF at the path with iTextSharp and concatenates the text of pages 1 to
        ' NumberOfPages, with no separator between pages.
        Dim reader As iTextSharp.text.pdf.PdfReader = New iTextSharp.text.pdf.PdfReader(v_sFilePath)
        Dim str As String = ""
        For page As Integer = 1 To reader.NumberOfPages
            ' A fresh extraction strategy for each page keeps that page's text separate, because a
            ' strategy gathers text as it is fed.
            Dim text As iTextSharp.text.pdf.parser.ITextExtractionStrategy = New iTextSharp.text.pdf.parser.SimpleTextExtractionStrategy()
            str &= iTextSharp.text.pdf.parser.PdfTextExtractor.GetTextFromPage(reader, page, text)
        Next
        reader.Close()
        Return str.ToString()
    End Function

    ''' <summary>
    ''' Returns the security's country ID. An unknown stock reaches End Function and yields Nothing.
    ''' </summary>
    Public Shared Function GetCountryIDByStockCode(ByVal v_sStockCode As String) As String
        Dim ta_sendata As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim tb_secData As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        ta_sendata.Connection = RiskkCommon.GetConnection
        tb_secData = ta_sendata.GetDataByStockCode(v_sStockCode)

        If tb_secData.Rows.Count > 0 Then
            Return tb_secData.Item(0).qCountryID
        End If


    End Function

    ''' <summary>
    ''' Returns the GL code for an investment type and GL item, and throws "not found" when the
    ''' procedure returns no row.
    ''' </summary>
    Public Shared Function GetGLItemCode(ByVal v_sInvType As String, ByVal v_sGLItem As String) As String
        Try
            Dim ta_GLItemCode As New Global.RiskkSvc.dsSDFAccountingTableAdapters.sp_GetGLItemCodeTableAdapter
            Dim tb_GLItemCode As dsSDFAccounting.sp_GetGLItemCodeDataTable
            Dim v_iGLCode As Integer
            ta_GLItemCode.Connection = RiskkCommon.GetConnection
            tb_GLItemCode = ta_GLItemCode.GetData(v_sInvType, v_sGLItem)
            If tb_GLItemCode.Rows.Count > 0 Then
                Return tb_GLItemCode.Item(0).qGLCode
            Else
                Throw New Exception("GL Item : " & v_sGLItem & " not found!")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Returns the qInvType of the procedure's first row. An empty result throws, because Item(0)
    ''' does not exist. v_bDefault defaults to False, and the company comes from g_CompanyID.
    ''' </summary>
    Public Shared Function GetTranInvType(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_dtAccDate As Date, Optional ByVal v_sMasterID As String = "", Optional ByVal v_bDefault As Boolean = Nothing) As String
        Try
            Dim ta_Proc As New Global.RiskkSvc.dsSDFSystemTableAdapters.spGetTranInvTypeTableAdapter
            ta_Proc.Connection = RiskkCommon.GetConnection
            Return ta_Proc.GetData(v_sFundCode, v_sStockCode, v_sProductType, v_sMasterID, v_dtAccDate, g_CompanyID, v_bDefault).Item(0).qInvType
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Finds the stored pair for two currencies in either order, trying "A/B" first and then "B/A".
    ''' Asking for ("YYY", "XXX") when only "XXX/YYY" exists returns "XXX/YYY", so the caller learns
    ''' which currency is the base.
    ''' </summary>
    Public Shared Function GetCurrencyPair(ByVal v_sCur1 As String, ByVal v_sCur2 As String) As String
        Try
            Dim ta_CurrencyPair As New Global.RiskkSvc.dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyPairSdfTableAdapter
            ta_CurrencyPair.Connection = RiskkCommon.GetConnection
            Dim tb_CurrencyPair As dsSDFRateRef.aaDORDAVIOCurrencyPairSdfDataTable
            tb_CurrencyPair = ta_CurrencyPair.GetDataByCurrencyPair(v_sCur1 & "/" & v_sCur2)

            If tb_CurrencyPair.Rows.Count < 1 Then
                tb_CurrencyPair = ta_CurrencyPair.GetDataByCurrencyPair(v_sCur2 & "/" & v_sCur1)
                If tb_CurrencyPair.Rows.Count > 0 Then
                    Return tb_CurrencyPair.Item(0).qCurrencyPair
                Else
                    Throw New Exception("Currency Pair " & v_sCur1 & " and " & v_sCur2 & " not found!")
                End If
            Else
                Return tb_CurrencyPair.Item(0).qCurrencyPair
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Bulk-loads a DataTable into a database table, optionally emptying the table first with
    ''' TRUNCATE or DELETE. Columns are mapped by name, so each DataTable column needs a destination
    ''' column of the same name.
    ''' </summary>
    Public Shared Sub BcpIntoDBTable(ByVal tbData As DataTable, _
                                            ByVal dbTableName As String, _
                                            ByVal CleanTableBeforeInsert As Boolean, _
                                            Optional ByVal UseTruncateInsteadofDelete As Boolean = False)
        'NOTE: current DB column names must be EXACTLY the same, in same sequence as tbData
        Using cnABCBCP As SqlConnection = RiskkCommon.GetConnection

            cnABCBCP.Open()
            If CleanTableBeforeInsert = True Then
                Dim sSQL As SqlCommand
                If UseTruncateInsteadofDelete = True Then
                    ' A "]" in the name is doubled so that it stays inside the bracketed
                    ' identifier. TRUNCATE needs more rights than DELETE and also resets any
                    ' identity seed.
                    sSQL = New SqlCommand("TRUNCATE TABLE dbo.[" & Replace(dbTableName, "]", "]]") & "];", cnABCBCP)
                Else
                    sSQL = New SqlCommand("DELETE FROM dbo.[" & Replace(dbTableName, "]", "]]") & "];", cnABCBCP)
                End If
                ' The delete and the bulk copy are not in one transaction, so a failed copy leaves
                ' the table already emptied.
                sSQL.ExecuteNonQuery()
            End If

            Dim bc As New SqlBulkCopy(cnABCBCP)
            '' default 100, reducing this value means saving the Server resources, elongating process time
            bc.BatchSize = 5000
            bc.DestinationTableName = dbTableName
            For Each col As DataColumn In tbData.Columns
                bc.ColumnMappings.Add(col.ColumnName, col.ColumnName)
            Next
            bc.WriteToServer(tbData)
            bc.Close()
            ' The caller's DataTable is emptied after a successful load, so it cannot be reused
            ' for its rows.
            tbData.Clear()
        End Using

    End Sub

    ''' <summary>
    ''' Returns an empty DataTable with the database table's columns, taken from a query that
    ''' matches no rows, and named after the table.
    ''' </summary>
    Public Shared Function CreateEmptyDataTableByTableName(ByVal tableName As String) As DataTable
        'check to avoid injection -- should only contains alphabet, numeric and underscore
        If tableName.Contains("]") Then
            ' Names containing "]" are refused, because the name is placed inside brackets as
            ' given.
            Throw New Exception("Table name given contains invalid expression - " & tableName)
        End If

        Dim oTable As New DataTable

        Using cnABCBCP As SqlConnection = RiskkCommon.GetConnection

            cnABCBCP.Open()

            'Get dbtable Schema structure from sql server to oTable using Sql DataAdapter
            Dim sSQL As New SqlCommand("SELECT * FROM dbo.[" & tableName & "] WHERE 1 = 0; ", cnABCBCP)
            Dim daXSDSchema As New SqlDataAdapter(sSQL)
            ' WHERE 1 = 0 returns no rows, but Fill still creates the columns from the result
            ' schema.
            daXSDSchema.Fill(oTable)
            oTable.TableName = tableName
            Return oTable
        End Using

    End Function

    ''' <summary>
    ''' Empties a table with TRUNCATE or DELETE. When CleanTableBeforeInsert is False, it only opens
    ''' and closes a connection.
    ''' </summary>
    Public Shared Sub ClearDBTable(ByVal dbTableName As String, _
                                        ByVal CleanTableBeforeInsert As Boolean, _
                                        Optional ByVal UseTruncateInsteadofDelete As Boolean = False)
        Using cnABCBCP As SqlConnection = RiskkCommon.GetConnection

            cnABCBCP.Open()
            If CleanTableBeforeInsert = True Then
                Dim sSQL As SqlCommand
                If UseTruncateInsteadofDelete = True Then
                    sSQL = New SqlCommand("TRUNCATE TABLE dbo.[" & Replace(dbTableName, "]", "]]") & "];", cnABCBCP)
                Else
                    sSQL = New SqlCommand("DELETE FROM dbo.[" & Replace(dbTableName, "]", "]]") & "];", cnABCBCP)
                End If
                sSQL.ExecuteNonQuery()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Writes the table to filename plus ".csv", replacing any existing file, with an optional
    ''' header line. The last data row has no trailing line break.
    ''' </summary>
    Public Shared Function DtTableToCSV(ByVal dt As DataTable, ByVal filename As String, _
                                            Optional ByVal headers As Boolean = True, Optional ByVal delim As String = ",") As Boolean
        Dim sbCSV As String
        ' ".csv" is always appended, so the caller passes the name without its extension.
        Dim csvFilePath = filename & ".csv"
        If System.IO.File.Exists(csvFilePath) Then
            System.IO.File.Delete(csvFilePath)
        End If
        'Column order
        Dim iCol As Integer = 0

        'Write headers
        If headers Then
            For Each col As DataColumn In dt.Columns
                If iCol = 0 Then
                    sbCSV = sbCSV & col.ColumnName
                Else
                    sbCSV = sbCSV & delim & col.ColumnName
                End If
                iCol = iCol + 1
            Next
            sbCSV = sbCSV & vbCrLf
        End If

        'Write data
        iCol = 0 'reset
        For Each row As DataRow In dt.Rows

            'write per row contents
            Dim line As String = ""

            For Each col As DataColumn In dt.Columns ' loops thru each col per row
                Dim sValue As String = row(col.ColumnName).ToString
                ' A value containing the delimiter, a quote, CR or LF is wrapped in quotes with
                ' its inner quotes doubled. For example, He said "hi", becomes "He said ""hi"",".
                If sValue.Contains(delim) Or sValue.Contains("""") Or sValue.Contains(vbCr) Or sValue.Contains(vbLf) Then sValue = """" & sValue.Replace("""", """""") & """"
                ' Every value is prefixed with the delimiter, and Substring(1) below drops the
                ' leading one.
                line = line & delim & sValue
            Next
            ' iCol is reused as the row index here, so only the final row is written without
            ' vbCrLf.
            If dt.Rows.Count - 1 = iCol Then
                sbCSV = sbCSV & line.Substring(1)
            Else
                sbCSV = sbCSV & line.Substring(1) & vbCrLf
            End If


            iCol = iCol + 1
        Next

        ' The whole text is built in memory first and written in one call.
        Using sw As IO.StreamWriter = New StreamWriter(csvFilePath)
            sw.Write(sbCSV)
        End Using

        ' The caller's DataTable is disposed after writing. The method returns True when it
        ' finishes, and failures surface as exceptions.
        dt.Dispose()
        Return True

    End Function

    Public Shared Function GetAgencyLstCLoseDate(ByVal v_dtValueDate As Date) As Date
        Dim t As New Global.RiskkSvc.DsProAgyBoTableAdapters._AgencyClosingDateHstTableAdapter
        t.Connection = RiskkCommon.GetConnection
        ' Returns the agency's last closing date for the value date, as the adapter reports it.
        Return t.GetLstClosingDate(v_dtValueDate)
    End Function

    Public Shared Function GetAgencyCurrCloseDate() As Date
        ' Parses the AgencyCurrCloseDate setting with the default date format and localization. A
        ' missing setting ("0") makes ParseExact throw.
        Return Date.ParseExact(GetSetting(g_CompanyID, "AgencyCurrCloseDate"), g_DefaultDateFormatString, New CultureInfo(g_DefaultLocalization))
    End Function

End Class
End Namespace
