using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    /// <summary>
    /// The descriptions are single letters matching the member names.
    /// </summary>
    public enum SettlementInstructionsSourceTypes
    {
        [Display(Description = "A")]
        A,
        [Display(Description = "O")]
        O,
        /// <summary>
        /// Second names: BuildMessage writes A for Allocation and O for anything else, so the
        /// service's Physical is O.
        /// </summary>
        Allocation = A,
        Physical = O
    }
}
