using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    /// <summary>
    /// Descriptions hold the codes A and B, not the member names.
    /// </summary>
    public enum TradeType
    {
        [Display(Description = "A")]
        Equity,
        [Display(Description = "B")]
        FixedIncome,
        /// <summary>
        /// Second name the service uses.
        /// </summary>
        FIXED_INCOME = FixedIncome
    }
}
