/*
 * Commission sharing kinds numbered 0 to 2 in declared order, each with a Display description.
 */
using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    public enum CommissionSharingTypes
    {
        [Display(Description = "Hard")]
        Hard,
        [Display(Description = "Soft")]
        Soft,
        [Display(Description = "Directed")]
        Directed
    }
}
