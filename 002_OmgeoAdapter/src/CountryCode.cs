/*
 * Pairs a country name with its alert code and ISO code, all strings.
 */
namespace OmgeoAdapter
{
    public class CountryCode
    {
        public string CountryName { get; set; }
        public string AlertCode { get; set; }
        public string ISOCode { get; set; }
    }
}
