/*
 * Exercises the Omgeo trade adapter under xUnit. One fixed trade from Trade feeds the
 * message-building and validator tests. Folder writes CSV lines into a fresh folder under a
 * per-instance temporary root, and the response and inbound-status readers consume it; they are
 * expected to key their results by file name and to leave the folder empty afterwards. Dispose
 * removes the whole root after each test. The last tests check file naming against the clock and
 * the alert-code tables for one country.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Runtime.Serialization;
using Xunit;

namespace OmgeoAdapter.Tests
{
    public class OmgeoTests : IDisposable
    {
        /// <summary>
        /// xUnit builds a new class instance for each test, so each test gets its own GUID-named
        /// root and tests do not share files.
        /// </summary>
        readonly string root = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));

        public void Dispose()
        {
            // The history folder is named with a backslash, so off Windows it lies beside the read folder.
            if (Directory.Exists(root)) Directory.Delete(root, true);
        }

        /// <summary>
        /// Builds the baseline trade from initializer values plus the positional CreateMessage
        /// arguments; the column test reads them back, e.g. CompanyId CO and reference MR1 join
        /// into column 1 as COMR1.
        /// </summary>
        static Omgeo Trade()
        {
            var t = new Omgeo { CompanyId = "CO", L2MatchingProfileName = "PROF", LotSize = TradeType.FixedIncome, NumberOfDaysAccrued = 1000,
                TradeTransactionConditionIndicator = "TTC", PlaceOfSafekeepingPlace = "SAFE", ContSettCurr = "USD",
                SettlementInstructionsProcessingNarrative = "NARR", BrokerOfCredit = "BOC", FixAccruedInterestCurrencyCode = "SGD" };
            // Arguments bind by position, so swapping two values of the same type still compiles
            // but moves them into other columns.
            t.CreateMessage("MR1", "AL1", 500, "BRK", "CLBIC", new DateTime(2024, 3, 4, 15, 30, 0), BuySell.Sell, 99, "ISIN1", "Desc",
                new DateTime(2024, 3, 6), "MYR", 49500, 10, SettlementInstructionsSourceTypes.Allocation, "Fund", "ACC1", "MY", "COB", "BNM",
                200, new DateTime(2030, 1, 2), 19800, 4, 19796, 2, 3, 7, "ISIN", FunctionOfMessage.REPC, 2, 5, TradeType.FIXED_INCOME);
            return t;
        }

        /// <summary>
        /// Creates root/in if needed, writes one file there with each line newline-terminated, and
        /// returns the folder for a reader to scan.
        /// </summary>
        string Folder(string file, params string[] lines)
        {
            var dir = Path.Combine(root, "in");
            Directory.CreateDirectory(dir);
            File.WriteAllLines(Path.Combine(dir, file), lines);
            return dir;
        }

        [Fact]
        public void BuildMessage_WritesEachFieldInItsColumn()
        {
            // Expected values by zero-based column; any index not listed must be empty, so a newly
            // filled column must be added here. Dates lose their time: the 15:30 trade date
            // becomes 2024-03-04 in column 7.
            var want = new Dictionary<int, string> { {0, "1"}, {1, "COMR1"}, {2, "AL1"}, {3, "PROF"}, {4, "500"}, {5, "BRK"}, {6, "CLBIC"},
                {7, "2024-03-04"}, {9, "S"}, {10, "99"}, {11, "ISIN1"}, {12, "Desc"}, {13, "2024-03-06"}, {14, "MYR"}, {15, "TTC"},
                {16, "49500"}, {18, "10"}, {20, "SAFE"}, {23, "USD"}, {26, "A"}, {27, "Fund"}, {28, "ACC1"}, {29, "MY"}, {30, "COB"},
                {31, "BNM"}, {32, "NARR"}, {33, "200"}, {34, "19800"}, {36, "4"}, {37, "19796"}, {39, "2"}, {40, "3"}, {41, "7"},
                {42, "ISIN"}, {43, "BOC"}, {45, "SGD"}, {47, "2030-01-02"}, {67, "100"}, {68, "REPC"}, {69, "2"}, {85, "LADT"},
                {86, "5"}, {94, "DBT"} };
            var f = Trade().BuildMessage().Split(',');

            // 96 fields means 95 commas, counted even when the trailing columns are empty.
            Assert.Equal(96, f.Length);
            for (int i = 0; i < f.Length; i++) Assert.Equal(want.TryGetValue(i, out var v) ? v : "", f[i]);
        }

        [Fact]
        public void BuildMessage_EquityLeavesBondColumnsEmptyAndCancellationIsShort()
        {
            var t = Trade();
            // The chained assignment sets both properties to Equity; the row then leaves bond
            // columns 41 and 47 empty, shows O for Physical in column 26 and EQT in column 94.
            t.SecurityTypeIndicator = t.LotSize = TradeType.Equity;
            t.FunctionOfMessage = FunctionOfMessage.NEWM;
            t.SettlementInstructionsSourceIndicator = SettlementInstructionsSourceTypes.Physical;
            t.ChargeTaxType2 = null;
            var f = t.BuildMessage().Split(',');
            Assert.Equal(new[] { "O", "", "", "1", "NEWM", "", "", "", "EQT" }, new[] { 26, 41, 47, 67, 68, 70, 85, 86, 94 }.Select(i => f[i]));

            t.FunctionOfMessage = FunctionOfMessage.CAND;
            // A CAND row keeps only columns 0, 1, 5 and 6, blanking AL1, PROF and 500: the six
            // commas in the prefix plus 64 more put CAND at index 70, giving 71 fields instead of
            // 96.
            Assert.Equal("1,COMR1,,,,BRK,CLBIC" + new string(',', 64) + "CAND", t.BuildMessage());
            t.FunctionOfMessage = FunctionOfMessage.REPC;
            t.CancellationIndicator = true;
            // With CancellationIndicator set, the same short row ends with an empty index 70, so
            // REPC is not written.
            Assert.Equal("1,COMR1,,,,BRK,CLBIC" + new string(',', 64), t.BuildMessage());
        }

        [Fact]
        public void Validator_PassesAGoodTradeAndNamesEachFaultOfABadOne()
        {
            // Passing true lets Activator use a non-public parameterless constructor;
            // ErrorMessages is assigned before Validate is called.
            var v = (OmgeoValidator<Omgeo>)Activator.CreateInstance(typeof(OmgeoValidator<Omgeo>), true);
            v.ErrorMessages = new List<OmgeoValidationMessages>();
            Assert.True(v.Validate(Trade()));
            Assert.Empty(v.ErrorMessages);

            var bad = Trade();
            bad.MasterReference = "";
            bad.AccountID = "1ACC";
            bad.TradeCurrencyCode = "MYRS";
            bad.NumberOfDaysAccrued = 0;
            Assert.False(v.Validate(bad));
            // Sorted so the check does not depend on the order the validator reports faults; 0
            // days accrued is out of range while the baseline's 1000 passes.
            Assert.Equal(new[] { "AccountID:Only Alphanumeric characters are accepted", "MasterReference:This field cannot be empty",
                "NumberOfDaysAccrued:Out of range", "TradeCurrencyCode:Too many characters" },
                v.ErrorMessages.Select(m => m.FieldName + ":" + m.ErrorText).OrderBy(s => s));
        }

        [Fact]
        public void ReadResponseFiles_ParsesEachColumnAndMovesTheFileAway()
        {
            // Columns are type, file number, master reference, allocation reference, version, a
            // yyyyMMddHHmmssfff timestamp, error id, key, text, parameter type and parameter
            // value.
            var dir = Folder("resp.txt", "V,F1,MR1,AL1,2,20240105103000123,E1,K1,Text one,PT,PV");
            var r = new OmgeoFile().ReadResponseFiles(dir)["resp.txt"].Single();

            Assert.Equal(ValidInvalidResponse.Valid, r.TypeIndicator);
            Assert.Equal(new[] { "F1", "MR1", "AL1", "2", "E1", "K1", "Text one", "PT", "PV" }, new[] { r.FileNumber, r.MasterReference,
                r.ClientAllocationReference, r.VersionNumber, r.ErrorId, r.ErrorKey, r.ErrorText, r.ErrorParameterType, r.ErrorParameterValue });
            // The expected time has no milliseconds, so the 123 in the stamp is not kept.
            Assert.Equal(new DateTime(2024, 1, 5, 10, 30, 0), r.DateTimeOfSentMessage);
            Assert.Empty(Directory.EnumerateFiles(dir));
        }

        [Fact]
        public void ReadResponseFiles_InvalidTypeBlankDateAndQuotedCommas()
        {
            // The quoted 3,4 and the quoted error text both come back empty, and a blank date
            // leaves DateTimeOfSentMessage at its default.
            var dir = Folder("resp.txt", "I,F2,MR2,AL2,\"3,4\", ,E2,K2,\"bad, text\",PT,PV");
            var r = new OmgeoFile().ReadResponseFiles(dir)["resp.txt"].Single();

            Assert.Equal(ValidInvalidResponse.Invalid, r.TypeIndicator);
            Assert.Equal(default(DateTime), r.DateTimeOfSentMessage);
            Assert.Equal(new[] { "", "E2", "" }, new[] { r.VersionNumber, r.ErrorId, r.ErrorText });
        }

        [Fact]
        public void ReadInboundStatusMessages_ReadsColumn95AndCrossesTheWire()
        {
            var codes = new[] { "M", "CAND", "DISQ", "CANA", "ZZZZ" };
            // Each status line has four leading fields, 91 commas and the status code as its last
            // field; the final line x,MR2,AL2 has no code at all.
            var dir = Folder("in.txt", codes.Select(c => "7,MR1,\"AL,1\",PROF" + new string(',', 91) + c).Concat(new[] { "x,MR2,AL2" }).ToArray());
            var l = new OmgeoFile().ReadInboundStatusMessages(dir)["in.txt"];

            // M maps to Match, CAND to CancellationDisagreed, DISQ to Unmatch and CANA to
            // CancellationAgreed; the unknown ZZZZ and the short line both fall to CancelAgreed.
            Assert.Equal(new[] { TradeDetailStatusIndicator.Match, TradeDetailStatusIndicator.CancellationDisagreed, TradeDetailStatusIndicator.Unmatch,
                TradeDetailStatusIndicator.CancellationAgreed, TradeDetailStatusIndicator.CancelAgreed, TradeDetailStatusIndicator.CancelAgreed },
                l.Select(s => s.MatchAgreedStatus).ToArray());
            // The quoted allocation reference keeps its quotes and comma, and the non-numeric
            // batch x reads as 0.
            Assert.Equal(new object[] { 7, "MR1", "\"AL,1\"", "PROF", 0, "AL2" }, new object[] { l[0].BatchNum, l[0].MasterReference,
                l[0].ClientAllocationReference, l[0].L2MatchingProfileName, l[5].BatchNum, l[5].ClientAllocationReference });
            Assert.Empty(Directory.EnumerateFiles(dir));

            // Round-trips the list through DataContractSerializer to check that status and
            // allocation reference come back unchanged.
            var dcs = new DataContractSerializer(typeof(List<OmgeoInboundStatus>));
            var ms = new MemoryStream();
            dcs.WriteObject(ms, l);
            ms.Position = 0;
            Assert.Equal(l.Select(s => s.MatchAgreedStatus + s.ClientAllocationReference),
                ((List<OmgeoInboundStatus>)dcs.ReadObject(ms)).Select(s => s.MatchAgreedStatus + s.ClientAllocationReference));
        }

        [Fact]
        public void CreateFilename_NamesBicUserAndTheMillisecond()
        {
            var name = new OmgeoFile().createFilename("CLBIC", "user1");

            // The prefix Trade_CLBIC_user1_ is 18 characters, so the 17-digit stamp starts at
            // index 18.
            Assert.Matches(@"^Trade_CLBIC_user1_\d{17}\.txt$", name);
            var stamp = DateTime.ParseExact(name.Substring(18, 17), "yyyyMMddHHmmssfff", CultureInfo.InvariantCulture);
            // Comparing with DateTime.Now expects a local-time stamp taken within a minute of the
            // test.
            Assert.InRange((DateTime.Now - stamp).TotalSeconds, 0, 60);
        }

        [Fact]
        public void AlertCodes_GiveTheCountryCodeAndTheMethodPerAssetClass()
        {
            var codes = new OmgeoAlertCodes();
            var methods = codes.ExtractAlertMethodByCountry().Where(a => a.Code == "MY").ToList();

            // ISO code MY maps to alert code MYS; the first MY method flagged for equities is
            // SCANS and the first for corporate fixed income is BNM.
            Assert.Equal("MYS", codes.ExtractCoutryCodes().Single(c => c.ISOCode == "MY").AlertCode);
            Assert.Equal("SCANS", methods.First(a => a.EQU).AlertMethod);
            Assert.Equal("BNM", methods.First(a => a.CorpFI).AlertMethod);
        }
    }
}
