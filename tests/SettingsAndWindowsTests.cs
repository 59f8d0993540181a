/*
 * Drives Form1 through its controls to check four things. Rows and menu choices survive a restart
 * through the user settings. Closing is refused while a row is open. Double-clicking a code opens
 * a detail window only once watching has started. Each help menu opens its window. The tests share
 * the quote server and the open-forms list, and putting them in the "Windows" collection keeps
 * xUnit from running them in parallel.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using marketwatcheryahoo.My;
using Xunit;

namespace marketwatcheryahoo.Tests
{
    [Collection("Windows")]
    public class SettingsAndWindowsTests
    {
        /// <summary>
        /// OnDoubleClick is protected, so reflection is used to raise the DoubleClick event that no
        /// public method can trigger.
        /// </summary>
        private static void DoubleClick(Control control) =>
            typeof(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(control, new object[] { EventArgs.Empty });

        /// <summary>
        /// Application.OpenForms holds only forms that are still open, so these counts leave out
        /// windows that were closed.
        /// </summary>
        private static List<T> Open<T>() => Application.OpenForms.OfType<T>().ToList();

        [Fact]
        public void RowsAndMenuChoicesComeBackAtTheNextStart()
        {
            // Gives the quote server both codes the test enters, so rows 1 and 100 hold codes it
            // knows.
            Site.Write("2026/12/15 10:01:00", "1301,サンプル水産,1000", "7203,サンプル自動車,2500");
            using (var ui = new Ui())
            {
                Assert.Equal("四捨五入", ui.Form.roundmenu.SelectedItem);
                ui.Do(() =>
                {
                    ui.SetRow(1, "1301", 5, 3);
                    ui.SetRow(100, "7203", 10, 20);
                    ui.Form.roundmenu.SelectedItem = "切捨て";
                    ui.Form.alarmonoff.SelectedItem = "Off";
                    ui.Form.percentoryenmenu.SelectedItem = "円";
                    ui.Form.alarmsoundmenu.SelectedItem = "Off";
                    ui.Form.bartypemenu.SelectedItem = "分足毎";
                    ui.Form.Close();
                });
            }

            // Only the settings file has them now.
            MySettingsProperty.Settings.code = "";
            // Reload drops the blanked in-memory value and rereads the stored one, so the checks
            // below pass only if closing the first window saved the rows and menus.
            MySettingsProperty.Settings.Reload();
            using (var ui = new Ui(keepSettings: true))
            {
                Assert.Equal(new object[] { "1301", 5m, 3m }, new object[] { ui.Box("code", 1).Text, ui.Number("bar", 1).Value, ui.Number("percentage", 1).Value });
                Assert.Equal(new object[] { "7203", 10m, 20m }, new object[] { ui.Box("code", 100).Text, ui.Number("bar", 100).Value, ui.Number("percentage", 100).Value });
                // Row 2 was never set, so it must come back empty; the restored rows must not
                // spill into other rows.
                Assert.Equal("", ui.Box("code", 2).Text);
                Assert.Equal(
                    new object[] { "切捨て", "Off", "円", "Off", "分足毎" },
                    new[] { ui.Form.roundmenu, ui.Form.alarmonoff, ui.Form.percentoryenmenu, ui.Form.alarmsoundmenu, ui.Form.bartypemenu }.Select(menu => menu.SelectedItem));
            }
        }

        [Fact]
        public void TheWindowDoesNotCloseWhileARowIsOpen()
        {
            using (var ui = new Ui())
            {
                ui.Do(() =>
                {
                    // Row 4 is left open for editing when Close is called, so the close is refused
                    // with one message naming row 4, and the window stays shown.
                    ui.Button(4).PerformClick();
                    ui.Form.Close();
                });

                Assert.Contains("4番目の設定が終了していません。", ui.Messages.Single());
                Assert.False(ui.Form.IsDisposed);
                Assert.True(ui.Form.Visible);
            }
        }

        [Fact]
        public void DoubleClickingACodeWhileWatchingOpensItsPage()
        {
            Site.Write("2026/12/15 10:01:00", "1301,サンプル水産,1000");
            using (var ui = new Ui())
            {
                ui.Run(Script());
                // The yielded condition sits where row 1 must show 1000, the price Site.Write gave
                // 1301, before the script goes on.
                IEnumerable<Func<bool>> Script()
                {
                    ui.SetRow(1, "1301", 1, 5);
                    DoubleClick(ui.Box("code", 1));
                    // Before スタート is clicked, double-clicking the code opens nothing.
                    Assert.Empty(Open<Form2>());
                    ui.Click(ui.Form.startbtn);
                    yield return () => ui.Box("price", 1).Text == "1000";
                    DoubleClick(ui.Box("code", 1));
                    Form2 page = Open<Form2>().Single();
                    Assert.True(page.Visible);
                    page.Close();
                    DoubleClick(ui.Box("code", 1));
                    // Closing disposed the first page, so the next double-click must show a
                    // different Form2 rather than the closed one.
                    Assert.NotSame(page, Open<Form2>().Single());
                    ui.Form.startbtn.PerformClick();
                    ui.Form.Close();
                }
            }
        }

        [Fact]
        public void EachMenuOpensItsWindow()
        {
            using (var ui = new Ui())
            {
                ui.Do(() =>
                {
                    ui.Form.howtousemenu.PerformClick();
                    ui.Form.memomenu.PerformClick();
                    ui.Form.versionmenu.PerformClick();
                    ui.Form.informationmenu.PerformClick();
                });

                howtouseoverview howto = Open<howtouseoverview>().Single();
                Assert.Equal(1, howto.BackgroundImage.Width);
                Assert.Equal(16, howto.Icon.Width);
                TextBox memo = Open<memoform>().Single().Controls.OfType<TextBox>().Single();
                Assert.True(memo.Multiline && !memo.ReadOnly);
                // The about box's first control must show the assembly version.
                Assert.Contains(typeof(Form1).Assembly.GetName().Version.ToString(), Open<AboutBox1>().Single().Controls[0].Text);
                Assert.True(Open<Form2>().Single().Visible);
            }
        }
    }
}
