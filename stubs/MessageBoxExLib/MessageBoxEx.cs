// Stand-in for Utils.MessageBoxExLib, the outside WinForms message-box library that FendarenMsg builds
// its messages with. It holds the text, caption, icon and buttons set on it and shows them in a plain
// System.Windows.Forms message box; Show gives back the text of the pressed button.
using System.Collections.Generic;
using System.Windows.Forms;

namespace Utils.MessageBoxExLib
{
    // Same values as System.Windows.Forms.MessageBoxIcon, so one converts straight to the other.
    public enum MessageBoxExIcon
    {
        None = 0,
        Hand = 16,
        Stop = 16,
        Information = 64
    }

    public class MessageBoxEx
    {
        private MessageBoxButtons _buttons = MessageBoxButtons.OK;

        public string Text { get; set; }
        public string Caption { get; set; }
        public MessageBoxExIcon Icon { get; set; }

        public void AddButtons(MessageBoxButtons buttons)
        {
            _buttons = buttons;
        }

        // The pressed button's text: "Ok", "Cancel", "Abort", "Retry", "Ignore", "Yes" or "No".
        public string Show()
        {
            DialogResult result = MessageBox.Show(Text, Caption, _buttons, (MessageBoxIcon)Icon);
            return result == DialogResult.OK ? "Ok" : result.ToString();
        }
    }

    public static class MessageBoxExManager
    {
        private static readonly Dictionary<string, MessageBoxEx> _named = new Dictionary<string, MessageBoxEx>();

        // A named box is kept and handed back again for the same name; an unnamed one is always new.
        public static MessageBoxEx CreateMessageBox(string name)
        {
            if (name == null) return new MessageBoxEx();
            lock (_named)
            {
                MessageBoxEx box;
                if (!_named.TryGetValue(name, out box)) _named[name] = box = new MessageBoxEx();
                return box;
            }
        }
    }
}
