namespace marketwatcheryahoo;

[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
public partial class Form1 : global::System.Windows.Forms.Form
{
    internal virtual global::System.Windows.Forms.Label Label37 { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripComboBox percentoryenmenu { get; set; }
    internal virtual global::System.Windows.Forms.Label Label56 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label57 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label58 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label59 { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripMenuItem alarmsoundsettingmenu { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripComboBox alarmsoundmenu { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripMenuItem selectpercentageoryenmenu { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripComboBox roundmenu { get; set; }
    internal virtual global::System.Windows.Forms.Label Label35 { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripMenuItem percentagesettingmenu { get; set; }
    internal virtual global::System.Windows.Forms.Label Label38 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label39 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label40 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label41 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label42 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label43 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label44 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label45 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label46 { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripComboBox alarmonoff { get; set; }
    internal virtual global::System.Windows.Forms.Label Label47 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label48 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label49 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label50 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label51 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label52 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label53 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label33 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label32 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label31 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label30 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label29 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label28 { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripSeparator ToolStripSeparator2 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label27 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label26 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label25 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label24 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label23 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label22 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label21 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label20 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label19 { get; set; }
    private global::System.Windows.Forms.ToolStripLabel _versionmenu;

    internal virtual global::System.Windows.Forms.ToolStripLabel versionmenu
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get => _versionmenu;
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            global::System.EventHandler value2 = versionmenu_Click;
            if (_versionmenu is not null)
            {
                _versionmenu.Click -= value2;
            }

            _versionmenu = value;
            if (_versionmenu is not null)
            {
                _versionmenu.Click += value2;
            }
        }
    }

    internal virtual global::System.Windows.Forms.Label Label18 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label17 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label16 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label15 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label14 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label13 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label12 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label11 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label10 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label9 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label8 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label6 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label5 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label4 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label3 { get; set; }
    internal virtual global::System.Windows.Forms.Label Label2 { get; set; }
    internal virtual global::System.Windows.Forms.StatusStrip StatusStrip1 { get; set; }
    private global::System.Windows.Forms.ToolStripStatusLabel _timelbl;

    internal virtual global::System.Windows.Forms.ToolStripStatusLabel timelbl
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get => _timelbl;
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            global::System.EventHandler value2 = timelblrefresh;
            if (_timelbl is not null)
            {
                _timelbl.TextChanged -= value2;
            }

            _timelbl = value;
            if (_timelbl is not null)
            {
                _timelbl.TextChanged += value2;
            }
        }
    }

    private global::System.Windows.Forms.ToolStripStatusLabel _status;

    internal virtual global::System.Windows.Forms.ToolStripStatusLabel status
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get => _status;
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            global::System.EventHandler value2 = statusrefresh;
            if (_status is not null)
            {
                _status.TextChanged -= value2;
            }

            _status = value;
            if (_status is not null)
            {
                _status.TextChanged += value2;
            }
        }
    }

    private global::System.Windows.Forms.Button _startbtn;

    internal virtual global::System.Windows.Forms.Button startbtn
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get => _startbtn;
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            global::System.EventHandler value2 = startbtn_Click;
            if (_startbtn is not null)
            {
                _startbtn.Click -= value2;
            }

            _startbtn = value;
            if (_startbtn is not null)
            {
                _startbtn.Click += value2;
            }
        }
    }

    internal virtual global::System.Windows.Forms.TextBox percent50 { get; set; }
    internal virtual global::System.Windows.Forms.Button Button50 { get; set; }
    internal virtual global::System.Windows.Forms.ToolStripSeparator ToolStripSeparator4 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox preprice50 { get; set; }
    internal virtual global::System.Windows.Forms.NumericUpDown percentage50 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox code45 { get; set; }
    internal virtual global::System.Windows.Forms.NumericUpDown bar44 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox price44 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox code44 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox percent43 { get; set; }
    internal virtual global::System.Windows.Forms.Button Button43 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox preprice43 { get; set; }
    internal virtual global::System.Windows.Forms.NumericUpDown percentage43 { get; set; }
    internal virtual global::System.Windows.Forms.NumericUpDown bar43 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox price43 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox code43 { get; set; }
    internal virtual global::System.Windows.Forms.TextBox percent42 { get; set; }
}
