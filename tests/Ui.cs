using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using marketwatcheryahoo.My;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace marketwatcheryahoo.Tests
{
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

        internal Ui()
        {
            MySettingsProperty.Settings.Reset();
            Form = new Form1();
            Form.Show();
        }

        internal Button Button(int row) => (Button)Form.Controls["Button" + row];

        internal TextBox Box(string name, int row) => (TextBox)Form.Controls[name + row];

        internal NumericUpDown Number(string name, int row) => (NumericUpDown)Form.Controls[name + row];

        /// <summary>
        /// Clicks from the message loop, so that a click that blocks, as スタート does, leaves the script going.
        /// </summary>
        internal void Click(Button button) => Form.BeginInvoke((Action)button.PerformClick);

        /// <summary>
        /// Runs the script: each condition that it yields is waited for before it goes on. Message boxes are
        /// answered with their first button and their texts kept in Messages.
        /// </summary>
        internal void Run(IEnumerable<Func<bool>> script, int seconds = 60)
        {
            IEnumerator<Func<bool>> steps = script.GetEnumerator();
            Func<bool> waiting = () => true;
            bool done = false, busy = false;
            Stopwatch clock = Stopwatch.StartNew();
            using (var timer = new System.Windows.Forms.Timer { Interval = 20 })
            {
                timer.Tick += (sender, e) =>
                {
                    foreach (Form box in Application.OpenForms.Cast<Form>().Where(f => f.GetType().Name == "MessageBoxForm").ToList())
                    {
                        Messages.Add((string)box.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(box));
                        box.Controls.OfType<Button>().First().PerformClick();
                    }

                    if (busy || done)
                    {
                        return;
                    }

                    busy = true;
                    if (clock.Elapsed.TotalSeconds > seconds)
                    {
                        done = true;
                        Form.Close();
                        throw new TimeoutException("The script waited longer than " + seconds + " s.");
                    }

                    while (!done && waiting())
                    {
                        done = !steps.MoveNext();
                        waiting = done ? null : steps.Current;
                    }

                    busy = false;
                };
                timer.Start();
                while (!done)
                {
                    Application.DoEvents();
                    Thread.Sleep(5);
                }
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
