using System.Windows.Forms;

namespace marketwatcheryahoo
{
    /// <summary>
    /// Shows a web page: a company's detail page or the support address.
    /// </summary>
    public class Form2 : Form
    {
        internal WebBrowser WebBrowser2 = new WebBrowser { Dock = DockStyle.Fill };

        public Form2()
        {
            Controls.Add(WebBrowser2);
            ClientSize = new System.Drawing.Size(800, 600);
        }
    }
}
