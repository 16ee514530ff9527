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
        O
    }
}
