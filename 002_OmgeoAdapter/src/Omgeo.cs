/*
 * Holds one trade allocation as a set of annotated properties, turns it into a single
 * comma-separated record, and moves such records to and from disk. CreateMessage fills most
 * properties in one call, and BuildMessage writes them at fixed column positions, switching to a
 * short cancellation layout when a cancel is flagged. OmgeoFile writes the built records as the
 * lines of a timestamp-named file. It also reads response and inbound status files from a folder,
 * parsing each line by position, and moves every processed file into a history subfolder. The data
 * annotations on the properties are checked by the separate validator, not by BuildMessage.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.IO;
using System.Linq;
using System.Runtime.Serialization;
using System.Text;
using System.Text.RegularExpressions;

namespace OmgeoAdapter
{

    #region DataDefinitions

    /// <summary>
    /// One allocation record. Every property is a DataMember, so the whole object can be carried
    /// through a data contract serializer.
    /// </summary>
    [Serializable]
    [DataContract]
    public class Omgeo
    {
        /// <summary>
        /// Written as column 1 of the record. CreateMessage always sets it to 1.
        /// </summary>
        [DataMember]
        public int BatchNum { get; set; }

        /// <summary>
        /// The pattern needs a letter first, followed only by letters and digits, so spaces, dashes
        /// or a leading digit fail validation. BuildMessage writes this value in column 2, directly
        /// after CompanyId.
        /// </summary>
        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(16, ErrorMessage = "Too many characters")]
        [DataMember]
        public String MasterReference { get; set; }

        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(16, ErrorMessage = "Too many characters")]
        [DataMember]
        public string ClientAllocationReference { get; set; }

        /// <summary>
        /// Optional: with no Required attribute, a null or empty value passes the pattern and
        /// length checks, and BuildMessage then leaves column 4 blank.
        /// </summary>
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(35, ErrorMessage = "Too many characters")]
        [DataMember]
        public string L2MatchingProfileName { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public double QuantityOfTheBlockTrade { get; set; }

        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(16, ErrorMessage = "Too many characters")]
        [DataMember]
        public string ExecutingBroker { get; set; }

        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(34, ErrorMessage = "Too many characters")]
        [DataMember]
        public string ClientBIC { get; set; }

        /// <summary>
        /// BuildMessage writes only the date part, as yyyy-MM-dd in column 8, so the time of day is
        /// not sent.
        /// </summary>
        [Required(ErrorMessage = "This field cannot be empty")]
        [DataType(DataType.Date, ErrorMessage = "Only Date with YYYYMMDD format is accepted")]
        [DataMember]
        public DateTime TradeDateAndTime { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public BuySell BuySellIndicator { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public double DealPrice { get; set; }

        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(30, ErrorMessage = "Too many characters")]
        [DataMember]
        public string SecurityIdentifier { get; set; }

        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(35, ErrorMessage = "Too many characters")]
        [DataMember]
        public string SecurityDescription { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public DateTime SettlementDate { get; set; }

        /// <summary>
        /// Limited to three characters but, unlike most codes here, has no pattern check. It is
        /// written to column 15.
        /// </summary>
        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [StringLength(3, ErrorMessage = "Too many characters")]
        [DataMember]
        public string TradeCurrencyCode { get; set; }

        [DataMember]
        public string TradeTransactionConditionIndicator { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public double TotalTradeAmount { get; set; }

        [DataMember]
        public PartyCapacity PartyCapacityIndicator { get; set; }

        [DataMember]
        public double TotalBlockCommission { get; set; }

        [DataMember]
        public double PlaceOfSafekeepingValue { get; set; }

        [DataMember]
        public string PlaceOfSafekeepingPlace { get; set; }

        [DataMember]
        public YesNoIndicator NetPriceIndicator { get; set; }

        [DataMember]
        public YesNoIndicator AveragePriceIndicator { get; set; }

        [DataMember]
        public string ContSettCurr { get; set; }

        [DataMember]
        public double ExchRate { get; set; }

        [DataMember]
        public CommissionSharingTypes CommissionSharingTypeIndicator { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public SettlementInstructionsSourceTypes SettlementInstructionsSourceIndicator { get; set; }

        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(35, ErrorMessage = "Too many characters")]
        [DataMember]
        public string PartyFundName { get; set; }

        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [StringLength(35, ErrorMessage = "Too many characters")]
        [DataMember]
        public string AccountID { get; set; }


        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(3, ErrorMessage = "Too many characters")]
        [DataMember]
        public string AlertCountryCode { get; set; }

        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(3, ErrorMessage = "Too many characters")]
        [DataMember]
        public string AlertSecurityType { get; set; }

        [Required(AllowEmptyStrings = false, ErrorMessage = "This field cannot be empty")]
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(12, ErrorMessage = "Too many characters")]
        [DataMember]
        public string AlertClearingMethod { get; set; }

        /// <summary>
        /// Pattern-checked but with no length limit. It is written to column 33.
        /// </summary>
        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [DataMember]
        public string SettlementInstructionsProcessingNarrative { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public double AllocationQuantity { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public double AllocationNetAmount { get; set; }

        [DataMember]
        public double OtherAmount { get; set; }

        [DataMember]
        public double TotalAllocationCommission { get; set; }

        [Required(ErrorMessage = "This field cannot be empty")]
        [DataMember]
        public double AllocationGrossAmount { get; set; }

        [DataMember]
        public double Charges { get; set; }

        [DataMember]
        public double TransactionTaxes { get; set; }

        [DataMember]
        public double LocalTaxes { get; set; }

        [DataMember]
        public double AccrInt { get; set; }

        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(35, ErrorMessage = "Too many characters")]
        [DataMember]
        public string UserDefinedAdditionalTextForSecurityID { get; set; }

        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(35, ErrorMessage = "Too many characters")]
        [DataMember]
        public string BrokerOfCredit { get; set; }

        [DataMember]
        public int FixAccrInt { get; set; }

        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [StringLength(3, ErrorMessage = "Too many characters")]
        [DataMember]
        public string FixAccruedInterestCurrencyCode { get; set; }

        /// <summary>
        /// When the validator runs, this must lie between 1000 and 9999.
        /// </summary>
        [Range(1000, 9999, ErrorMessage = "Out of range")]
        [DataMember]
        public double NumberOfDaysAccrued { get; set; }

        [DataType(DataType.Date)]
        [DataMember]
        public DateTime MaturityDate { get; set; }

        [DataMember]
        public double CouponRate { get; set; }

        /// <summary>
        /// Chooses the lot size in column 68: "1" for Equity and "100" for any other value.
        /// </summary>
        [DataMember]
        public TradeType LotSize { get; set; }

        [RegularExpression(@"^[a-zA-Z][a-zA-Z0-9]*$", ErrorMessage = "Only Alphanumeric characters are accepted")]
        [DataMember]
        public FunctionOfMessage FunctionOfMessage { get; set; }

        [DataMember]
        public double Version { get; set; }

        /// <summary>
        /// When true, BuildMessage emits the short cancellation layout even if FunctionOfMessage is
        /// not Cancel, and that layout then ends with an empty marker column.
        /// </summary>
        [DataMember]
        public bool CancellationIndicator { get; set; }

        [DataMember]
        public string ChargeTaxType2 { get; set; }

        [DataMember]
        public double ChargeTaxAmount2 { get; set; }

        /// <summary>
        /// Selects equity versus debt handling in BuildMessage. Equity blanks the accrued interest
        /// and maturity date and ends the record with EQT; any other value writes them and ends
        /// with DBT.
        /// </summary>
        [DataMember]
        public TradeType SecurityTypeIndicator { get; set; }

        /// <summary>
        /// Prefixed onto MasterReference in column 2 with no separator; when it is null, only the
        /// reference is written. CreateMessage does not set it.
        /// </summary>
        [DataMember]
        public string CompanyId { get; set; }

        /// <summary>
        /// Builds one record by appending values and commas in a fixed order, so each value's
        /// column is set by how many commas precede it. Adding or removing a single comma Append
        /// shifts every later column. Empty columns are simply nothing between two commas, and null
        /// strings append nothing. The full layout fills columns 1 to 95 and ends with a trailing
        /// comma.
        /// </summary>
        public string BuildMessage()
        {
            StringBuilder message = new StringBuilder();

            // Columns 1 and 2 are shared by both layouts. For example, BatchNum 1, CompanyId "AB"
            // and MasterReference "T1" start the record as "1,ABT1,".
            message.Append(BatchNum.ToString());
            message.Append(",");
            message.Append(CompanyId + MasterReference);
            message.Append(",");

            // Cancellation layout: columns 3 to 5 stay empty, and ExecutingBroker and ClientBIC
            // keep columns 6 and 7 as in the full layout. No other trade details are sent.
            if (CancellationIndicator || FunctionOfMessage == FunctionOfMessage.Cancel)
            {
                message.Append(",");
                message.Append(",");
                message.Append(",");
                message.Append(ExecutingBroker);
                message.Append(",");
                message.Append(ClientBIC);
                message.Append(",");

                // These 63 commas leave columns 8 to 70 empty, so the cancel marker lands in
                // column 71, the same column the full layout uses for it.
                for (int i = 0; i < (64 - 1); i++)
                {
                    message.Append(",");
                }

                // No trailing comma follows here. If only CancellationIndicator was set, the
                // record ends with an empty column 71.
                message.Append(FunctionOfMessage == FunctionOfMessage.Cancel ? "CAND" : "");

                return message.ToString();
            }

            // Full layout from here on. Each value takes the next column starting at column 3, and
            // the doubled commas insert empty columns, for example column 9 after the trade date.
            message.Append(ClientAllocationReference);
            message.Append(",");
            message.Append(L2MatchingProfileName);
            message.Append(",");
            message.Append(QuantityOfTheBlockTrade);
            message.Append(",");
            message.Append(ExecutingBroker);
            message.Append(",");
            message.Append(ClientBIC);
            message.Append(",");
            message.Append(TradeDateAndTime.ToString("yyyy-MM-dd"));
            message.Append(",");
            message.Append(",");
            // Column 10: any value other than Buy is written as S.
            message.Append(BuySellIndicator == BuySell.Buy ? "B" : "S");
            message.Append(",");
            message.Append(DealPrice.ToString());
            message.Append(",");
            message.Append(SecurityIdentifier);
            message.Append(",");
            message.Append(SecurityDescription);
            message.Append(",");
            message.Append(SettlementDate.ToString("yyyy-MM-dd"));
            message.Append(",");
            message.Append(TradeCurrencyCode);
            message.Append(",");
            message.Append(TradeTransactionConditionIndicator);
            message.Append(",");
            message.Append(TotalTradeAmount.ToString());
            message.Append(",");
            message.Append(",");
            message.Append(TotalBlockCommission.ToString());
            message.Append(",");
            message.Append(",");

            if (PlaceOfSafekeepingPlace != null)
            {
                message.Append(PlaceOfSafekeepingPlace);
            }
            message.Append(",");
            message.Append(",");
            message.Append(",");
            message.Append(ContSettCurr);
            message.Append(",");
            message.Append(",");
            message.Append(",");
            // Column 27: A for Allocation, O for every other source type.
            message.Append(SettlementInstructionsSourceIndicator == SettlementInstructionsSourceTypes.Allocation ? "A" : "O");
            message.Append(",");
            message.Append(PartyFundName);
            message.Append(",");
            message.Append(AccountID);
            message.Append(",");
            message.Append(AlertCountryCode);
            message.Append(",");
            message.Append(AlertSecurityType);
            message.Append(",");
            message.Append(AlertClearingMethod);
            message.Append(",");
            message.Append(SettlementInstructionsProcessingNarrative);
            message.Append(",");
            message.Append(AllocationQuantity.ToString());
            message.Append(",");
            message.Append(AllocationNetAmount.ToString());
            message.Append(",");
            message.Append(",");
            message.Append(TotalAllocationCommission.ToString());
            message.Append(",");
            message.Append(AllocationGrossAmount.ToString());
            message.Append(",");
            message.Append(",");
            message.Append(TransactionTaxes.ToString());
            message.Append(",");
            message.Append(LocalTaxes.ToString());
            message.Append(",");
            // Column 42: accrued interest is sent only for non-equity trades. An equity trade
            // leaves the column empty even when AccrInt is non-zero.
            if (SecurityTypeIndicator == TradeType.Equity)
                message.Append("");
            else
                message.Append(AccrInt.ToString());
            message.Append(",");
            message.Append(UserDefinedAdditionalTextForSecurityID);
            message.Append(",");
            message.Append(BrokerOfCredit);
            message.Append(",");
            message.Append(",");
            message.Append(FixAccruedInterestCurrencyCode);
            message.Append(",");
            message.Append(",");
            // Column 48 carries the maturity date as yyyy-MM-dd, for non-equity trades only.
            if (SecurityTypeIndicator != TradeType.Equity)
            {
                if (MaturityDate != null)
                    message.Append(MaturityDate.ToString("yyyy-MM-dd"));
            }
            message.Append(",");
            message.Append(",");
            // Together with the comma before it, this leaves columns 49 to 67 empty and puts the
            // lot size in column 68.
            for (int i = 0; i < 18; i++) message.Append(",");
            message.Append(LotSize == TradeType.Equity ? "1" : "100");
            message.Append(",");
            // Column 69: NEWM for New and REPC for other values. A Cancel message has already
            // returned through the short layout before reaching this point.
            message.Append(FunctionOfMessage == FunctionOfMessage.New ? "NEWM" : FunctionOfMessage == FunctionOfMessage.Cancel ? "CAND" : "REPC");
            message.Append(",");
            message.Append(Version == null ? "" : Version.ToString());
            message.Append(",");
            // Column 71 is empty on this path, because Cancel messages returned earlier.
            message.Append(FunctionOfMessage == FunctionOfMessage.Cancel ? "CAND" : "");
            message.Append(",");
            // Columns 72 to 85 are left empty.
            for (int i = 0; i < 14; i++) message.Append(",");


            // Columns 86 and 87 hold the charge type and its amount, and both are written only
            // when ChargeTaxType2 is set. CreateMessage always sets it to LADT, so the GST charge
            // passed there appears here.
            message.Append(string.IsNullOrEmpty(ChargeTaxType2) ? "" : ChargeTaxType2);
            message.Append(",");
            message.Append(string.IsNullOrEmpty(ChargeTaxType2) ? "" : ChargeTaxAmount2.ToString());
            message.Append(",");

            // Columns 88 to 94 are left empty, which puts the security type code in column 95.
            for (int i = 0; i < 7; i++) message.Append(",");

            message.Append(SecurityTypeIndicator == TradeType.Equity ? "EQT" : "DBT");

            message.Append(",");

            return message.ToString();
        }

        /// <summary>
        /// Fills the record in one call, fixing BatchNum to 1 and ChargeTaxType2 to LADT. It does
        /// not touch L2MatchingProfileName, CompanyId, LotSize, CancellationIndicator, ContSettCurr
        /// or the other optional fields, so those keep whatever they held before. This matters when
        /// one instance is reused for several trades.
        /// </summary>
        public void CreateMessage(string masterReference, string clientAllocationReference, double quantityOfBlock, string executingBroker,
            string clientBIC, DateTime tradeDateTime, BuySell buySellIndicator, double dealPrice, string securityIdentifier, string securityDescription, DateTime settlementDate, string tradeCurrencyCode, double totalTradeAmount,
            double totalBlockCommission, SettlementInstructionsSourceTypes settlementInstructionsSourceIndicator, string partyFundName, string accountNumber,
            string alertCountryCode, string alertSecurityType, string alertClearingMethod, double allocationQuantity, DateTime maturityDate,
            double allocationNetAmount, double totalAllocationCommission, double allocationGrossAmount, double transactionTaxes, double localTaxes,
            double accrInt, string securityIdCode, FunctionOfMessage functionOfMessage, double version, double GSTCharges, TradeType securityTypeIndicator)
        {
            BatchNum = 1;
            MasterReference = masterReference;
            ClientAllocationReference = clientAllocationReference;
            QuantityOfTheBlockTrade = quantityOfBlock;
            ExecutingBroker = executingBroker;
            ClientBIC = clientBIC;
            TradeDateAndTime = tradeDateTime;
            BuySellIndicator = buySellIndicator;
            DealPrice = dealPrice;
            SecurityIdentifier = securityIdentifier;
            SecurityDescription = securityDescription;
            SettlementDate = settlementDate;
            TradeCurrencyCode = tradeCurrencyCode;
            TotalTradeAmount = totalTradeAmount;
            TotalBlockCommission = totalBlockCommission;
            SettlementInstructionsSourceIndicator = settlementInstructionsSourceIndicator;
            PartyFundName = partyFundName;
            // The accountNumber argument is stored as AccountID, which is column 29.
            AccountID = accountNumber;
            AlertCountryCode = alertCountryCode;
            AlertSecurityType = alertSecurityType;
            AlertClearingMethod = alertClearingMethod;
            AllocationQuantity = allocationQuantity;
            AllocationNetAmount = allocationNetAmount;
            AllocationGrossAmount = allocationGrossAmount;
            TotalAllocationCommission = totalAllocationCommission;
            TransactionTaxes = transactionTaxes;
            LocalTaxes = localTaxes;
            AccrInt = accrInt;
            // securityIdCode goes to UserDefinedAdditionalTextForSecurityID in column 43, not to
            // SecurityIdentifier.
            UserDefinedAdditionalTextForSecurityID = securityIdCode;
            FunctionOfMessage = functionOfMessage;
            Version = version;
            ChargeTaxType2 = "LADT";
            ChargeTaxAmount2 = GSTCharges;
            SecurityTypeIndicator = securityTypeIndicator;
            MaturityDate = maturityDate;
        }

        /// <summary>
        /// Returns true if any running process name contains the given text as a case-sensitive
        /// substring, so "note" also matches a process named "notepad2". An empty name matches the
        /// first process found.
        /// </summary>
        public bool IsProcessOpen(string name)
        {
            //here we're going to get a list of all running processes on the computer
            foreach (var clsProcess in System.Diagnostics.Process.GetProcesses())
            {
                //now we're going to see if any of the running processes match the currently running process.
                if (clsProcess.ProcessName.Contains(name))
                {
                    //if the process is found to be running then we return a true
                    return true;
                }
            }
            //otherwise we return a false
            return false;
        }

    }

    /// <summary>
    /// Handles the file side: writing built records out and reading back the two kinds of reply
    /// files from a folder.
    /// </summary>
    public class OmgeoFile
    {
        /// <summary>
        /// Each string becomes one line, and any existing file at path is overwritten. The method
        /// returns true whenever it returns at all, since an I/O failure surfaces as an exception
        /// instead.
        /// </summary>
        public bool CreateFile(IEnumerable<string> omgeoObjects, string path)
        {
            File.WriteAllLines(path, omgeoObjects);
            return true;
        }

        public string createFilename(string BIC, string username)
        {
            // Uses the local time to the millisecond. For example, BIC "BANKXX" and user "u1" give
            // Trade_BANKXX_u1_ followed by a 17-digit timestamp and .txt. Two calls within the
            // same millisecond produce the same name.
            return "Trade_" + BIC + "_" + username + "_" + DateTime.Now.ToString("yyyyMMddHHmmssfff") + ".txt";
        }
        /// <summary>
        /// Parses every file directly inside location as response records, keyed by file name, and
        /// moves each file into a history subfolder right after parsing it. Subfolders, including
        /// history, are not searched, so moved files are not read again. If any file fails to read
        /// or parse, the exception propagates, the results built so far are lost, and files already
        /// moved stay in history.
        /// </summary>
        public Dictionary<string, List<OmgeoResponse>> ReadResponseFiles(string location)
        {
            try
            {
                var files = Directory.EnumerateFiles(location);
                Dictionary<string, List<OmgeoResponse>> output = new Dictionary<string, List<OmgeoResponse>>();

                foreach (var file in files)
                {
                    var resp = File.ReadAllLines(file);
                    List<OmgeoResponse> omgeoResponses = new List<OmgeoResponse>();
                    foreach (var record in resp)
                    {
                        OmgeoResponse response = new OmgeoResponse();
                        // Each match is either a double-quoted run, which may contain commas, or a
                        // run of non-comma characters, and the quotes are then removed. Empty
                        // columns produce no match, so only non-empty values are numbered. For
                        // example, a,"b,c",d yields a, b,c and d.
                        var splitValue = Regex.Matches(record, @"[\""].+?[\""]|[^,]+").Cast<Match>()
                                       .Select(m => m.Value.Replace("\"", "")).ToList();
                        // count is the 1-based position of the value on the line. Values past the
                        // eleventh are ignored.
                        int count = 1;

                        foreach (var value in splitValue)
                        {
                            switch (count)
                            {
                                // Only the exact text V counts as valid; any other first value
                                // marks the record invalid.
                                case 1: response.TypeIndicator = value == "V" ? ValidInvalidResponse.Valid : ValidInvalidResponse.Invalid; break;
                                case 2: response.FileNumber = value; break;
                                case 3: response.MasterReference = value; break;
                                case 4: response.ClientAllocationReference = value; break;
                                // A value that still contains a comma came from a quoted column.
                                // It is stored as empty, both here and for the later text fields.
                                case 5: response.VersionNumber = value.Contains(",") ? "" : value; break;
                                case 6:
                                    // The first 14 characters are read as yyyyMMddHHmmss in the
                                    // invariant culture, and anything after them is ignored. A
                                    // non-blank value that is shorter than 14 characters or does
                                    // not fit that pattern throws and aborts the whole read.
                                    if (value.Trim().Length > 0 && !value.Contains(","))
                                        response.DateTimeOfSentMessage = DateTime.ParseExact(value.Substring(0, 14), "yyyyMMddHHmmss", System.Globalization.CultureInfo.InvariantCulture);
                                    break;
                                case 7: response.ErrorId = value.Contains(",") ? "" : value; break;
                                case 8: response.ErrorKey = value.Contains(",") ? "" : value; break;
                                case 9: response.ErrorText = value.Contains(",") ? "" : value; break;
                                case 10: response.ErrorParameterType = value.Contains(",") ? "" : value; break;
                                case 11: response.ErrorParameterValue = value.Contains(",") ? "" : value; break;
                            }

                            count++;
                        }



                        omgeoResponses.Add(response);

                    }
                    // Keys are bare file names, which are unique within the one folder being read.
                    output.Add(Path.GetFileName(file), omgeoResponses);

                    //create history folder
                    var filedirectory = Path.GetDirectoryName(file);
                    // The history folder sits inside the folder being read. An older file of the
                    // same name there is deleted first, because File.Move does not overwrite an
                    // existing target.
                    var historydirectory = filedirectory + "\\history";

                    if (!Directory.Exists(historydirectory))
                    {
                        Directory.CreateDirectory(historydirectory);
                    }

                    if (File.Exists(historydirectory + "\\" + Path.GetFileName(file)))
                    {
                        File.Delete(historydirectory + "\\" + Path.GetFileName(file));
                    }
                    File.Move(file, historydirectory + "\\" + Path.GetFileName(file));
                 }
                return output;
            }
            catch (Exception ex)
            {

                throw ex;
            }
        }

        /// <summary>
        /// Reads inbound status files the same way: each file is parsed into a list keyed by file
        /// name and then moved into history. Only columns 1 to 4 and 95 are used. There is no catch
        /// block, so errors propagate unchanged.
        /// </summary>
        public Dictionary<string, List<OmgeoInboundStatus>> ReadInboundStatusMessages(string location)
        {
            var files = Directory.EnumerateFiles(location);
            Dictionary<string, List<OmgeoInboundStatus>> output = new Dictionary<string, List<OmgeoInboundStatus>>();

            foreach (var file in files)
            {
                var resp = File.ReadAllLines(file);
                List<OmgeoInboundStatus> omgeoResponses = new List<OmgeoInboundStatus>();
                foreach (var record in resp)
                {
                    OmgeoInboundStatus response = new OmgeoInboundStatus();
                    // Splits on commas that are followed by an even number of double quotes up to
                    // the end of the line, that is, commas outside quoted text. Unlike the
                    // response reader, this keeps empty columns, so positions stay fixed, and it
                    // leaves the quote characters in the values. For example, a,"b,c",,d gives a,
                    // "b,c", an empty value and d.
                    var splitValue = Regex.Split(record, ",(?=(?:[^\"]*\"[^\"]*\")*[^\"]*$)");
                    int count = 1;

                    foreach (var value in splitValue)
                    {
                        switch (count)
                        {
                            // A batch number that is not a whole number leaves BatchNum at 0.
                            case 1: int batchNumber = 0; int.TryParse(value, out batchNumber); response.BatchNum = batchNumber; break;
                            case 2: response.MasterReference = value; break;
                            case 3: response.ClientAllocationReference = value; break;
                            case 4: response.L2MatchingProfileName = value; break;
                            // Column 95 carries the match status, and M, CAND, CANA and DISQ map
                            // to their statuses. Any other text, or a line with fewer than 95
                            // columns, leaves MatchAgreedStatus at its default.
                            case 95:
                                switch (value)
                                {
                                    case "M": response.MatchAgreedStatus = TradeDetailStatusIndicator.Matched; break;
                                    case "CAND": response.MatchAgreedStatus = TradeDetailStatusIndicator.Canceled; break;
                                    case "CANA": response.MatchAgreedStatus = TradeDetailStatusIndicator.CancelAgreed; break;
                                    case "DISQ": response.MatchAgreedStatus = TradeDetailStatusIndicator.Disqualified; break;
                                }
                                break;
                        }

                        count++;
                    }
                    omgeoResponses.Add(response);
                }

                // As in ReadResponseFiles, the file is then moved into a history subfolder of its
                // own folder, replacing any earlier file of that name.
                output.Add(Path.GetFileName(file), omgeoResponses);

                //create history folder
                var filedirectory = Path.GetDirectoryName(file);
                var historydirectory = filedirectory + "\\history";

                if (!Directory.Exists(historydirectory))
                {
                    Directory.CreateDirectory(historydirectory);
                }

                if (File.Exists(historydirectory + "\\" + Path.GetFileName(file)))
                {
                    File.Delete(historydirectory + "\\" + Path.GetFileName(file));
                }
                File.Move(file, historydirectory + "\\" + Path.GetFileName(file));
            }
            return output;
        }

   }
   
    #endregion

}
