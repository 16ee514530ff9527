using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    /// <summary>
    /// Descriptions hold one-letter status codes that differ from member names, e.g. Canceled is X.
    /// </summary>
    public enum TradeDetailStatusIndicator
    {
        [Display(Description = "C")]
        CancelAgreed,
        [Display(Description = "X")]
        Canceled,
        [Display(Description = "D")]
        Disqualified,
        [Display(Description = "M")]
        Matched
    }
}
