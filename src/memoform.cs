using System.Windows.Forms;

namespace marketwatcheryahoo
{
    /// <summary>
    /// A window for the user's notes.
    /// </summary>
    public class memoform : Form
    {
        public memoform()
        {
            Text = "メモ";
            Controls.Add(new TextBox { Multiline = true, ScrollBars = ScrollBars.Vertical, Dock = DockStyle.Fill });
        }
    }
}
