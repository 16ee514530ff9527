/*
 * Two-state validation outcome; Valid is 0, so a default value reads as Valid.
 */
using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    public enum ValidInvalidResponse
    {
        [Display(Description = "Valid")]
        Valid,
        [Display(Description = "Invalid")]
        Invalid
    }
}
