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
        Matched,
        /// <summary>
        /// Second names the service uses; it writes them back as M, CANA, CAND and DISQ, the codes
        /// the inbound parser reads into the first names.
        /// </summary>
        Match = Matched,
        CancellationAgreed = CancelAgreed,
        CancellationDisagreed = Canceled,
        Unmatch = Disqualified
    }
}
