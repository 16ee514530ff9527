/*
 * Party capacity values numbered 0 to 5 in declared order, each with a Display description.
 */
using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    public enum PartyCapacity
    {
        [Display(Description = "Agency")]
        Agency,
        [Display(Description = "Principle")]
        Principle,
        /// <summary>
        /// A description can differ from its member name: AgencyCross reads as Agency Cross.
        /// </summary>
        [Display(Description = "Agency Cross")]
        AgencyCross,
        [Display(Description = "Crossing as Agent")]
        CrossingAsAgent,
        [Display(Description = "Crossing as Principle")]
        CrossingAsPrinciple,
        [Display(Description = "Else")]
        Else
    }
}
