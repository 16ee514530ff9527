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
        Cancel,
        /// <summary>
        /// Second names: BuildMessage tests New, the service uses the codes the message carries.
        /// They follow the first names, which stay the names sent over the wire.
        /// </summary>
        New = NewMessage,
        NEWM = NewMessage,
        REPC = Amended,
        CAND = Cancel
    }
}
