/*
 * Loads, edits, validates and saves the settings of the form's 100 watch rows, and starts and
 * stops watching. Each row is a group of controls named with the same number from 1 to 100, found
 * by name through small accessor methods. Form1_Load restores the rows from comma-separated
 * settings and wires the per-row handlers. The start button checks every row, then has
 * initialization copy the controls into shared per-row arrays before readstock runs. Button_Click
 * re-checks and resets a single row, and closing writes the rows back in the format readset
 * parses. Several helpers act on the row held in the shared field index, so that field must be set
 * before they are called.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using marketwatcheryahoo.My;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Net;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace marketwatcheryahoo
{
    public partial class Form1 : global::System.Windows.Forms.Form
    {
        internal virtual Timer Timer2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return this._Timer2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Removing the handler from the old timer before adding it to the new one keeps
                // exactly one Tick subscription on whichever timer is current, however often the
                // property is reassigned.
                System.EventHandler value_Tick = Timer2_Tick;
                if (this._Timer2 != null)
                {
                    this._Timer2.Tick -= value_Tick;
                }

                this._Timer2 = value;
                if (this._Timer2 != null)
                {
                    this._Timer2.Tick += value_Tick;
                }
            }
        }

        internal virtual ToolStripLabel informationmenu
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return this._informationmenu; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap as Timer2: the Click handler follows the stored label, so replacing
                // the label never leaves it attached to the old one.
                System.EventHandler value_Click = informationmenu_Click;
                if (this._informationmenu != null)
                {
                    this._informationmenu.Click -= value_Click;
                }

                this._informationmenu = value;
                if (this._informationmenu != null)
                {
                    this._informationmenu.Click += value_Click;
                }
            }
        }

        internal virtual ToolStripSeparator ToolStripSeparator5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return this._ToolStripSeparator5; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._ToolStripSeparator5 = value;
            }
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            // Settings are read before the handlers are attached, so filling the row controls from
            // saved values raises no row events.
            changecolor();
            readset();
            int i;
            byte i1 = 1;
            do
            {
                // Hooks every row button to the one shared handler, which finds its row from the
                // button's name.
                Button(i1).Click += Button_Click;
                i1 = (byte)(i1 + 1);
            }
            while (i1 <= 100);
            byte i2 = 1;
            do
            {
                code(i2).DoubleClick += code_DoubleClick;
                i2 = (byte)(i2 + 1);
            }
            while (i2 <= 100);
            // Gives each row seven consecutive tab stops in the order button, percentage, bar,
            // code, preprice, price, percent; row n starts at 7(n-1)+1, so row 2 runs from 8 to
            // 14.
            i = 0;
            int i3 = 1;
            do
            {
                Button(i3).TabIndex = i + 1;
                percentage(i3).TabIndex = i + 2;
                bar(i3).TabIndex = i + 3;
                code(i3).TabIndex = i + 4;
                preprice(i3).TabIndex = i + 5;
                price(i3).TabIndex = i + 6;
                percent(i3).TabIndex = i + 7;
                i = i + 7;
                i3 = i3 + 1;
            }
            while (i3 <= 100);
            startwb = false;
            closeflag = false;
        }

        private void changecolor()
        {
            // Only direct children of the form are visited, so text and number boxes inside
            // containers keep their colour.
            foreach (Control tb in Controls)
            {
                if (tb.GetType() == typeof(TextBox) | tb.GetType() == typeof(NumericUpDown))
                {
                    tb.BackColor = Color.White;
                }
            }
        }

        private void readset()
        {
            byte codeTail, barTail, percentTail;
            string codeRaw = MySettingsProperty.Settings.code;
            string barRaw = MySettingsProperty.Settings.bar;
            string percentRaw = MySettingsProperty.Settings.percentage;
            // The three lists are used only when all of them hold text; otherwise every row keeps
            // the values it was given at design time, while the menu settings below are still
            // restored.
            if (!string.IsNullOrEmpty(codeRaw) & !string.IsNullOrEmpty(barRaw) & !string.IsNullOrEmpty(percentRaw))
            {
                byte i1 = 1;
                do
                {
                    {
                        // Rows 1 to 99 each take the text before the first comma and then cut it,
                        // with the comma, from the front; row 100 takes whatever remains. For
                        // "7203,6758,..." row 1 gets "7203" and the rest becomes "6758,...". This
                        // expects the 100 entries and 99 commas that writeset produces.
                        if (i1 >= 1 & i1 < 100)
                        {
                            codeTail = (byte)codeRaw.IndexOf(",");
                            barTail = (byte)barRaw.IndexOf(",");
                            percentTail = (byte)percentRaw.IndexOf(",");
                            code(i1).Text = codeRaw.Substring(0, codeTail);
                            // Conversion.Val reads the leading number of the text and gives 0 when
                            // there is none.
                            bar(i1).Value = (decimal)Conversion.Val(barRaw.Substring(0, barTail));
                            percentage(i1).Value = (decimal)Conversion.Val(percentRaw.Substring(0, percentTail));
                            codeRaw = codeRaw.Remove(0, codeTail + 1);
                            barRaw = barRaw.Remove(0, barTail + 1);
                            percentRaw = percentRaw.Remove(0, percentTail + 1);
                        }
                        else
                        {
                            if (i1 == 100)
                            {
                                code(i1).Text = codeRaw;
                                bar(i1).Value = (decimal)Conversion.Val(barRaw);
                                percentage(i1).Value = (decimal)Conversion.Val(percentRaw);
                            }
                        }
                    }

                    i1 = (byte)(i1 + 1);
                }
                while (i1 <= 100);
            }
            // Each menu is restored only when a value was saved, so an empty setting keeps the
            // menu's current selection.
            if (!string.IsNullOrEmpty(MySettingsProperty.Settings.round))
                roundmenu.SelectedItem = MySettingsProperty.Settings.round;
            if (!string.IsNullOrEmpty(MySettingsProperty.Settings.alarm))
                alarmonoff.SelectedItem = MySettingsProperty.Settings.alarm;
            if (!string.IsNullOrEmpty(MySettingsProperty.Settings.peroryen))
                percentoryenmenu.Text = MySettingsProperty.Settings.peroryen;
            if (!string.IsNullOrEmpty(MySettingsProperty.Settings.alarmsound))
                alarmsoundmenu.Text = MySettingsProperty.Settings.alarmsound;
            if (!string.IsNullOrEmpty(MySettingsProperty.Settings.bartype))
                bartypemenu.Text = MySettingsProperty.Settings.bartype;
        }

        private Button Button(int index)
        {
            // Looks the control up by name among the form's direct children; with no match the
            // indexer returns null. The other row accessors below work the same way with their own
            // name prefix.
            return (Button)Controls["Button" + index];
        }

        private TextBox code(int index)
        {
            return (TextBox)Controls["code" + index];
        }

        private NumericUpDown bar(int index)
        {
            return (NumericUpDown)Controls["bar" + index];
        }

        private TextBox preprice(int index)
        {
            return (TextBox)Controls["preprice" + index];
        }

        private NumericUpDown percentage(int index)
        {
            return (NumericUpDown)Controls["percentage" + index];
        }

        private TextBox price(int index)
        {
            return (TextBox)Controls["price" + index];
        }

        private TextBox percent(int index)
        {
            return (TextBox)Controls["percent" + index];
        }

        private void Button_Click(object sender, EventArgs e)
        {
try {
            string buttonName = ((Button)sender).Name;
            string substring = "Button";
            // The row number is the digits after the "Button" prefix, so "Button37" gives 37. It
            // is stored in the shared index field, which enablebtn, disablebtn and codecheck2
            // read.
            index = (byte)Conversions.ToInteger(buttonName.Substring(substring.Length, buttonName.Length - substring.Length));
            // The caption is the row's state: 変更 means the row is locked and in use, 設定 means it
            // is open for editing.
            if (Operators.CompareString(Button(index).Text, "変更", false) == 0)
            {
                Button(index).Text = "設定";
                enablebtn();
                // Opening a row sets its stop flag and returns at once, so the row's shared arrays
                // and displays keep their values until it is confirmed again.
                stopflag[index] = true;
                return;
            }

            if (Operators.CompareString(Button(index).Text, "設定", false) == 0)
            {
                if (bartype)
                {
                    // In 分足前 mode the row's 61 history slots, 0 to 60, are cleared. This relies on
                    // preprices having the 61-column shape that initialization creates for this
                    // mode.
                    bars[index] = Convert.ToByte(bar(index).Value);
                    {
                        byte i = 0;
                        do
                        {
                            preprices[index, i] = 0;
                            i = (byte)(i + 1);
                        }
                        while (i <= 60);
                    }
                    startflags[index] = false;
                }
                else
                {
                    if (!bartype)
                    {
                        // In 分足毎 mode the bar must be one of these divisors of 60, compared as
                        // text; a value such as 7 is refused and leaves the row open.
                        var array = new string[] { "1", "2", "3", "4", "5", "6", "10", "12", "15", "20", "30", "60" };
                        int num = Array.IndexOf(array, bar(index).Value.ToString());
                        if (num == -1)
                        {
                            MessageBox.Show("現在「分足前/分足毎設定」では「分足毎」が選択されています。" + "\r\n\r\n分足毎の設定は60分を割切れる値を設定して下さい。" + "\r\n\r\n1分足、2分足、3分足、4分足、5分足、6分足、10分足、20分足、30分足、60分足のいずれかになります。");
                            return;
                        }

                        bars[index] = Convert.ToByte(bar(index).Value);
                        // This mode keeps a single history slot per row, matching the one-column
                        // array made in initialization.
                        preprices[index, 0] = 0;
                    }
                }

                // The code is checked online before the row is locked. codecheck2 has no handler
                // of its own, so a failed request ends up in this method's catch.
                codecheck2();
                if (!codecheckflag2)
                {
                    return;
                }

                Button(index).Text = "変更";
                disablebtn();
                stopflag[index] = false;
            }

            // The reset below runs after a row is confirmed, and also for any caption other than
            // the two above. It clears the row's displays and shared state so that watching
            // restarts from nothing for that row.
            codes[index] = code(index).Text.Trim();
            percents[index] = Convert.ToInt32(percentage(index).Value);
            percent(index).Text = null;
            percent(index).BackColor = Color.White;
            percent(index).Refresh();
            preprice(index).Text = null;
            preprice(index).Refresh();
            price(index).Text = null;
            price(index).Refresh();
            prices[index] = 0;
            prevminute[index] = "";
            soundflag[index] = false;
}
catch (Exception ex) {
            // Any failure in this handler shows the message and then asks the form to close, which
            // passes through Form1_FormClosing.
            MessageBox.Show("次のメッセージを管理者に伝達下さい。\r\n\r\n「Button_Click()にてエラーが発生」\r\n\r\nOKボタンを押下すると当アプリケーションは終了します。" + "\r\n\r\n管理者が修正するまでは、「変更」「設定」ボタンは「スタート」前に使用して下さい。" + "\r\n\r\nもし「スタート」前でもこのエラーが発生している場合は" + "\r\n\r\n「変更」「設定」ボタンは使用出来ません。", "エラー");
            Close();
 }
        }
        //ダブルクリックしたコードから会社情報を表示する
        private void code_DoubleClick(object sender, EventArgs e)
        {
try {
            string textBoxName = ((TextBox)sender).Name;
            string substring = "code";
            index = (byte)Conversions.ToInteger(textBoxName.Substring(substring.Length, textBoxName.Length - substring.Length));
            // The page address goes into the shared companyurl field even when watching is
            // stopped; the second form is shown only while startflag is set.
            companyurl = code(index).Text;
            companyurl = "http://stocks.finance.yahoo.co.jp/stocks/detail/?code=" + companyurl + ".T";
            if (!startflag)
            {
                return;
            }

            MyProject.Forms.Form2.Show();
            MyProject.Forms.Form2.Activate();
            // Any failure while building the address or opening the page is ignored, and the
            // double-click then does nothing.
            MyProject.Forms.Form2.WebBrowser2.Navigate(companyurl);
}
catch (Exception ex) {
}
        }

        private void startbtn_Click(object sender, EventArgs e)
        {
            byte i, i1, i2, i3;
            // The button caption selects the action: スタート starts watching and 停止 stops it.
            if (Operators.CompareString(startbtn.Text, "スタート", false) == 0)
            {
                // Controls are locked before the checks run; each failing check unlocks them again
                // before returning, so the form never stays disabled.
                startbtn.Enabled = false;
                disablemenu();
                disablechange();
                i = 1;
                do
                {
                    // Start is refused while any row is still open for editing, and the message
                    // gives the first such row number.
                    if (Operators.CompareString(Button(i).Text, "設定", false) == 0)
                    {
                        MessageBox.Show(i + "番目の設定が終了していません。" + "\r\n" + "設定を終了させてからスタートして下さい。");
                        startbtn.Enabled = true;
                        enablemenu();
                        enablechange();
                        return;
                    }

                    i = (byte)(i + 1);
                }
                while (i <= 100);
                codeexistcheck();
                if (!codeexistflag)
                {
                    MessageBox.Show("コードが一つも入力されていません。" + "\r\n" + "\r\n" + "コードを入力してからスタートして下さい。");
                    startbtn.Enabled = true;
                    enablemenu();
                    enablechange();
                    return;
                }

                peroryencheck();
                if (!peroryencheckflag)
                {
                    startbtn.Enabled = true;
                    enablemenu();
                    enablechange();
                    return;
                }

                // The online code check runs last because it makes one request for each non-blank
                // row.
                codecheck();
                if (!codecheckflag)
                {
                    startbtn.Enabled = true;
                    enablemenu();
                    enablechange();
                    return;
                }

                {
                    byte i4 = 1;
                    do
                    {
                        // Clearing every row's stop flag resumes all rows, including those stopped
                        // earlier through their row button.
                        stopflag[i4] = false;
                        i4 = (byte)(i4 + 1);
                    }
                    while (i4 <= 100);
                }
                // initialization must run before readstock, because it fills the per-row arrays
                // and mode flags that the watch uses.
                initialization();
                startbtn.Text = "停止";
                status.Text = "スタートしました。";
                startflag = true;
                startbtn.Enabled = true;
                // Row buttons are unlocked again so that rows can be opened and re-confirmed one
                // at a time while watching.
                enablechange();
                readstock();
                // readtime is called only if startflag has been cleared by the time readstock
                // returns.
                if (!startflag)
                    readtime();
            }
            else
            {
                if (Operators.CompareString(startbtn.Text, "停止", false) == 0)
                {
                    startbtn.Enabled = false;
                    i1 = 1;
                    do
                    {
                        // Stopping is also refused while a row is open, so every row is locked
                        // whenever the menus are unlocked.
                        if (Operators.CompareString(Button(i1).Text, "設定", false) == 0)
                        {
                            MessageBox.Show(i1 + "番目の設定が終了していません。" + "\r\n" + "設定を終了させてから停止して下さい。");
                            startbtn.Enabled = true;
                            return;
                        }

                        i1 = (byte)(i1 + 1);
                    }
                    while (i1 <= 100);
                    startflag = false;
                    {
                        i2 = 1;
                        do
                        {
                            // Every row is marked stopped together with the global flag, which
                            // matches how start clears them all.
                            stopflag[i2] = true;
                            i2 = (byte)(i2 + 1);
                        }
                        while (i2 <= 100);
                    }
                    enablemenu();
                    enablechange();
                    startbtn.Text = "スタート";
                    startbtn.Enabled = true;
                }
            }
        }

        private void disablechange()
        {
            {
                byte i = 1;
                do
                {
                    Button(i).Enabled = false;
                    i = (byte)(i + 1);
                }
                while (i <= 100);
            }
        }

        private void enablechange()
        {
            {
                byte i = 1;
                do
                {
                    Button(i).Enabled = true;
                    i = (byte)(i + 1);
                }
                while (i <= 100);
            }
        }

        private void enablebtn()
        {
            // Acts on the row in the shared index field, so index must already be set, as
            // Button_Click does before calling this or disablebtn.
            code(index).ReadOnly = false;
            bar(index).Enabled = true;
            percentage(index).Enabled = true;
        }

        private void disablebtn()
        {
            code(index).ReadOnly = true;
            bar(index).Enabled = false;
            percentage(index).Enabled = false;
        }

        private void enablemenu()
        {
            alarmonoff.Enabled = true;
            roundmenu.Enabled = true;
            percentoryenmenu.Enabled = true;
            alarmsoundmenu.Enabled = true;
            bartypemenu.Enabled = true;
        }

        private void disablemenu()
        {
            alarmonoff.Enabled = false;
            roundmenu.Enabled = false;
            percentoryenmenu.Enabled = false;
            alarmsoundmenu.Enabled = false;
            bartypemenu.Enabled = false;
        }

        private void initialization()
        {
            byte i, i1;
            // Each menu maps to a flag by its exact item text; a selection matching none of them
            // leaves the flag unchanged. round becomes 0, 1 or 2 for the three rounding items.
            if (Operators.ConditionalCompareObjectEqual(alarmonoff.SelectedItem, "On", false))
                alarm = true;
            else
            {
                if (Operators.ConditionalCompareObjectEqual(alarmonoff.SelectedItem, "Off", false))
                    alarm = false;
            }

            if (Operators.ConditionalCompareObjectEqual(roundmenu.SelectedItem, "四捨五入", false))
                round = 0;
            else
            {
                if (Operators.ConditionalCompareObjectEqual(roundmenu.SelectedItem, "切上げ", false))
                    round = 1;
                else
                {
                    if (Operators.ConditionalCompareObjectEqual(roundmenu.SelectedItem, "切捨て", false))
                        round = 2;
                }
            }

            if (Operators.ConditionalCompareObjectEqual(percentoryenmenu.SelectedItem, "%", false))
                peroryen = true;
            else
            {
                if (Operators.ConditionalCompareObjectEqual(percentoryenmenu.SelectedItem, "円", false))
                    peroryen = false;
            }

            if (Operators.ConditionalCompareObjectEqual(alarmsoundmenu.SelectedItem, "On", false))
                sound = true;
            else
            {
                if (Operators.ConditionalCompareObjectEqual(alarmsoundmenu.SelectedItem, "Off", false))
                    sound = false;
            }

            // preprices is rebuilt for the mode: 101 by 61 in 分足前 mode and 101 by 1 in 分足毎 mode.
            // Row 0 is never used because rows are numbered from 1.
            if (Operators.ConditionalCompareObjectEqual(bartypemenu.SelectedItem, "分足前", false))
            {
                bartype = true;
                preprices = new decimal[(100 + 1), (60 + 1)];
            }
            else
            {
                if (Operators.ConditionalCompareObjectEqual(bartypemenu.SelectedItem, "分足毎", false))
                {
                    bartype = false;
                    preprices = new decimal[(100 + 1), (0 + 1)];
                }
            }

            {
                i1 = 1;
                do
                {
                    // Copies each row's controls into the shared arrays and clears its displays,
                    // which is the same per-row reset that Button_Click does for one row.
                    codes[i1] = code(i1).Text.Trim();
                    bars[i1] = Convert.ToByte(bar(i1).Value);
                    percents[i1] = Convert.ToInt32(percentage(i1).Value);
                    if (bartype)
                    {
                        {
                            i = 0;
                            do
                            {
                                preprices[i1, i] = 0;
                                i = (byte)(i + 1);
                            }
                            while (i <= 60);
                        }
                        startflags[i1] = false;
                    }
                    else
                    {
                        if (!bartype)
                            preprices[i1, 0] = 0;
                    }

                    percent(i1).Text = null;
                    percent(i1).BackColor = Color.White;
                    percent(i1).Refresh();
                    preprice(i1).Text = null;
                    preprice(i1).Refresh();
                    price(i1).Text = null;
                    price(i1).Refresh();
                    prices[i1] = 0;
                    prevminute[i1] = "";
                    soundflag[i1] = false;
                    i1 = (byte)(i1 + 1);
                }
                while (i1 <= 100);
            }

            minute = null;
            errorflag = false;
            // The version is read from the running executable's file, and logupdated is taken from
            // the saved settings.
            ver = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location);
            logupdated = MySettingsProperty.Settings.logupdated;
        }

        private void peroryencheck()
        {
            peroryencheckflag = false;
            // In % mode a threshold of 100 or more is refused, so 100 on row 3 stops the start
            // with a message naming row 3; in 円 mode nothing is checked and the flag is set.
            if (Operators.ConditionalCompareObjectEqual(percentoryenmenu.SelectedItem, "%", false))
            {
                int i = 1;
                do
                {
                    if (percentage(i).Value >= 100)
                    {
                        MessageBox.Show(i + "番目の設定が100以上となっています。" + "\r\n" + "\r\n" + "%が選択されているので100以上の値は設定出来ません。" + "\r\n" + "\r\n" + "設定を修正してからスタートして下さい。");
                        return;
                    }

                    i = i + 1;
                }
                while (!(i > 100));
            }

            peroryencheckflag = true;
        }

        private void codeexistcheck()
        {
            // The flag becomes true if any row has a non-blank code; blank rows are ignored and
            // every row is scanned.
            codeexistflag = false;
            byte i = 1;
            do
            {
                if (Operators.CompareString(code(i).Text.Trim(), "", false) != 0)
                    codeexistflag = true;
                i = (byte)(i + 1);
            }
            while (i <= 100);
        }

        private void codecheck()
        {
            // The flag is set only after every non-blank row passes. The first unknown code or
            // failed request returns with it still false.
            codecheckflag = false;
            try
            {
                byte i = 1;
                do
                {
                    if (Operators.CompareString(code(i).Text.Trim(), "", false) != 0)
                    {
                        codecheckrequest = (HttpWebRequest)WebRequest.Create("http://stocks.finance.yahoo.co.jp/stocks/detail/?code=" + code(i).Text.Trim() + ".T");
                        codecheckresponse = codecheckrequest.GetResponse();
                        codecheckresponsestream = codecheckresponse.GetResponseStream();
                        codecheckresponsestreamreader = new StreamReader(codecheckresponsestream, yahooencoder);
                        codecheckhtml = codecheckresponsestreamreader.ReadToEnd();
                        codecheckresponsestreamreader.Close();
                        codecheckresponsestream.Close();
                        // A page containing the not-found phrase means the code is unknown, and
                        // the check stops at that row.
                        if (codecheckhtml.Contains("一致する銘柄は見つかりませんでした"))
                        {
                            MessageBox.Show(i + "番目の証券コードは存在しません。" + "\r\n" + "\r\n" + "確認し修正してからスタートして下さい。");
                            return;
                        }

                        // 23 is the length of the opening tag being searched for, so the tooltip
                        // gets exactly the text between that tag and the following </h1>.
                        headpos = 23 + codecheckhtml.IndexOf("<th class=\"symbol\"><h1>");
                        tailpos = codecheckhtml.IndexOf("</h1>", headpos);
                        ToolTip1.SetToolTip(code(i), codecheckhtml.Substring(headpos, tailpos - headpos));
                    }

                    i = (byte)(i + 1);
                }
                while (i <= 100);
            }
            catch (Exception ex)
            {
                // A request or read that fails ends the checks as a code not found does, with its
                // response released.
                if (ex is WebException && ((WebException)ex).Response != null)
                    ((WebException)ex).Response.Close();
                // The response is also closed here in case the failure came after the request
                // succeeded.
                if (codecheckresponse != null)
                    codecheckresponse.Close();
                MessageBox.Show("ネットワークが不安定か、Yahooファイナンスのデータ提供が停止している事が考えられます。" + "\r\n\r\n" + "しばらく経ってから再開して下さい。", "エラー");
                return;
            }
            codecheckflag = true;
        }

        /// <summary>
        /// A single-row version of codecheck for the row in index. As there, the not-found text is
        /// tested before the tooltip is extracted. A blank code passes without any request.
        /// </summary>
        private void codecheck2()
        {
            codecheckflag2 = false;
            if (Operators.CompareString(code(index).Text.Trim(), "", false) != 0)
            {
                codecheckrequest = (HttpWebRequest)WebRequest.Create("http://stocks.finance.yahoo.co.jp/stocks/detail/?code=" + code(index).Text.Trim() + ".T");
                codecheckresponse = codecheckrequest.GetResponse();
                codecheckresponsestream = codecheckresponse.GetResponseStream();
                codecheckresponsestreamreader = new StreamReader(codecheckresponsestream, yahooencoder);
                codecheckhtml = codecheckresponsestreamreader.ReadToEnd();
                codecheckresponsestreamreader.Close();
                codecheckresponsestream.Close();
                if (codecheckhtml.Contains("一致する銘柄は見つかりませんでした"))
                {
                    MessageBox.Show(index + "番目の証券コードは存在しません。" + "\r\n" + "\r\n" + "確認し修正して下さい。");
                    return;
                }

                headpos = 23 + codecheckhtml.IndexOf("<th class=\"symbol\"><h1>");
                tailpos = codecheckhtml.IndexOf("</h1>", headpos);
                ToolTip1.SetToolTip(code(index), codecheckhtml.Substring(headpos, tailpos - headpos));
            }

            codecheckflag2 = true;
        }

        private void Form1_FormClosing(object sender, CancelEventArgs e)
        {
            {
                byte i = 1;
                do
                {
                    // Closing is cancelled while any row is open. MessageBox.Show returns OK here,
                    // which differs from None, so the first open row always cancels the close, and
                    // settings are not saved.
                    if (Operators.CompareString(Button(i).Text, "設定", false) == 0)
                    {
                        if (MessageBox.Show(i + "番目の設定が終了していません。" + "\r\n" + "設定を終了させてからクローズして下さい。") != System.Windows.Forms.DialogResult.None)
                        {
                            e.Cancel = true;
                            return;
                        }
                    }

                    i = (byte)(i + 1);
                }
                while (i <= 100);
            }

            // closeflag is raised before saving, and the settings are written only when the close
            // goes ahead.
            closeflag = true;
            writeset();
        }

        private void writeset()
        {
            string codebuf = "", barbuf = "", percentbuf = "";
            byte ii = 1;
            do
            {
                // Rows 1 to 99 are each followed by a comma and row 100 is not, which gives the
                // 100 entries and 99 commas that readset splits.
                if (ii >= 1 & ii < 100)
                {
                    codebuf = codebuf + code(ii).Text + ",";
                    barbuf = barbuf + bar(ii).Value.ToString() + ",";
                    percentbuf = percentbuf + percentage(ii).Value.ToString() + ",";
                }
                else
                {
                    if (ii == 100)
                    {
                        codebuf = codebuf + code(ii).Text;
                        barbuf = barbuf + bar(ii).Value.ToString();
                        percentbuf = percentbuf + percentage(ii).Value.ToString();
                    }
                }
                ii = (byte)(ii + 1);
            }
            while (ii <= 100);
            MySettingsProperty.Settings.code = codebuf;
            MySettingsProperty.Settings.bar = barbuf;
            MySettingsProperty.Settings.alarm = Conversions.ToString(alarmonoff.SelectedItem);
            MySettingsProperty.Settings.round = Conversions.ToString(roundmenu.SelectedItem);
            MySettingsProperty.Settings.percentage = percentbuf;
            MySettingsProperty.Settings.peroryen = Conversions.ToString(percentoryenmenu.SelectedItem);
            MySettingsProperty.Settings.alarmsound = Conversions.ToString(alarmsoundmenu.SelectedItem);
            MySettingsProperty.Settings.bartype = Conversions.ToString(bartypemenu.SelectedItem);
            // Save persists all of the values above together, so the next Form1_Load restores
            // these rows and menu choices.
            MySettingsProperty.Settings.Save();
        }
    }
}
