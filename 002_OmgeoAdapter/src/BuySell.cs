/*
 * Trade direction with Display descriptions; its default value, 0, is Buy.
 */
using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    public enum BuySell
    {
        [Display(Description = "Buy")]
        Buy,
        [Display(Description = "Sell")]
        Sell
    }
}
