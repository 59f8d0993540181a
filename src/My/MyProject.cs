/*
 * Keeps one live instance of each secondary window and the user settings object. Each window
 * property hands back its stored form and creates a new one only when none exists yet or the
 * stored one has been disposed. The settings are user-scoped values saved and reloaded through
 * ApplicationSettingsBase and reached through one static instance.
 */
using System;
using System.Configuration;
using System.Windows.Forms;

namespace marketwatcheryahoo.My
{
    internal static class MyProject
    {
        /// <summary>
        /// Default instances of the program's other windows; a closed window is replaced by a new one.
        /// </summary>
        internal static class Forms
        {
            private static Form2 _Form2;
            private static howtouseoverview _howtouseform;
            private static memoform _memoform;
            private static AboutBox1 _AboutBox1;

            internal static Form2 Form2 => Instance(ref _Form2);
            internal static howtouseoverview howtouseform => Instance(ref _howtouseform);
            internal static memoform memoform => Instance(ref _memoform);
            internal static AboutBox1 AboutBox1 => Instance(ref _AboutBox1);

            /// <summary>
            /// The field is passed by ref so a replacement form is written back. Closing a shown
            /// form disposes it, so the next read of the property builds a fresh window instead of
            /// returning the dead one.
            /// </summary>
            private static T Instance<T>(ref T form) where T : Form, new()
            {
                if (form == null || form.IsDisposed)
                {
                    form = new T();
                }

                return form;
            }
        }
    }

    /// <summary>
    /// The user's settings that Form1 keeps between runs.
    /// </summary>
    internal sealed class MySettings : ApplicationSettingsBase
    {
        /// <summary>
        /// Each string setting defaults to an empty string, so it reads as "" rather than null
        /// before anything is saved.
        /// </summary>
        [UserScopedSetting, DefaultSettingValue("")]
        public string code { get => (string)this["code"]; set => this["code"] = value; }

        [UserScopedSetting, DefaultSettingValue("")]
        public string bar { get => (string)this["bar"]; set => this["bar"] = value; }

        [UserScopedSetting, DefaultSettingValue("")]
        public string percentage { get => (string)this["percentage"]; set => this["percentage"] = value; }

        [UserScopedSetting, DefaultSettingValue("")]
        public string round { get => (string)this["round"]; set => this["round"] = value; }

        [UserScopedSetting, DefaultSettingValue("")]
        public string alarm { get => (string)this["alarm"]; set => this["alarm"] = value; }

        [UserScopedSetting, DefaultSettingValue("")]
        public string peroryen { get => (string)this["peroryen"]; set => this["peroryen"] = value; }

        [UserScopedSetting, DefaultSettingValue("")]
        public string alarmsound { get => (string)this["alarmsound"]; set => this["alarmsound"] = value; }

        [UserScopedSetting, DefaultSettingValue("")]
        public string bartype { get => (string)this["bartype"]; set => this["bartype"] = value; }

        [UserScopedSetting]
        public DateTime logupdated { get => (DateTime)this["logupdated"]; set => this["logupdated"] = value; }
    }

    internal static class MySettingsProperty
    {
        /// <summary>
        /// Built once, when the class is first used, and shared by every caller, so a value set or
        /// reloaded here is what any later reader sees.
        /// </summary>
        internal static readonly MySettings Settings = new MySettings();
    }
}
