/*
 * Tests Form1 end to end against the test site. Each test writes the site's time and quotes with
 * Site.Write, drives the rows and スタート through Ui, and reads back the boxes, the labels and the
 * message texts. Longer tests are scripts run by Ui.Run that yield a wait for each sweep; Sweep is
 * that wait, matching the time the form shows with the time just written. Watch takes one row
 * through a list of (minute, price) quotes, and Changes and References build on it. Site.Write
 * comes before a row is set, since 設定 looks the code up on the site.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using Xunit;

namespace marketwatcheryahoo.Tests
{
    /// <summary>
    /// In the Windows collection, so no two of these tests show a form at once.
    /// </summary>
    [Collection("Windows")]
    public class WatchingTests
    {
        /// <summary>
        /// Quote lines as the site takes them: code, name, then the price the caller appends, as
        /// Fish + 1000 gives "1301,サンプル水産,1000".
        /// </summary>
        private const string Fish = "1301,サンプル水産,";
        private const string Cars = "7203,サンプル自動車,";

        /// <summary>
        /// Each sweep is keyed by a minute past 10 on one fixed day; At(7) ends in "10:07:00", the
        /// text timelbl must show.
        /// </summary>
        private static string At(int minute) => "2026/12/15 10:" + minute.ToString("00") + ":00";

        /// <summary>
        /// Gives the site these quotes at this minute and waits till the program has swept them.
        /// </summary>
        private static Func<bool> Sweep(Ui ui, int minute, params string[] quotes)
        {
            Site.Write(At(minute), quotes);
            // The written time marks the sweep: once the time label has shown it for 300 ms, the
            // quotes written with it have been read.
            return Ui.Held(() => ui.Form.timelbl.Text == At(minute));
        }

        /// <summary>
        /// Sets row 1 to 1301, presses スタート and waits for the sweep at 10:01, or at the minute given.
        /// </summary>
        private static Func<bool> Start(Ui ui, int minute = 1)
        {
            // Written before SetRow, since 設定 looks 1301 up on the site and refuses a code it
            // lacks.
            Site.Write(At(minute), Fish + 1000);
            ui.SetRow(1, "1301", 1, 5);
            ui.Click(ui.Form.startbtn);
            return Sweep(ui, minute, Fish + 1000);
        }

        private static void StopAndClose(Ui ui)
        {
            // The button's text tells the state; pressing it while it reads スタート would start a
            // sweep instead of stopping one.
            if (ui.Form.startbtn.Text == "停止")
            {
                ui.Form.startbtn.PerformClick();
            }

            ui.Form.Close();
        }

        [Fact]
        public void SetLooksTheCodeUpAndLocksTheRow()
        {
            Site.Write(At(1), Fish + 1000);
            using (var ui = new Ui())
            {
                // Run through Do so that any message box from the lookup is answered and recorded
                // instead of blocking.
                ui.Do(() => ui.SetRow(1, "1301", 5, 3));

                Assert.Equal("変更", ui.Button(1).Text);
                Assert.True(ui.Box("code", 1).ReadOnly);
                Assert.False(ui.Number("bar", 1).Enabled);
                // The name in the tooltip comes from the site's line for 1301.
                Assert.Equal("サンプル水産", ui.Form.ToolTip1.GetToolTip(ui.Box("code", 1)));
                Assert.Empty(ui.Messages);
            }
        }

        [Fact]
        public void SetRefusesAnUnknownCodeAndABarThatDoesNotDivideAnHour()
        {
            Site.Write(At(1), Fish + 1000);
            using (var ui = new Ui())
            {
                // 分足毎 is chosen first, since in this mode a bar of 7, which leaves a remainder in
                // 60, is refused.
                ui.Form.bartypemenu.SelectedItem = "分足毎";
                ui.Do(() => ui.SetRow(2, "1111", 5, 3));
                ui.Do(() => ui.SetRow(3, "1301", 7, 3));

                // Messages keep the order of the presses: row 2's unknown code, then row 3's bar.
                Assert.Contains("2番目の証券コードは存在しません。", ui.Messages[0]);
                Assert.Contains("分足毎の設定は60分を割切れる値を設定して下さい。", ui.Messages[1]);
                // A refused row stays open: its button still reads 設定 and its code box stays
                // writable.
                Assert.Equal("設定", ui.Button(2).Text);
                Assert.False(ui.Box("code", 2).ReadOnly);
                Assert.Equal("設定", ui.Button(3).Text);
            }
        }

        [Fact]
        public void StartIsRefusedUntilTheRowsAreReady()
        {
            Site.Write(At(1), Fish + 1000);
            using (var ui = new Ui())
            {
                // Each スタート press below meets a different refusal, and the messages asserted after
                // come in the order of the presses.
                ui.Do(() =>
                {
                    ui.Form.startbtn.PerformClick();
                    ui.Button(1).PerformClick();
                    ui.Form.startbtn.PerformClick();
                    ui.Box("code", 1).Text = "1301";
                    // 設定 takes the 100; the refusal comes at the next スタート.
                    ui.Number("percentage", 1).Value = 100;
                    ui.Button(1).PerformClick();
                    ui.Form.startbtn.PerformClick();
                    // SetRow's first click reopens the locked row, so 1301 is set again with 5
                    // while the site still lists it.
                    ui.SetRow(1, "1301", 1, 5);
                    // The site now lists only 7203, so スタート looks 1301 up again and finds it gone.
                    Site.Write(At(1), Cars + 2500);
                    ui.Form.startbtn.PerformClick();
                    // With the site stopped the lookup fails outright, and the message speaks of
                    // the network instead.
                    Site.Stop();
                    ui.Form.startbtn.PerformClick();
                });

                Assert.Equal(5, ui.Messages.Count);
                Assert.Contains("コードが一つも入力されていません。", ui.Messages[0]);
                Assert.Contains("1番目の設定が終了していません。", ui.Messages[1]);
                Assert.Contains("1番目の設定が100以上となっています。", ui.Messages[2]);
                Assert.Contains("1番目の証券コードは存在しません。", ui.Messages[3]);
                Assert.Contains("ネットワークが不安定か", ui.Messages[4]);
                Assert.Equal("スタート", ui.Form.startbtn.Text);
                // After the refusals nothing is running, and the menu and the row's button are
                // still usable.
                Assert.True(ui.Form.startbtn.Enabled && ui.Form.roundmenu.Enabled && ui.Button(1).Enabled);
            }
        }

        [Fact]
        public void StartSweepsThePricesOfTheRows()
        {
            using (var ui = new Ui())
            {
                ui.Run(Script());
                IEnumerable<Func<bool>> Script()
                {
                    Site.Write(At(1), Fish + 1000, Cars + 2500);
                    ui.SetRow(1, "1301", 1, 5);
                    ui.SetRow(2, "7203", 1, 5);
                    ui.Click(ui.Form.startbtn);
                    yield return Sweep(ui, 1, Fish + 1000, Cars + 2500);
                    Assert.Equal("株価を取得しています。", ui.Form.status.Text);
                    Assert.Equal("停止", ui.Form.startbtn.Text);
                    // The rounding menu is locked while the sweep runs.
                    Assert.False(ui.Form.roundmenu.Enabled);
                    yield return Sweep(ui, 2, Fish + 1010, Cars + 2450);
                    yield return Sweep(ui, 3, Fish + 1020, Cars + 2400);
                    // At 10:03 the reference is the 10:02 price: (1020 − 1010) / 1010 is 0.99 %,
                    // shown as 1, and (2400 − 2450) / 2450 is −2.04 %, shown as −2.
                    Assert.Equal(new[] { "1020", "1010", "1" }, new[] { ui.Box("price", 1).Text, ui.Box("preprice", 1).Text, ui.Box("percent", 1).Text });
                    Assert.Equal(new[] { "2400", "2450", "-2" }, new[] { ui.Box("price", 2).Text, ui.Box("preprice", 2).Text, ui.Box("percent", 2).Text });
                    Assert.Equal(At(3), ui.Form.timelbl.Text);
                    StopAndClose(ui);
                }
            }
        }

        [Fact]
        public void StopEndsTheSweepAndTheClockGoesOn()
        {
            using (var ui = new Ui())
            {
                ui.Run(Script());
                IEnumerable<Func<bool>> Script()
                {
                    yield return Start(ui);
                    // Pressed directly, unlike スタート, as 停止 returns and the script goes on.
                    ui.Form.startbtn.PerformClick();
                    // The site moves on to 10:07 with a new price; the time label follows it while
                    // the price box keeps the 1000 from before the stop.
                    yield return Sweep(ui, 7, Fish + 1200);
                    Assert.Equal("株価取得を停止しました。", ui.Form.status.Text);
                    Assert.Equal("1000", ui.Box("price", 1).Text);
                    Assert.Equal("スタート", ui.Form.startbtn.Text);
                    Assert.True(ui.Form.roundmenu.Enabled && ui.Button(1).Enabled);
                    ui.Form.Close();
                }
            }
        }

        [Theory]
        [InlineData(1)]
        [InlineData(0)]
        public void TheSiteGoingAwayStopsTheSweepWithAMessage(int minute)
        {
            using (var ui = new Ui())
            {
                ui.Run(Script());
                IEnumerable<Func<bool>> Script()
                {
                    // Minute 0 puts the starting sweep at 10:00 as well as at 10:01; both must end
                    // the same way.
                    yield return Start(ui, minute);
                    Site.Stop();
                    // The wait is for two answered message boxes; only the first is checked below.
                    yield return () => ui.Messages.Count == 2;
                }

                Assert.Contains("株価読込中にエラーが発生しました。", ui.Messages[0]);
                Assert.Equal("エラーにより停止しました。", ui.Form.status.Text);
                Assert.Equal("スタート", ui.Form.startbtn.Text);
                Assert.True(ui.Form.roundmenu.Enabled && ui.Button(1).Enabled);
            }
        }

        /// <summary>
        /// Watches 1301 in row 1 with the menus chosen, while the site gives each (minute, price) in turn, and
        /// gives what the row showed after each.
        /// </summary>
        private static List<string> Watch(Action<Form1> choose, int bar, int percentage, IEnumerable<(int Minute, int Price)> quotes, Func<Ui, string> read)
        {
            var shown = new List<string>();
            using (var ui = new Ui())
            {
                ui.Run(Script());
                IEnumerable<Func<bool>> Script()
                {
                    // The menus are chosen before the row is set, so the bar is checked against
                    // the chosen mode.
                    Site.Write(At(quotes.First().Minute), Fish + quotes.First().Price);
                    choose(ui.Form);
                    ui.SetRow(1, "1301", bar, percentage);
                    ui.Click(ui.Form.startbtn);
                    foreach ((int minute, int price) in quotes)
                    {
                        yield return Sweep(ui, minute, Fish + price);
                        // read runs right after each sweep, so shown holds one entry for each
                        // quote, in order.
                        shown.Add(read(ui));
                    }

                    StopAndClose(ui);
                }
            }

            return shown;
        }

        /// <summary>
        /// In 分足毎 mode with bar 1, 10:02 sets the reference to 1000; then each price comes within that minute.
        /// Gives the change and its colour for each price.
        /// </summary>
        private static IEnumerable<string> Changes(Action<Form1> choose, int percentage, params int[] prices)
        {
            // Two sweeps at 1000 come first, the second at 10:02 setting the reference; every
            // later price is also at 10:02, so each Sweep waits 300 ms on the same time and the
            // reference stays 1000.
            var quotes = new[] { (1, 1000), (2, 1000) }.Concat(prices.Select(price => (2, price)));
            // every + choose makes one delegate that sets 分足毎 and then runs the test's own
            // choices.
            Action<Form1> every = form => form.bartypemenu.SelectedItem = "分足毎";
            // Skip(2) drops the two readings taken at 1000, leaving one entry for each price
            // given.
            return Watch(every + choose, 1, percentage, quotes, ui => ui.Box("percent", 1).Text + " " + ui.Box("percent", 1).BackColor.Name).Skip(2);
        }

        [Theory]
        [InlineData("四捨五入", 1025, 975, "3 White", "-3 White")]
        [InlineData("切上げ", 1021, 979, "3 White", "-3 White")]
        [InlineData("切捨て", 1029, 971, "2 White", "-2 White")]
        public void ThePercentChangeIsRoundedAsChosen(string rounding, int up, int down, string upShown, string downShown)
        {
            // Against 1000, 1025 is +2.5 % and 975 is −2.5 %, both going away from zero under
            // 四捨五入; 切上げ turns ±2.1 into ±3 and 切捨て turns ±2.9 into ±2.
            Assert.Equal(new[] { upShown, downShown }, Changes(form => form.roundmenu.SelectedItem = rounding, 50, up, down));
        }

        [Theory]
        [InlineData("%", "On", "5 Red", "4 LightPink", "1 White", "-4 LightSkyBlue", "-5 Blue")]
        [InlineData("%", "Off", "5 Red", "4 White", "1 White", "-4 White", "-5 Blue")]
        [InlineData("円", "On", "50 Red", "41 White", "10 White", "-41 White", "-50 Blue")]
        public void TheChangeIsColouredByTheThresholdAndTheAlarmBand(string unit, string alarm, params string[] shown)
        {
            // A threshold of 5 in % and of 50 in yen, against a reference of 1000.
            int threshold = unit == "%" ? 5 : 50;
            // In % mode 1050 is +5 %, at the threshold and red, and 950 is −5 %, blue; with the
            // alarm on, ±4 % takes the lighter band colours, but 41 yen in 円 mode does not.
            Assert.Equal(shown, Changes(
                form =>
                {
                    form.percentoryenmenu.SelectedItem = unit;
                    form.alarmonoff.SelectedItem = alarm;
                    // The alarm sound is turned off, so only the colours are tested.
                    form.alarmsoundmenu.SelectedItem = "Off";
                },
                threshold, 1050, 1041, 1010, 959, 950));
        }

        [Theory]
        [InlineData(1, new[] { "", "", "1020", "1030" })]
        [InlineData(2, new[] { "", "", "", "1020", "1030" })]
        public void BeforeModeTakesThePriceBarMinuteChangesBack(int bar, string[] shown)
        {
            // Prices run 1010, 1020, and so on from minute 1; with bar 2 the reference at 10:04 is
            // 1020, the price of 10:02, and it is blank for the first bar + 1 sweeps.
            Assert.Equal(shown, References("分足前", bar, Enumerable.Range(1, shown.Length).ToArray()));
        }

        [Fact]
        public void APriceOfZeroThatBecomesTheReferenceLeavesTheChangeAndTheSweepGoesOn()
        {
            // Minute 4's price of 0 becomes the reference at 10:05.
            var quotes = new[] { (1, 1000), (2, 1000), (3, 1000), (4, 0), (5, 1000), (6, 1000) };
            List<string> shown = Watch(form => form.bartypemenu.SelectedItem = "分足前", 1, 50, quotes, ui => ui.Box("preprice", 1).Text + " " + ui.Box("percent", 1).Text + " " + ui.Messages.Count);
            // From 10:04: 0 against 1000 is −100; at 10:05 the reference is 0, so the change keeps
            // −100 with no message; at 10:06, 1000 against 1000 is 0.
            Assert.Equal(new[] { "1000 -100 0", "0 -100 0", "1000 0 0" }, shown.Skip(3));
        }

        [Fact]
        public void EveryModeResetsTheReferenceOnTheMinutesThatTheBarDivides()
        {
            // Prices 1030, 1040, 1050, 1060 and 1100 come at minutes 3, 4, 5, 6 and 10; with bar 5
            // the reference is blank before 10:05, is set to that minute's price at 10:05, is kept
            // at 10:06 and is reset at 10:10.
            Assert.Equal(new[] { "", "", "1050", "1050", "1100" }, References("分足毎", 5, 3, 4, 5, 6, 10));
        }

        /// <summary>
        /// Gives the reference shown at each minute, with the price 1000 + 10 × the minute.
        /// </summary>
        private static List<string> References(string bartype, int bar, params int[] minutes)
        {
            // The price rises by 10 each minute, so a reference reads back as its minute: 1050 is
            // the price at 10:05.
            var quotes = minutes.Select(minute => (minute, 1000 + 10 * minute));
            return Watch(form => form.bartypemenu.SelectedItem = bartype, bar, 50, quotes, ui => ui.Box("preprice", 1).Text);
        }
    }
}
