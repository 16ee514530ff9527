/*
 * Holds one row of per-country alert settings: a country, its code, five independent flags, and an
 * alert method with its description.
 */
namespace OmgeoAdapter
{
    public class AlertMethodByCountry
    {
        public string Country { get; set; }
        public string Code { get; set; }
        public bool EQU { get; set; }
        public bool CorpFI { get; set; }
        public bool GovtFI { get; set; }
        public bool MM { get; set; }
        public bool Unsp { get; set; }
        public string AlertMethod { get; set; }
        public string Description { get; set; }
    }
}
