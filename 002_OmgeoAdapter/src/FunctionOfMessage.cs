using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    /// <summary>
    /// NewMessage is zero, so an unset field reads as a new message.
    /// </summary>
    public enum FunctionOfMessage
    {
        [Display(Description = "New Message")]
        NewMessage,
        [Display(Description = "Amended")]
        Amended,
        [Display(Description = "Cancel")]
        Cancel
    }
}
