// Stand-in for Jalmetix.Client.IMAP (an IMAP mail client library that can't be had): the server's
// answer to a command, and the command response that Html2Text's ImapSearchResponse derives from.
using System;
using System.Linq;

namespace Jalmetix.Client.IMAP
{
    public class ImapResponse
    {
        public ImapResponse(string text) { Text = text ?? ""; }
        public string Text { get; private set; }
    }

    public class ImapCommandResponse
    {
        readonly ImapResponse response;
        readonly string command;

        public ImapCommandResponse(ImapResponse response, string command)
        {
            this.response = response;
            this.command = command;
        }

        // The content of the untagged "* COMMAND ..." line the server answered the command with.
        protected string cts()
        {
            string prefix = "* " + command + " ";
            string line = response.Text.Split(new[] { "\r\n", "\n" }, StringSplitOptions.None)
                .FirstOrDefault(l => l.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) || l.Equals(prefix.TrimEnd(), StringComparison.OrdinalIgnoreCase));
            return line == null ? null : line.Length > prefix.Length ? line.Substring(prefix.Length) : "";
        }
    }
}
