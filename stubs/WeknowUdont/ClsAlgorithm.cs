// Stand-in for the WeknowUdont checksum library (WeknowUdont.ClsAlgorithm.CompileBCC): a block-check
// character over the thirteen values a row passes, so a changed field gives a changed BCC column.
using System;
using System.Globalization;
using System.Text;

namespace WeknowUdont
{
    public static class ClsAlgorithm
    {
        // Each value is taken in its invariant text form (Nothing as empty), the values are joined by '|',
        // and the BCC is the XOR of all their UTF-8 bytes, given as two hex digits.
        public static string CompileBCC(object v1, object v2, object v3, object v4, object v5, object v6, object v7,
                                        object v8, object v9, object v10, object v11, object v12, object v13)
        {
            object[] values = { v1, v2, v3, v4, v5, v6, v7, v8, v9, v10, v11, v12, v13 };
            string text = string.Join("|", Array.ConvertAll(values, v => Convert.ToString(v, CultureInfo.InvariantCulture)));
            byte bcc = 0;
            foreach (byte b in Encoding.UTF8.GetBytes(text)) bcc ^= b;
            return bcc.ToString("X2", CultureInfo.InvariantCulture);
        }
    }
}
