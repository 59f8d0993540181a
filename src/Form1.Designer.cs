using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace marketwatcheryahoo
{
    public partial class Form1 : Form
    {
        internal virtual TextBox preprice79 { [DebuggerNonUserCode()] get => _preprice79; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice79 = value; }
        internal virtual NumericUpDown percentage79 { [DebuggerNonUserCode()] get => _percentage79; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage79 = value; }
        internal virtual NumericUpDown bar79 { [DebuggerNonUserCode()] get => _bar79; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar79 = value; }
        internal virtual TextBox price79 { [DebuggerNonUserCode()] get => _price79; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price79 = value; }
        internal virtual TextBox code79 { [DebuggerNonUserCode()] get => _code79; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code79 = value; }
        internal virtual TextBox percent78 { [DebuggerNonUserCode()] get => _percent78; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent78 = value; }
        internal virtual Button Button96 { [DebuggerNonUserCode()] get => _Button96; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button96 = value; }
        internal virtual TextBox preprice78 { [DebuggerNonUserCode()] get => _preprice78; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice78 = value; }
        internal virtual NumericUpDown percentage78 { [DebuggerNonUserCode()] get => _percentage78; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage78 = value; }
        internal virtual NumericUpDown bar78 { [DebuggerNonUserCode()] get => _bar78; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar78 = value; }
        internal virtual TextBox price78 { [DebuggerNonUserCode()] get => _price78; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price78 = value; }
        internal virtual TextBox code78 { [DebuggerNonUserCode()] get => _code78; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code78 = value; }
        internal virtual TextBox percent77 { [DebuggerNonUserCode()] get => _percent77; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent77 = value; }
        internal virtual Button Button97 { [DebuggerNonUserCode()] get => _Button97; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button97 = value; }
        internal virtual TextBox preprice77 { [DebuggerNonUserCode()] get => _preprice77; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice77 = value; }
        internal virtual NumericUpDown percentage77 { [DebuggerNonUserCode()] get => _percentage77; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage77 = value; }
        internal virtual NumericUpDown bar77 { [DebuggerNonUserCode()] get => _bar77; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar77 = value; }
        internal virtual TextBox price77 { [DebuggerNonUserCode()] get => _price77; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price77 = value; }
        internal virtual TextBox code77 { [DebuggerNonUserCode()] get => _code77; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code77 = value; }
        internal virtual TextBox percent76 { [DebuggerNonUserCode()] get => _percent76; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent76 = value; }
        internal virtual Button Button98 { [DebuggerNonUserCode()] get => _Button98; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button98 = value; }
        internal virtual TextBox preprice76 { [DebuggerNonUserCode()] get => _preprice76; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice76 = value; }
        internal virtual NumericUpDown percentage76 { [DebuggerNonUserCode()] get => _percentage76; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage76 = value; }
        internal virtual NumericUpDown bar76 { [DebuggerNonUserCode()] get => _bar76; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar76 = value; }
        internal virtual TextBox price76 { [DebuggerNonUserCode()] get => _price76; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price76 = value; }
        internal virtual TextBox code76 { [DebuggerNonUserCode()] get => _code76; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code76 = value; }
        internal virtual TextBox percent91 { [DebuggerNonUserCode()] get => _percent91; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent91 = value; }
        internal virtual Button Button99 { [DebuggerNonUserCode()] get => _Button99; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button99 = value; }
        internal virtual TextBox preprice91 { [DebuggerNonUserCode()] get => _preprice91; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice91 = value; }
        internal virtual NumericUpDown percentage91 { [DebuggerNonUserCode()] get => _percentage91; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage91 = value; }
        internal virtual NumericUpDown bar91 { [DebuggerNonUserCode()] get => _bar91; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar91 = value; }
        internal virtual TextBox price91 { [DebuggerNonUserCode()] get => _price91; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price91 = value; }
        internal virtual TextBox code91 { [DebuggerNonUserCode()] get => _code91; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code91 = value; }
        internal virtual TextBox percent81 { [DebuggerNonUserCode()] get => _percent81; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent81 = value; }
        internal virtual Button Button100 { [DebuggerNonUserCode()] get => _Button100; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button100 = value; }
        internal virtual TextBox preprice81 { [DebuggerNonUserCode()] get => _preprice81; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice81 = value; }
        internal virtual NumericUpDown percentage81 { [DebuggerNonUserCode()] get => _percentage81; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage81 = value; }
        internal virtual NumericUpDown bar81 { [DebuggerNonUserCode()] get => _bar81; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar81 = value; }
        internal virtual TextBox price81 { [DebuggerNonUserCode()] get => _price81; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price81 = value; }
        internal virtual TextBox code81 { [DebuggerNonUserCode()] get => _code81; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code81 = value; }

        internal virtual Label Label66 { [DebuggerNonUserCode()] get => _Label66; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Label66 = value; }
        internal virtual Label Label67 { [DebuggerNonUserCode()] get => _Label67; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Label67 = value; }
        internal virtual Label Label69 { [DebuggerNonUserCode()] get => _Label69; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Label69 = value; }
        internal virtual Label Label70 { [DebuggerNonUserCode()] get => _Label70; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Label70 = value; }
        internal virtual Label Label71 { [DebuggerNonUserCode()] get => _Label71; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Label71 = value; }
        internal virtual NumericUpDown percentage72 { [DebuggerNonUserCode()] get => _percentage72; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage72 = value; }
        internal virtual NumericUpDown bar72 { [DebuggerNonUserCode()] get => _bar72; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar72 = value; }
        internal virtual TextBox price72 { [DebuggerNonUserCode()] get => _price72; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price72 = value; }
        internal virtual TextBox code72 { [DebuggerNonUserCode()] get => _code72; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code72 = value; }
        internal virtual TextBox percent71 { [DebuggerNonUserCode()] get => _percent71; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent71 = value; }
        internal virtual Button Button55 { [DebuggerNonUserCode()] get => _Button55; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button55 = value; }
        internal virtual TextBox preprice71 { [DebuggerNonUserCode()] get => _preprice71; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice71 = value; }
        internal virtual NumericUpDown percentage71 { [DebuggerNonUserCode()] get => _percentage71; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage71 = value; }
        internal virtual NumericUpDown bar71 { [DebuggerNonUserCode()] get => _bar71; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar71 = value; }
        internal virtual TextBox price71 { [DebuggerNonUserCode()] get => _price71; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price71 = value; }
        internal virtual TextBox code71 { [DebuggerNonUserCode()] get => _code71; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code71 = value; }
        internal virtual TextBox percent70 { [DebuggerNonUserCode()] get => _percent70; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent70 = value; }
        internal virtual Button Button56 { [DebuggerNonUserCode()] get => _Button56; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button56 = value; }
        internal virtual TextBox preprice70 { [DebuggerNonUserCode()] get => _preprice70; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice70 = value; }
        internal virtual NumericUpDown percentage70 { [DebuggerNonUserCode()] get => _percentage70; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage70 = value; }
        internal virtual NumericUpDown bar70 { [DebuggerNonUserCode()] get => _bar70; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar70 = value; }
        internal virtual TextBox price70 { [DebuggerNonUserCode()] get => _price70; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price70 = value; }
        internal virtual TextBox code70 { [DebuggerNonUserCode()] get => _code70; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code70 = value; }
        internal virtual TextBox percent69 { [DebuggerNonUserCode()] get => _percent69; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent69 = value; }
        internal virtual Button Button57 { [DebuggerNonUserCode()] get => _Button57; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button57 = value; }
        internal virtual TextBox preprice69 { [DebuggerNonUserCode()] get => _preprice69; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice69 = value; }
        internal virtual NumericUpDown percentage69 { [DebuggerNonUserCode()] get => _percentage69; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage69 = value; }
        internal virtual NumericUpDown bar69 { [DebuggerNonUserCode()] get => _bar69; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar69 = value; }
        internal virtual TextBox price69 { [DebuggerNonUserCode()] get => _price69; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price69 = value; }
        internal virtual TextBox code69 { [DebuggerNonUserCode()] get => _code69; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code69 = value; }
        internal virtual TextBox percent68 { [DebuggerNonUserCode()] get => _percent68; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent68 = value; }
        internal virtual Button Button58 { [DebuggerNonUserCode()] get => _Button58; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button58 = value; }
        internal virtual TextBox preprice68 { [DebuggerNonUserCode()] get => _preprice68; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice68 = value; }
        internal virtual NumericUpDown percentage68 { [DebuggerNonUserCode()] get => _percentage68; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage68 = value; }
        internal virtual NumericUpDown bar68 { [DebuggerNonUserCode()] get => _bar68; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar68 = value; }
        internal virtual TextBox price68 { [DebuggerNonUserCode()] get => _price68; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price68 = value; }
        internal virtual TextBox code68 { [DebuggerNonUserCode()] get => _code68; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code68 = value; }
        internal virtual TextBox percent67 { [DebuggerNonUserCode()] get => _percent67; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent67 = value; }
        internal virtual Button Button59 { [DebuggerNonUserCode()] get => _Button59; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button59 = value; }
        internal virtual TextBox preprice67 { [DebuggerNonUserCode()] get => _preprice67; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _preprice67 = value; }
        internal virtual NumericUpDown percentage67 { [DebuggerNonUserCode()] get => _percentage67; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percentage67 = value; }
        internal virtual NumericUpDown bar67 { [DebuggerNonUserCode()] get => _bar67; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _bar67 = value; }
        internal virtual TextBox price67 { [DebuggerNonUserCode()] get => _price67; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _price67 = value; }
        internal virtual TextBox code67 { [DebuggerNonUserCode()] get => _code67; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _code67 = value; }
        internal virtual TextBox percent65 { [DebuggerNonUserCode()] get => _percent65; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _percent65 = value; }
        internal virtual Button Button60 { [DebuggerNonUserCode()] get => _Button60; [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()] set => _Button60 = value; }

        private System.ComponentModel.IContainer components;

        private Button _Button12, _Button13, _Button14, _Button15, _Button16, _Button17, _Button18, _Button19,
            _Button20, _Button21, _Button22, _Button23, _Button24, _Button25, _Button26, _Button27, _Button28,
            _Button29, _Button30, _Button31, _Button32, _Button33, _Button34, _Button41, _Button51, _Button55,
            _Button56, _Button57, _Button58, _Button59, _Button60, _Button66, _Button67, _Button68, _Button69,
            _Button70, _Button71, _Button72, _Button74, _Button75, _Button83, _Button84, _Button85, _Button86,
            _Button87, _Button88, _Button89, _Button90, _Button91, _Button92, _Button93, _Button94, _Button95,
            _Button96, _Button97, _Button98, _Button99, _Button100;
        private Label _Label34, _Label36, _Label54, _Label55, _Label61, _Label62, _Label64, _Label65, _Label66,
            _Label67, _Label69, _Label70, _Label71;
        private NumericUpDown _bar12, _bar13, _bar14, _bar15, _bar16, _bar17, _bar18, _bar19, _bar20, _bar21, _bar22,
            _bar23, _bar24, _bar25, _bar26, _bar27, _bar28, _bar29, _bar30, _bar31, _bar32, _bar33, _bar34, _bar35,
            _bar41, _bar51, _bar52, _bar53, _bar54, _bar55, _bar56, _bar57, _bar58, _bar59, _bar60, _bar66, _bar67,
            _bar68, _bar69, _bar70, _bar71, _bar72, _bar76, _bar77, _bar78, _bar79, _bar80, _bar81, _bar82, _bar83,
            _bar84, _bar85, _bar86, _bar87, _bar88, _bar89, _bar90, _bar91, _bar92, _bar93, _percentage12,
            _percentage13, _percentage14, _percentage15, _percentage16, _percentage17, _percentage18, _percentage19,
            _percentage20, _percentage21, _percentage22, _percentage23, _percentage24, _percentage25, _percentage26,
            _percentage27, _percentage28, _percentage29, _percentage30, _percentage31, _percentage32, _percentage33,
            _percentage34, _percentage35, _percentage41, _percentage51, _percentage52, _percentage53, _percentage54,
            _percentage55, _percentage56, _percentage57, _percentage58, _percentage59, _percentage66, _percentage67,
            _percentage68, _percentage69, _percentage70, _percentage71, _percentage72, _percentage76, _percentage77,
            _percentage78, _percentage79, _percentage80, _percentage81, _percentage82, _percentage83, _percentage84,
            _percentage85, _percentage86, _percentage87, _percentage88, _percentage89, _percentage90, _percentage91,
            _percentage92, _percentage93;
        private TextBox _code12, _code13, _code14, _code15, _code16, _code17, _code18, _code19, _code20, _code22,
            _code23, _code24, _code25, _code26, _code27, _code28, _code29, _code30, _code31, _code32, _code33,
            _code34, _code35, _code41, _code51, _code52, _code53, _code54, _code55, _code56, _code57, _code58,
            _code59, _code60, _code66, _code67, _code68, _code69, _code70, _code71, _code72, _code76, _code77,
            _code78, _code79, _code80, _code81, _code82, _code83, _code84, _code85, _code86, _code87, _code88,
            _code89, _code90, _code91, _code92, _code93, _percent12, _percent13, _percent14, _percent15, _percent16,
            _percent17, _percent18, _percent19, _percent20, _percent21, _percent22, _percent23, _percent24,
            _percent25, _percent26, _percent27, _percent28, _percent29, _percent30, _percent31, _percent32,
            _percent33, _percent34, _percent41, _percent51, _percent52, _percent53, _percent54, _percent55,
            _percent56, _percent57, _percent58, _percent59, _percent65, _percent66, _percent67, _percent68,
            _percent69, _percent70, _percent71, _percent76, _percent77, _percent78, _percent79, _percent80,
            _percent81, _percent82, _percent83, _percent84, _percent85, _percent86, _percent87, _percent88,
            _percent89, _percent90, _percent91, _percent92, _percent93, _preprice12, _preprice13, _preprice14,
            _preprice15, _preprice16, _preprice17, _preprice18, _preprice19, _preprice20, _preprice21, _preprice22,
            _preprice23, _preprice24, _preprice25, _preprice26, _preprice27, _preprice28, _preprice29, _preprice30,
            _preprice31, _preprice32, _preprice33, _preprice34, _preprice35, _preprice41, _preprice51, _preprice52,
            _preprice53, _preprice54, _preprice55, _preprice56, _preprice57, _preprice58, _preprice59, _preprice66,
            _preprice67, _preprice68, _preprice69, _preprice70, _preprice71, _preprice76, _preprice77, _preprice78,
            _preprice79, _preprice80, _preprice81, _preprice82, _preprice83, _preprice84, _preprice85, _preprice86,
            _preprice87, _preprice88, _preprice89, _preprice90, _preprice91, _preprice92, _preprice93, _price12,
            _price13, _price14, _price15, _price16, _price17, _price18, _price19, _price20, _price21, _price22,
            _price23, _price24, _price25, _price26, _price27, _price28, _price29, _price30, _price31, _price32,
            _price33, _price34, _price35, _price41, _price51, _price52, _price53, _price54, _price55, _price56,
            _price57, _price58, _price59, _price60, _price66, _price67, _price68, _price69, _price70, _price71,
            _price72, _price76, _price77, _price78, _price79, _price80, _price81, _price82, _price83, _price84,
            _price85, _price86, _price87, _price88, _price89, _price90, _price91, _price92, _price93;
        private Timer _Timer2;
        private ToolStripLabel _howtousemenu, _informationmenu, _memomenu;
        private ToolStripSeparator _ToolStripSeparator1, _ToolStripSeparator3, _ToolStripSeparator5;
        private WebBrowser _WebBrowser0;

        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            SuspendLayout();
            ToolTip1 = new ToolTip(components);
            alarmsettingmenu = Submenu("アラーム設定", alarmonoff = Choices("On", "Off"));
            percentagesettingmenu = Submenu("端数処理設定", roundmenu = Choices("四捨五入", "切上げ", "切捨て"));
            selectpercentageoryenmenu = Submenu("%/円設定", percentoryenmenu = Choices("%", "円"));
            alarmsoundsettingmenu = Submenu("アラーム音設定", alarmsoundmenu = Choices("On", "Off"));
            bartypesettingmenu = Submenu("分足前/分足毎設定", bartypemenu = Choices("分足前", "分足毎"));
            settingmenu = new ToolStripDropDownButton("設定");
            settingmenu.DropDownItems.AddRange(new ToolStripItem[] { alarmsettingmenu, percentagesettingmenu, selectpercentageoryenmenu, alarmsoundsettingmenu, bartypesettingmenu });
            howtousemenu = new ToolStripLabel("使い方");
            memomenu = new ToolStripLabel("メモ");
            versionmenu = new ToolStripLabel("バージョン");
            informationmenu = new ToolStripLabel("お問い合わせ");
            ToolStrip1 = new ToolStrip();
            ToolStrip1.Items.AddRange(new ToolStripItem[] { settingmenu, howtousemenu, memomenu, versionmenu, informationmenu });
            status = new ToolStripStatusLabel();
            timelbl = new ToolStripStatusLabel();
            StatusStrip1 = new StatusStrip();
            StatusStrip1.Items.AddRange(new ToolStripItem[] { status, timelbl });
            startbtn = Place(new Button { Text = "スタート" }, "startbtn", 8, 30, 80);
            // Columns: row number, code, bar, percentage, button, price, preprice, percent.
            int[] left = { 8, 40, 110, 160, 230, 290, 370, 450 };
            string[] header = { "No", "コード", "分足", "アラーム", "設定", "株価", "基準株価", "変化" };
            for (int c = 0; c < header.Length; c++)
            {
                Place(new Label { Text = header[c] }, "", left[c], 60, c < left.Length - 1 ? left[c + 1] - left[c] : 60);
            }

            for (int i = 1; i <= 100; i++)
            {
                int y = 60 + 24 * i;
                Place(new Label { Text = i.ToString() }, "", left[0], y + 3, 30);
                Place(new TextBox { ReadOnly = true }, "code" + i, left[1], y, 66);
                Place(new NumericUpDown { Minimum = 1, Maximum = 60, Enabled = false }, "bar" + i, left[2], y, 46);
                Place(new NumericUpDown { Maximum = 100000, Enabled = false }, "percentage" + i, left[3], y, 66);
                Place(new Button { Text = "変更" }, "Button" + i, left[4], y, 56);
                Place(new TextBox { ReadOnly = true }, "price" + i, left[5], y, 76);
                Place(new TextBox { ReadOnly = true }, "preprice" + i, left[6], y, 76);
                Place(new TextBox { ReadOnly = true }, "percent" + i, left[7], y, 56);
            }

            Controls.Add(ToolStrip1);
            Controls.Add(StatusStrip1);
            AutoScroll = true;
            ClientSize = new System.Drawing.Size(540, 600);
            Text = "マーケットウォチャー";
            ResumeLayout(false);
            PerformLayout();
        }

        private static ToolStripComboBox Choices(params object[] items)
        {
            var menu = new ToolStripComboBox { DropDownStyle = ComboBoxStyle.DropDownList };
            menu.Items.AddRange(items);
            menu.SelectedIndex = 0;
            return menu;
        }

        private static ToolStripMenuItem Submenu(string text, ToolStripItem choices)
        {
            var menu = new ToolStripMenuItem(text);
            menu.DropDownItems.Add(choices);
            return menu;
        }

        private T Place<T>(T control, string name, int x, int y, int width) where T : Control
        {
            control.Name = name;
            control.SetBounds(x, y, width, control.Height);
            Controls.Add(control);
            return control;
        }
    }
}
