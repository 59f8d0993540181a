using System.Reflection;
using System.Windows.Forms;

namespace marketwatcheryahoo
{
    /// <summary>
    /// Shows the program's title, version and copyright, as its assembly states them.
    /// </summary>
    public class AboutBox1 : Form
    {
        public AboutBox1()
        {
            Assembly assembly = Assembly.GetExecutingAssembly();
            Text = assembly.GetCustomAttribute<AssemblyTitleAttribute>()?.Title;
            Controls.Add(new Label
            {
                Dock = DockStyle.Fill,
                Text = Text + "\r\nバージョン " + assembly.GetName().Version + "\r\n" + assembly.GetCustomAttribute<AssemblyCopyrightAttribute>()?.Copyright,
            });
        }
    }
}
