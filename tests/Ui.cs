using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.ExceptionServices;
using System.Threading;
using System.Windows.Forms;
using marketwatcheryahoo.My;
using Xunit;

namespace marketwatcheryahoo.Tests
{
    /// <summary>
    /// The tests that show windows run one after another; the site and the settings folder go when they end.
    /// </summary>
    [CollectionDefinition("Windows")]
    public sealed class Windows : ICollectionFixture<Windows.Cleanup>
    {
        public sealed class Cleanup : IDisposable
        {
            public void Dispose()
            {
                Site.Stop();
                if (Directory.Exists(Ui.Folder))
                {
                    Directory.Delete(Ui.Folder, true);
                }
            }
        }
    }

    /// <summary>
    /// Drives a Form1 shown as the program shows it, through its own controls, on the test's thread.
    /// </summary>
    internal sealed class Ui : IDisposable
    {
        internal static readonly string Folder = Path.Combine(Path.GetTempPath(), "marketwatcheryahoo-tests-" + Process.GetCurrentProcess().Id);
        internal readonly Form1 Form;
        internal readonly List<string> Messages = new List<string>();

        static Ui()
        {
            // The user settings go to a folder of the tests' own.
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", Folder);
        }

        /// <summary>
        /// Starts Form1 with empty settings, as on a first run, or with those saved before.
        /// </summary>
        internal Ui(bool keepSettings = false)
        {
            if (!keepSettings)
            {
                MySettingsProperty.Settings.Reset();
            }

            Form = new Form1();
            Form.Show();
        }

        internal Button Button(int row) => (Button)Form.Controls["Button" + row];

        internal TextBox Box(string name, int row) => (TextBox)Form.Controls[name + row];

        internal NumericUpDown Number(string name, int row) => (NumericUpDown)Form.Controls[name + row];

        /// <summary>
        /// Sets a row as a user does: 変更, the row's values, 設定.
        /// </summary>
        internal void SetRow(int row, string code, int bar, int percentage)
        {
            Button(row).PerformClick();
            Box("code", row).Text = code;
            Number("bar", row).Value = bar;
            Number("percentage", row).Value = percentage;
            Button(row).PerformClick();
        }

        /// <summary>
        /// A condition that is met once the given one has held for 300 ms, time for the sweep to go round.
        /// </summary>
        internal static Func<bool> Held(Func<bool> condition)
        {
            Stopwatch since = null;
            return () =>
            {
                if (!condition())
                {
                    since = null;
                    return false;
                }

                since = since ?? Stopwatch.StartNew();
                return since.ElapsedMilliseconds > 300;
            };
        }

        /// <summary>
        /// Clicks from the message loop, so that a click that blocks, as スタート does, leaves the script going.
        /// </summary>
        internal void Click(Button button) => Form.BeginInvoke((Action)button.PerformClick);

        /// <summary>
        /// Runs the script: each condition that it yields is waited for before it goes on. Message boxes are
        /// answered with their first button, by a timer of their own since a timer does not tick inside its own
        /// handler, and their texts kept in Messages.
        /// </summary>
        internal void Run(IEnumerable<Func<bool>> script, int seconds = 60)
        {
            IEnumerator<Func<bool>> steps = script.GetEnumerator();
            Func<bool> waiting = () => true;
            bool done = false;
            Exception failure = null;
            Stopwatch clock = Stopwatch.StartNew();
            using (var boxes = new System.Windows.Forms.Timer { Interval = 20 })
            using (var timer = new System.Windows.Forms.Timer { Interval = 20 })
            {
                boxes.Tick += (sender, e) =>
                {
                    foreach (Form box in Application.OpenForms.Cast<Form>().Where(f => f.GetType().Name == "MessageBoxForm").ToList())
                    {
                        Messages.Add((string)box.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(box));
                        box.Controls.OfType<Button>().First().PerformClick();
                    }
                };
                timer.Tick += (sender, e) =>
                {
                    try
                    {
                        if (clock.Elapsed.TotalSeconds > seconds)
                        {
                            throw new TimeoutException("The script waited longer than " + seconds + " s.");
                        }

                        while (!done && waiting())
                        {
                            done = !steps.MoveNext();
                            waiting = steps.Current;
                        }
                    }
                    catch (Exception ex)
                    {
                        // Stop and close, so that the program's own loops end and the test can report.
                        failure = ex;
                        done = true;
                        if (Form.startbtn.Text == "停止")
                        {
                            Form.startbtn.PerformClick();
                        }

                        Form.Close();
                    }
                };
                boxes.Start();
                timer.Start();
                while (!done)
                {
                    Application.DoEvents();
                    Thread.Sleep(5);
                }
            }

            if (failure != null)
            {
                ExceptionDispatchInfo.Capture(failure).Throw();
            }
        }

        /// <summary>
        /// Runs the action as a script of one step.
        /// </summary>
        internal void Do(Action action)
        {
            Run(Once());
            IEnumerable<Func<bool>> Once()
            {
                action();
                yield break;
            }
        }

        public void Dispose()
        {
            foreach (Form form in Application.OpenForms.Cast<Form>().ToList())
            {
                form.Dispose();
            }
        }
    }
}
