namespace marketwatcheryahoo
{
    using System;
    using System.Data;
    using System.Diagnostics;
    using System.Net;
    using System.Text;
    using System.Windows.Forms;

    public partial class Form1 : Form
    {
        /// <summary>
        /// Every per-stock array is sized 101 so that all of them can be indexed by the same
        /// stock slot; a slot index valid for one array is valid for all.
        /// </summary>
        public Form1()
        {
            this.Load += new System.EventHandler(this.Form1_Load);
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form1_FormClosing);
            codes = new string[101];
            bars = new byte[101];
            percents = new int[101];
            stopflag = new bool[101];
            // The second dimension has length 1, so each stock keeps exactly one previous price,
            // at index 0.
            preprices = new decimal[101, 1];
            prices = new decimal[101];
            URL = "http://stocks.finance.yahoo.co.jp/stocks/detail/?code=";
            // The fetched page is decoded as UTF-8, so the page must be served in that encoding
            // for its text to read correctly.
            yahooencoder = Encoding.GetEncoding("UTF-8");
            prevminute = new string[101];
            startflags = new bool[101];
            soundflag = new bool[101];
            WebClt = new WebClient();
            urlwordsds = new DataSet("urlwordsds");
            wb = WebBrowser0;
            RandomTimer = new Random();
            sw = new Stopwatch();
            urlwords = new FileTransfer1.FileTransfer();
            updatelog = new FileTransfer1.FileTransfer();
            updateclick = new FileTransfer1.FileTransfer();
            // [DesignerGenerated()] に要求された呼び出しです。
            InitializeComponent();
        }

        // Form がコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // The designer container is disposed only on explicit disposal, not from the
                // finalizer.
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }
    }
}
