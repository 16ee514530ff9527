namespace OmgeoAdapter
{
    /// <summary>
    /// The GLOBAL settings the service reads for Omgeo: the folder under which the outbound and
    /// inbound files lie, the company BIC and user that name the outbound file, and the PRILEDOR
    /// process that must be running.
    /// </summary>
    public class OmgeoSettings
    {
        public bool OmgeoEnabled { get; set; }
        public string OmgeoProcessName { get; set; }
        public int Interval { get; set; }
        public string OmgeoPath { get; set; }
        public string BIC { get; set; }
        public string OmgeoUserID { get; set; }
    }
}
