' Imports a fixed-width trade feed file into equity order and position transaction rows, and
' produces a tab-separated holding report from a stored procedure. ImportBloombergTrades reads
' each line, cuts it into fields by character offset and maps external fund, stock and broker
' codes to local ones through lookup helpers. It builds one row per line in memory, writes them
' all in one Update call, and then moves the source file into an Archive folder.
' GenerateISSHoldingReport loads the procedure's result into a DataTable and hands it to
' GenerateRecordsWithDataTable, which serializes it into a new in-memory stream. A separate helper
' deletes files older than a given number of whole days.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.TextFieldParser
Imports DevExpress.Office
Imports DevExpress.Spreadsheet
Imports Renci.SshNet
Imports Renci.SshNet.Sftp
Imports System.Text
Imports Newtonsoft.Json
Imports System.Data.OleDb
Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassIntegration

    ''' <summary>
    ''' Returns True and sets r_sMsg to the uploaded count, or returns False with r_sMsg holding the
    ''' exception message. v_sfilePath is the file that is read, and v_sFileName is the name it is
    ''' archived under.
    ''' </summary>
    Public Shared Function ImportBloombergTrades(ByVal v_sfilePath As String, ByVal v_sFileName As String, ByRef r_sMsg As String) As Boolean

        Try
            Dim dt As New DsProEqtFo.FoEqtPositionTrnDataTable
            Dim daTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
            daTrn.Connection = FendarenCommon.GetConnection


            Dim daSdfTable As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
            daSdfTable.Connection = FendarenCommon.GetConnection
            ' The fund SDF table is loaded once up front, so each row's fund lookup is an
            ' in-memory Select rather than a database query.
            Dim dtSdfTable As dsSDFTran.aaDORDAVIOFundSdfDataTable = daSdfTable.GetData

            Dim orderCSV As String = v_sfilePath

            Using tfp As Microsoft.VisualBasic.FileIO.TextFieldParser = New Microsoft.VisualBasic.FileIO.TextFieldParser(orderCSV)

                tfp.TextFieldType = FileIO.FieldType.FixedWidth
                ' A single width of -1 makes the whole line one field, so CurrentRow(0) is always
                ' the full record and the code slices it by offsets itself.
                tfp.SetFieldWidths(-1)
                ' don't use any FieldWdths so file can be read sequentially
                Dim CurrentRow As String()

                Dim bl_IsHeader = False
                Dim iCount = 0

                While Not tfp.EndOfData
                    CurrentRow = tfp.ReadFields


                    'change the header status so data will be
                    'processed
                    If bl_IsHeader = True Then
                        bl_IsHeader = False

                    Else
                        iCount = iCount + 1

                        ' Offsets are fixed: the fund code is characters 0–14, the stock 15–29,
                        ' the buy/sell type 30–32 and the trade date 33–42. A line shorter than
                        ' any offset used below throws, which aborts the whole import.
                        Dim qFundCode As String = CurrentRow(0).Substring(0, 15).Trim
                        Dim qStockCode As String = CurrentRow(0).Substring(15, 15).Trim
                        Dim BSTYPE As String = CurrentRow(0).Substring(30, 3).Trim
                        Dim TRADEDATE = CurrentRow(0).Substring(33, 10).Trim
                        Dim SETTDATE = CurrentRow(0).Substring(43, 10).Trim
                        ' Quantity and price are parsed with Decimal.Parse under the current
                        ' culture, so a blank or non-numeric field throws.
                        Dim quantity = Decimal.Parse(CurrentRow(0).Substring(53, 14).Trim)
                        Dim PRINCIPAL = CurrentRow(0).Substring(67, 31).Trim
                        Dim BROKERAGE As String = CurrentRow(0).Substring(98, 14).Trim
                        Dim qCPCode As String = CurrentRow(0).Substring(112, 15).Trim
                        Dim qPurpose As String = CurrentRow(0).Substring(127, 15).Trim
                        Dim STAMPDUTY As String = CurrentRow(0).Substring(142, 14).Trim
                        Dim CLEARINGFEE As String = CurrentRow(0).Substring(156, 14).Trim
                        Dim VAT As String = CurrentRow(0).Substring(170, 14).Trim
                        Dim OTHER As String = CurrentRow(0).Substring(184, 28).Trim
                        Dim executed_price = Decimal.Parse(CurrentRow(0).Substring(214, 14).Trim)
                        Dim LEGALDESC As String = CurrentRow(0).Substring(273, 50).Trim
                        Dim FX = CurrentRow(0).Substring(323, 15).Trim
                        ' EXRATE takes everything from character 354 to the end of the line, so
                        ' its length varies from line to line.
                        Dim EXRATE = CurrentRow(0).Substring(354, CurrentRow(0).Length - 354).Trim


                        'Stock
                        If GetStockLocalCodeByExtCode(qStockCode) = "N/A" Then
                            Throw New Exception("Row: " & CType(iCount, String) & " with Invalid / Unmapped Stock Code - " & qStockCode)
                        End If
                        qStockCode = GetStockLocalCodeByExtCode(qStockCode)


                        'Broker
                        If GetCounterPartyCodeByBICCode(qCPCode) = "0" Then
                            Throw New Exception("Row: " & CType(iCount, String) & " with Invalid / Unmapped Broker - " & qCPCode)
                        End If
                        qCPCode = GetCounterPartyCodeByBICCode(qCPCode)


                        'Fund
                        If GetFundLocalCodeByExtCode(qFundCode) = "N/A" Then
                            Throw New Exception("Row: " & CType(iCount, String) & " with Invalid / Unmapped Fund Code - " & qFundCode)
                        End If
                        qFundCode = GetFundLocalCodeByExtCode(qFundCode)
                        ' The local fund code must also exist in the SDF table; if no row matches,
                        ' First throws and the import fails.
                        Dim drFund As dsSDFTran.aaDORDAVIOFundSdfRow = CType(dtSdfTable.Select("qFundCode = '" & qFundCode & "'").First, dsSDFTran.aaDORDAVIOFundSdfRow)


                        Dim dr As DsProEqtFo.FoEqtPositionTrnRow = dt.NewFoEqtPositionTrnRow


                        dr.qFundCode = qFundCode
                        ' Three new run numbers are drawn for every row: one each for the order,
                        ' the stock transaction and the order group.
                        dr.qOrderID = FendarenUtility.RiskkRunNo(g_CompanyID, "SOR")
                        dr.qStkTrnID = FendarenUtility.RiskkRunNo(g_CompanyID, "EQT")
                        dr.OrderGrpID = FendarenUtility.RiskkRunNo(g_CompanyID, "SOG")

                        dr.qInstructionID = "N/A"
                        ' Type "100" maps to SS, and every other value, including a blank, maps to
                        ' SP.
                        dr.qTrnCode = IIf(BSTYPE = "100", "SS", "SP")
                        dr.qManagerCode = drFund.qManagerCode

                        dr.qStockCode = qStockCode

                        'settlement currency
                        If CInt(FendarenUtility.GetSetting(g_CompanyID, "SettlementMode")) = 0 Then 'local currency
                            dr.SettCurrency = FendarenUtility.GetStockCurrency(qStockCode)
                        Else 'use fund base currency
                            dr.SettCurrency = drFund.FundCurrency
                        End If

                        dr.OrderQty = quantity
                        ' MV and cost use the absolute quantity, so a quantity of 1000 or -1000 at
                        ' 12.345 both give 12345.00.
                        dr.OrderMV = Math.Round((Math.Abs(quantity) * executed_price), 2, MidpointRounding.AwayFromZero)
                        dr.OrderCost = Math.Round((Math.Abs(quantity) * executed_price), 2, MidpointRounding.AwayFromZero)
                        dr.OrderPrice = executed_price
                        dr.WSPrice = 0

                        dr.qIssuerCode = "N/A"
                        dr.qIssuerGrpCode = "N/A"

                        dr.AlloQty = quantity
                        dr.AlloMv = Math.Round((Math.Abs(quantity) * executed_price), 2, MidpointRounding.AwayFromZero)
                        dr.AlloCost = Math.Round((Math.Abs(quantity) * executed_price), 2, MidpointRounding.AwayFromZero)
                        dr.AlloPrice = executed_price

                        dr.WSProfit = 0
                        dr.WSSettledValue = 0
                        ' Proceeds are signed by trade type. GrossProceed uses the signed
                        ' quantity, rounded to 2 places and then to the settlement currency, and
                        ' NetProceed takes the feed's principal text, implicitly converted. For SP
                        ' both are negated, so 1000 at 2.5 gives a gross of -(2500.00 after
                        ' currency rounding).
                        If dr.qTrnCode = "SP" Then

                            dr.GrossProceed = FendarenUtility.CurrencyRound(Math.Round(quantity * executed_price, 2, MidpointRounding.AwayFromZero), dr.SettCurrency) * -1
                            dr.NetProceed = PRINCIPAL * -1
                        Else
                            dr.GrossProceed = FendarenUtility.CurrencyRound(Math.Round(quantity * executed_price, 2, MidpointRounding.AwayFromZero), dr.SettCurrency)
                            dr.NetProceed = PRINCIPAL

                        End If

                        dr.TradeDate = ParseDate(TRADEDATE)

                        dr.SettleDate = ParseDate(SETTDATE)
                        dr.ValueDate = ParseDate(TRADEDATE)
                        dr.CrossTrade = 0
                        dr.CDOrder = 0
                        dr.GTC = 0

                        dr.CustodianCode = drFund.qCPCode

                        dr.qCPCode = qCPCode
                        dr.MarriedDeal = "NO"
                        dr.MarriedBroRate = 0
                        dr.ExchgRateSF = EXRATE
                        ' Fee fields are parsed only here, so a malformed fee also throws and
                        ' aborts the whole file.
                        dr.BrokerageFee = Decimal.Parse(BROKERAGE)
                        dr.ClearingFee = Decimal.Parse(CLEARINGFEE)
                        dr.StampDuty = Decimal.Parse(STAMPDUTY)
                        dr.OtherFee = Decimal.Parse(OTHER)
                        dr.VAT = Decimal.Parse(VAT)
                        dr.VATF = 0
                        dr.SalesTax = 0
                        dr.TransactionLevy = 0
                        dr.GSTRevCharge = 0
                        dr.Uploaded = "F"
                        dr.OmgeoFlag = "MF"
                        dr.Inactive = 0
                        dr.ErrDesc = ""
                        dr.Remark = LEGALDESC
                        dr.VWAP = ""
                        dr.OrderChannel = "Manual"
                        dr.qOrderBreachID = "N/A"
                        dr.qAlloBreachID = "N/A"
                        dr.FXCurrency = drFund.FundCurrency
                        dr.FXRate = 1

                        dr.FXNetProceed = 0
                        dr.ApprovedDate = "3000-1-1"
                        dr.ApprovedBy = "N/A"
                        dr.DealerKeyInDate = DateTime.Now
                        dr.DealerKeyInBy = "System"
                        dr.KeyInDate = DateTime.Now
                        dr.KeyInBy = "System"

                        dt.Rows.Add(dr)

                    End If
                End While

            End Using

            ' Rows reach the database only here, after every line has parsed. When the file has no
            ' lines, nothing is written, r_sMsg keeps the value passed in and the method still
            ' returns True.
            If dt.Rows.Count > 0 Then
                daTrn.Update(dt)
                r_sMsg = CType(dt.Rows.Count, String) & " Transaction(s) Uploaded."

            End If


            'move temp file to archive
            My.Computer.FileSystem.MoveFile(v_sfilePath, FendarenUtility.GetSetting(g_CompanyID, "BloombergAIMPath_TradeFeed") & "Archive\" & v_sFileName, True)

            Return True

        Catch ex As Exception
            ' Exceptions from parsing, mapping, Update or the move all land here. This method does
            ' not roll back rows that Update has already written.
            r_sMsg = ex.Message
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Tries dd/MM/yyyy with the invariant culture first, so the leading two digits are always the
    ''' day whatever the machine settings. Any other text falls back to Date.Parse with the current
    ''' culture.
    ''' </summary>
    Private Shared Function ParseDate(ByVal dateInString As String) As Date
        Try
            Dim retrievedDate As Date
            ' TryParseExact does not throw on a mismatch, so text not in dd/MM/yyyy falls back to
            ' Date.Parse.
            If Not Date.TryParseExact(dateInString, "dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, retrievedDate) Then
                Return Date.Parse(dateInString)
            End If
            Return retrievedDate
        Catch ex As System.Exception
            ' If the fallback fails here too, the exception reaches the caller, so an unparseable
            ' date aborts the import.
            Return Date.Parse(dateInString)
        End Try
    End Function

    ''' <summary>
    ''' Looks up the mapping by external code. With several matches the first row's local code wins,
    ''' and "N/A" marks no match, which the import checks for.
    ''' </summary>
    Public Shared Function GetFundLocalCodeByExtCode(ByVal v_sExtCode As String) As String

        Dim dt As New DsProGenFo.FoPRILEDORMapFundPdfDataTable


        Dim da As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter()
        da.Connection = FendarenCommon.GetConnection

        dt = da.GetDataByExtCode(v_sExtCode)


        If dt.Rows.Count > 0 Then
            Return dt(0).qLocalCode
        Else
            Return "N/A"
        End If

    End Function

    ''' <summary>
    ''' Deletes every file directly in the directory whose last write is more than v_dXDay whole
    ''' days ago.
    ''' </summary>
    Public Shared Sub DeleteOldFilesByModifiedDateMoreThanXDay(ByVal v_sDirectory As String, ByVal v_dXDay As Double)

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(v_sDirectory)
            Dim fInfo As System.IO.FileInfo
            fInfo = My.Computer.FileSystem.GetFileInfo(foundFile)

            ' TimeSpan.Days truncates, so with v_dXDay = 3 a file 3 days 23 hours old is kept and
            ' one 4 days old is deleted.
            If (Now - fInfo.LastWriteTime).Days > v_dXDay Then
                ' The path is built by plain concatenation of v_sDirectory and the file name, so
                ' the directory must end with a path separator.
                My.Computer.FileSystem.DeleteFile(v_sDirectory & fInfo.Name)

            End If

        Next
    End Sub

    ''' <summary>
    ''' Runs the report procedure for one history date and one fund group, and returns the result as
    ''' tab-separated UTF-8 text in a stream positioned at the start.
    ''' </summary>
    Public Shared Function GenerateISSHoldingReport(ByVal HistoryDate As Date, ByVal qFundGrpCode As String) As IO.MemoryStream
        Try
            Dim u_oStream As IO.MemoryStream = Nothing

            Using lo_Connection As Data.SqlClient.SqlConnection = FendarenCommon.GetConnection
                lo_Connection.Open()

                Dim lo_Command As New SqlClient.SqlCommand("sp_RptGenerateIisHoldingReport", lo_Connection)
                lo_Command.CommandType = Data.CommandType.StoredProcedure
                lo_Command.Parameters.AddWithValue("@HistoryDate", HistoryDate)
                lo_Command.Parameters.AddWithValue("@qFundGrpCode", qFundGrpCode)

                Dim dt As New Data.DataTable
                Using reader As SqlClient.SqlDataReader = lo_Command.ExecuteReader
                    dt.Load(reader)
                End Using
                ' The DataTable already holds every row once Load returns, so conversion does not
                ' depend on the open reader.
                u_oStream = GenerateRecordsWithDataTable(dt, True)
            End Using
            Return u_oStream
        Catch ex As Exception
            ' Failures are logged to the Application event log along with both inputs, then
            ' rethrown unchanged to the caller.
            Using mnEventLog As System.Diagnostics.EventLog = New System.Diagnostics.EventLog("Application")
                mnEventLog.Source = "FendarenOnePortFolioService"
                mnEventLog.WriteEntry("GenerateISSHoldingReport: HistoryDate=" + HistoryDate.ToString + ", qFundGrpCode=" + qFundGrpCode + ", Error=" + ex.Message, System.Diagnostics.EventLogEntryType.[Error])
            End Using
            Throw
        End Try
    End Function


    ''' <summary>
    ''' Writes one tab-separated line per row, after an optional header line of column names. DBNull
    ''' becomes an empty field, and other values use ToString under the current culture.
    ''' </summary>
    Private Shared Function GenerateRecordsWithDataTable(ByVal dt As Data.DataTable, ByVal includeHeader As Boolean) As IO.Stream
        Using m As New IO.MemoryStream()
            ' Encoding.UTF8 writes a byte-order mark at the very start of the stream.
            Using sw As New IO.StreamWriter(m, System.Text.Encoding.UTF8) 'UTF8 is all I can use, as UTF7 doesn't support (c)
                If includeHeader Then
                    Dim header As New System.Text.StringBuilder
                    For i As Integer = 0 To dt.Columns.Count - 1
                        Dim str As String = dt.Columns(i).ColumnName
                        If i = 0 Then
                            header.Append(str)
                        Else
                            header.Append(vbTab)
                            header.Append(str)
                        End If
                    Next
                    sw.WriteLine(header.ToString)
                End If

                For Each dr As Data.DataRow In dt.Rows
                    Dim row As New System.Text.StringBuilder()
                    For i As Integer = 0 To dt.Columns.Count - 1
                        Dim str As String
                        If dr(i) Is DBNull.Value Then
                            str = ""
                        Else
                            str = dr(i).ToString
                        End If
                        If i = 0 Then
                            row.Append(str)
                        Else
                            row.Append(vbTab)
                            row.Append(str)
                        End If
                    Next
                    sw.WriteLine(row.ToString)
                Next
            End Using
            ' ToArray is read after the writer's Using has flushed and closed m. The bytes go into
            ' a fresh stream at position 0, so the caller is not handed the disposed one.
            Return New IO.MemoryStream(m.ToArray())
        End Using
    End Function


End Class
End Namespace
