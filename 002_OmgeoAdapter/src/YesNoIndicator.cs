/*
 * Yes or No flag; its default value, 0, is Yes.
 */
using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    public enum YesNoIndicator
    {
        [Display(Description = "Yes")]
        Yes,
        [Display(Description = "No")]
        No
    }
}
