// Bond arithmetic for the Excel stand-in: PRICE and YIELD as Excel documents them (price per 100 of face
// from settlement, maturity, coupon rate, yield, redemption, coupons a year and day-count basis 0-4).
// YIELD is also made known to NPOI's formula evaluator, which lacks it, for Application.Evaluate.
using System;
using NPOI.SS.Formula;
using NPOI.SS.Formula.Eval;
using NPOI.SS.Formula.Functions;

namespace Microsoft.Office.Interop.Excel
{
    internal static class BondMath
    {
        internal static void Register()
        {
            try { WorkbookEvaluator.RegisterFunction("YIELD", new YieldFunction()); }
            catch (ArgumentException) { }
        }

        public static double Price(DateTime settlement, DateTime maturity, double rate, double yld, double redemption, int frequency, int basis)
        {
            Check(settlement, maturity, rate, redemption, frequency, basis);
            if (yld < 0) throw new ArgumentException("The yield is negative.");
            double a, e, dsc;
            int n = Period(settlement, maturity, frequency, basis, out a, out e, out dsc);
            double coupon = 100 * rate / frequency, step = 1 + yld / frequency;
            if (n == 1) return (redemption + coupon) / (1 + dsc / e * yld / frequency) - coupon * a / e;
            double price = redemption / Math.Pow(step, n - 1 + dsc / e);
            for (int k = 1; k <= n; k++) price += coupon / Math.Pow(step, k - 1 + dsc / e);
            return price - coupon * a / e;
        }

        // One coupon left: Excel's closed form. Otherwise the yield whose PRICE is the price, by Newton's method.
        public static double Yield(DateTime settlement, DateTime maturity, double rate, double price, double redemption, int frequency, int basis)
        {
            Check(settlement, maturity, rate, redemption, frequency, basis);
            if (price <= 0) throw new ArgumentException("The price is not positive.");
            double a, e, dsc;
            int n = Period(settlement, maturity, frequency, basis, out a, out e, out dsc);
            if (n == 1)
            {
                double paid = price / 100 + a / e * rate / frequency;
                return (redemption / 100 + rate / frequency - paid) / paid * frequency * e / dsc;
            }
            double y = rate > 0 ? rate : 0.05;
            for (int i = 0; i < 100; i++)
            {
                double f = Price(settlement, maturity, rate, y, redemption, frequency, basis) - price;
                double slope = (Price(settlement, maturity, rate, y + 1e-7, redemption, frequency, basis) - price - f) / 1e-7;
                double next = y - f / slope;
                if (Math.Abs(next - y) < 1e-12) return next;
                y = next;
            }
            throw new ArgumentException("The yield does not converge.");
        }

        private static void Check(DateTime settlement, DateTime maturity, double rate, double redemption, int frequency, int basis)
        {
            if (settlement >= maturity) throw new ArgumentException("Settlement is not before maturity.");
            if (rate < 0 || redemption <= 0) throw new ArgumentException("The rate or redemption is out of range.");
            if (frequency != 1 && frequency != 2 && frequency != 4) throw new ArgumentException("Frequency must be 1, 2 or 4.");
            if (basis < 0 || basis > 4) throw new ArgumentException("Basis must be 0 to 4.");
        }

        // The coupon period holding settlement: days from its start (a), its length (e), days to the next coupon
        // (dsc); returns the number of coupons still to come. Coupon dates step back from maturity.
        private static int Period(DateTime settlement, DateTime maturity, int frequency, int basis, out double a, out double e, out double dsc)
        {
            int months = 12 / frequency, n = 1;
            while (CouponDate(maturity, n * months) > settlement) n++;
            DateTime previous = CouponDate(maturity, n * months), next = CouponDate(maturity, (n - 1) * months);
            switch (basis)
            {
                case 0:
                case 4:
                    e = 360.0 / frequency;
                    a = Days360(previous, settlement, basis == 4);
                    dsc = e - a;
                    break;
                case 1:
                    e = (next - previous).TotalDays;
                    a = (settlement - previous).TotalDays;
                    dsc = (next - settlement).TotalDays;
                    break;
                default:
                    e = (basis == 2 ? 360.0 : 365.0) / frequency;
                    a = (settlement - previous).TotalDays;
                    dsc = (next - settlement).TotalDays;
                    break;
            }
            return n;
        }

        // Keeps month ends: a maturity on the last day of a month puts every coupon on a month's last day.
        private static DateTime CouponDate(DateTime maturity, int monthsBack)
        {
            DateTime date = maturity.AddMonths(-monthsBack);
            bool monthEnd = maturity.Day == DateTime.DaysInMonth(maturity.Year, maturity.Month);
            return monthEnd ? new DateTime(date.Year, date.Month, DateTime.DaysInMonth(date.Year, date.Month)) : date;
        }

        // 30/360: US (NASD) rules, or European with 31st taken as the 30th on both ends.
        private static double Days360(DateTime start, DateTime end, bool european)
        {
            int d1 = start.Day, d2 = end.Day;
            if (european)
            {
                if (d1 == 31) d1 = 30;
                if (d2 == 31) d2 = 30;
            }
            else
            {
                bool lastOfFeb1 = start.Month == 2 && d1 == DateTime.DaysInMonth(start.Year, 2);
                bool lastOfFeb2 = end.Month == 2 && d2 == DateTime.DaysInMonth(end.Year, 2);
                if (lastOfFeb1 && lastOfFeb2) d2 = 30;
                if (lastOfFeb1) d1 = 30;
                if (d2 == 31 && d1 >= 30) d2 = 30;
                if (d1 == 31) d1 = 30;
            }
            return (end.Year - start.Year) * 360 + (end.Month - start.Month) * 30 + (d2 - d1);
        }

        // YIELD(settlement, maturity, rate, pr, redemption, frequency[, basis]); dates as serial numbers or text.
        private sealed class YieldFunction : FreeRefFunction
        {
            public ValueEval Evaluate(ValueEval[] args, OperationEvaluationContext ec)
            {
                if (args.Length < 6 || args.Length > 7) return ErrorEval.VALUE_INVALID;
                try
                {
                    Func<int, ValueEval> arg = i => OperandResolver.GetSingleValue(args[i], ec.RowIndex, ec.ColumnIndex);
                    Func<int, DateTime> date = i =>
                    {
                        ValueEval v = arg(i);
                        return v is StringEval ? DateTime.Parse(((StringEval)v).StringValue) : NPOI.SS.UserModel.DateUtil.GetJavaDate(OperandResolver.CoerceValueToDouble(v));
                    };
                    Func<int, double> number = i => OperandResolver.CoerceValueToDouble(arg(i));
                    return new NumberEval(Yield(date(0), date(1), number(2), number(3), number(4), (int)number(5), args.Length == 7 ? (int)number(6) : 0));
                }
                catch (EvaluationException ex) { return ex.GetErrorEval(); }
                catch (ArgumentException) { return ErrorEval.NUM_ERROR; }
                catch (FormatException) { return ErrorEval.VALUE_INVALID; }
            }
        }
    }
}
