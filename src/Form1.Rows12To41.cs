using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace marketwatcheryahoo {
    public partial class Form1 : Form {
        internal virtual NumericUpDown bar22 {
            [DebuggerNonUserCode]
            get => this._bar22;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar22 = value;
        }

        internal virtual TextBox price22 {
            [DebuggerNonUserCode]
            get => this._price22;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price22 = value;
        }

        internal virtual TextBox code22 {
            [DebuggerNonUserCode]
            get => this._code22;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code22 = value;
        }

        internal virtual TextBox percent20 {
            [DebuggerNonUserCode]
            get => this._percent20;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent20 = value;
        }

        internal virtual Button Button20 {
            [DebuggerNonUserCode]
            get => this._Button20;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button20 = value;
        }

        internal virtual TextBox preprice20 {
            [DebuggerNonUserCode]
            get => this._preprice20;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice20 = value;
        }

        internal virtual NumericUpDown percentage20 {
            [DebuggerNonUserCode]
            get => this._percentage20;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage20 = value;
        }

        internal virtual NumericUpDown bar20 {
            [DebuggerNonUserCode]
            get => this._bar20;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar20 = value;
        }

        internal virtual TextBox price20 {
            [DebuggerNonUserCode]
            get => this._price20;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price20 = value;
        }

        internal virtual TextBox code20 {
            [DebuggerNonUserCode]
            get => this._code20;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code20 = value;
        }

        internal virtual TextBox percent19 {
            [DebuggerNonUserCode]
            get => this._percent19;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent19 = value;
        }

        internal virtual Button Button19 {
            [DebuggerNonUserCode]
            get => this._Button19;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button19 = value;
        }

        internal virtual TextBox preprice19 {
            [DebuggerNonUserCode]
            get => this._preprice19;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice19 = value;
        }

        internal virtual NumericUpDown percentage19 {
            [DebuggerNonUserCode]
            get => this._percentage19;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage19 = value;
        }

        internal virtual NumericUpDown bar19 {
            [DebuggerNonUserCode]
            get => this._bar19;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar19 = value;
        }

        internal virtual TextBox price19 {
            [DebuggerNonUserCode]
            get => this._price19;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price19 = value;
        }

        internal virtual TextBox code19 {
            [DebuggerNonUserCode]
            get => this._code19;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code19 = value;
        }

        internal virtual TextBox percent18 {
            [DebuggerNonUserCode]
            get => this._percent18;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent18 = value;
        }

        internal virtual Button Button18 {
            [DebuggerNonUserCode]
            get => this._Button18;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button18 = value;
        }

        internal virtual TextBox preprice18 {
            [DebuggerNonUserCode]
            get => this._preprice18;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice18 = value;
        }

        internal virtual NumericUpDown percentage18 {
            [DebuggerNonUserCode]
            get => this._percentage18;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage18 = value;
        }

        internal virtual NumericUpDown bar18 {
            [DebuggerNonUserCode]
            get => this._bar18;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar18 = value;
        }

        internal virtual TextBox price18 {
            [DebuggerNonUserCode]
            get => this._price18;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price18 = value;
        }

        internal virtual TextBox code18 {
            [DebuggerNonUserCode]
            get => this._code18;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code18 = value;
        }

        internal virtual TextBox percent17 {
            [DebuggerNonUserCode]
            get => this._percent17;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent17 = value;
        }

        internal virtual Button Button17 {
            [DebuggerNonUserCode]
            get => this._Button17;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button17 = value;
        }

        internal virtual TextBox preprice17 {
            [DebuggerNonUserCode]
            get => this._preprice17;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice17 = value;
        }

        internal virtual NumericUpDown percentage17 {
            [DebuggerNonUserCode]
            get => this._percentage17;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage17 = value;
        }

        internal virtual NumericUpDown bar17 {
            [DebuggerNonUserCode]
            get => this._bar17;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar17 = value;
        }

        internal virtual TextBox price17 {
            [DebuggerNonUserCode]
            get => this._price17;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price17 = value;
        }

        internal virtual TextBox code17 {
            [DebuggerNonUserCode]
            get => this._code17;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code17 = value;
        }

        internal virtual TextBox percent16 {
            [DebuggerNonUserCode]
            get => this._percent16;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent16 = value;
        }

        internal virtual Button Button16 {
            [DebuggerNonUserCode]
            get => this._Button16;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button16 = value;
        }

        internal virtual TextBox preprice16 {
            [DebuggerNonUserCode]
            get => this._preprice16;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice16 = value;
        }

        internal virtual NumericUpDown percentage16 {
            [DebuggerNonUserCode]
            get => this._percentage16;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage16 = value;
        }

        internal virtual NumericUpDown bar16 {
            [DebuggerNonUserCode]
            get => this._bar16;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar16 = value;
        }

        internal virtual TextBox price16 {
            [DebuggerNonUserCode]
            get => this._price16;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price16 = value;
        }

        internal virtual TextBox code16 {
            [DebuggerNonUserCode]
            get => this._code16;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code16 = value;
        }

        internal virtual TextBox percent15 {
            [DebuggerNonUserCode]
            get => this._percent15;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent15 = value;
        }

        internal virtual Button Button15 {
            [DebuggerNonUserCode]
            get => this._Button15;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button15 = value;
        }

        internal virtual TextBox preprice15 {
            [DebuggerNonUserCode]
            get => this._preprice15;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice15 = value;
        }

        internal virtual NumericUpDown percentage15 {
            [DebuggerNonUserCode]
            get => this._percentage15;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage15 = value;
        }

        internal virtual NumericUpDown bar15 {
            [DebuggerNonUserCode]
            get => this._bar15;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar15 = value;
        }

        internal virtual TextBox price15 {
            [DebuggerNonUserCode]
            get => this._price15;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price15 = value;
        }

        internal virtual TextBox code15 {
            [DebuggerNonUserCode]
            get => this._code15;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code15 = value;
        }

        internal virtual TextBox percent14 {
            [DebuggerNonUserCode]
            get => this._percent14;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent14 = value;
        }

        internal virtual Button Button14 {
            [DebuggerNonUserCode]
            get => this._Button14;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button14 = value;
        }

        internal virtual TextBox preprice14 {
            [DebuggerNonUserCode]
            get => this._preprice14;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice14 = value;
        }

        internal virtual NumericUpDown percentage14 {
            [DebuggerNonUserCode]
            get => this._percentage14;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage14 = value;
        }

        internal virtual NumericUpDown bar14 {
            [DebuggerNonUserCode]
            get => this._bar14;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar14 = value;
        }

        internal virtual TextBox price14 {
            [DebuggerNonUserCode]
            get => this._price14;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price14 = value;
        }

        internal virtual TextBox code14 {
            [DebuggerNonUserCode]
            get => this._code14;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code14 = value;
        }

        internal virtual TextBox percent13 {
            [DebuggerNonUserCode]
            get => this._percent13;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent13 = value;
        }

        internal virtual Button Button13 {
            [DebuggerNonUserCode]
            get => this._Button13;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button13 = value;
        }

        internal virtual TextBox preprice13 {
            [DebuggerNonUserCode]
            get => this._preprice13;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice13 = value;
        }

        internal virtual NumericUpDown percentage13 {
            [DebuggerNonUserCode]
            get => this._percentage13;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage13 = value;
        }

        internal virtual NumericUpDown bar13 {
            [DebuggerNonUserCode]
            get => this._bar13;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar13 = value;
        }

        internal virtual TextBox price13 {
            [DebuggerNonUserCode]
            get => this._price13;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price13 = value;
        }

        internal virtual TextBox code13 {
            [DebuggerNonUserCode]
            get => this._code13;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code13 = value;
        }

        internal virtual TextBox percent12 {
            [DebuggerNonUserCode]
            get => this._percent12;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent12 = value;
        }

        internal virtual Button Button12 {
            [DebuggerNonUserCode]
            get => this._Button12;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button12 = value;
        }

        internal virtual TextBox preprice12 {
            [DebuggerNonUserCode]
            get => this._preprice12;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice12 = value;
        }

        internal virtual NumericUpDown percentage12 {
            [DebuggerNonUserCode]
            get => this._percentage12;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage12 = value;
        }

        internal virtual NumericUpDown bar12 {
            [DebuggerNonUserCode]
            get => this._bar12;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar12 = value;
        }

        internal virtual TextBox price12 {
            [DebuggerNonUserCode]
            get => this._price12;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price12 = value;
        }

        internal virtual TextBox code12 {
            [DebuggerNonUserCode]
            get => this._code12;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code12 = value;
        }

        internal virtual TextBox percent41 {
            [DebuggerNonUserCode]
            get => this._percent41;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent41 = value;
        }

        internal virtual Button Button41 {
            [DebuggerNonUserCode]
            get => this._Button41;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button41 = value;
        }

        internal virtual TextBox preprice41 {
            [DebuggerNonUserCode]
            get => this._preprice41;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice41 = value;
        }

        internal virtual NumericUpDown percentage41 {
            [DebuggerNonUserCode]
            get => this._percentage41;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage41 = value;
        }

        internal virtual NumericUpDown bar41 {
            [DebuggerNonUserCode]
            get => this._bar41;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar41 = value;
        }

        internal virtual TextBox price41 {
            [DebuggerNonUserCode]
            get => this._price41;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price41 = value;
        }

        internal virtual TextBox code41 {
            [DebuggerNonUserCode]
            get => this._code41;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code41 = value;
        }

        internal virtual TextBox percent31 {
            [DebuggerNonUserCode]
            get => this._percent31;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent31 = value;
        }

        internal virtual Button Button31 {
            [DebuggerNonUserCode]
            get => this._Button31;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button31 = value;
        }

        internal virtual TextBox preprice31 {
            [DebuggerNonUserCode]
            get => this._preprice31;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice31 = value;
        }

        internal virtual NumericUpDown percentage31 {
            [DebuggerNonUserCode]
            get => this._percentage31;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage31 = value;
        }

        internal virtual NumericUpDown bar31 {
            [DebuggerNonUserCode]
            get => this._bar31;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar31 = value;
        }

        internal virtual TextBox price31 {
            [DebuggerNonUserCode]
            get => this._price31;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price31 = value;
        }

        internal virtual TextBox code31 {
            [DebuggerNonUserCode]
            get => this._code31;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._code31 = value;
        }

        internal virtual TextBox percent21 {
            [DebuggerNonUserCode]
            get => this._percent21;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percent21 = value;
        }

        internal virtual Button Button21 {
            [DebuggerNonUserCode]
            get => this._Button21;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._Button21 = value;
        }

        internal virtual TextBox preprice21 {
            [DebuggerNonUserCode]
            get => this._preprice21;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._preprice21 = value;
        }

        internal virtual NumericUpDown percentage21 {
            [DebuggerNonUserCode]
            get => this._percentage21;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._percentage21 = value;
        }

        internal virtual NumericUpDown bar21 {
            [DebuggerNonUserCode]
            get => this._bar21;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._bar21 = value;
        }

        internal virtual TextBox price21 {
            [DebuggerNonUserCode]
            get => this._price21;
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set => this._price21 = value;
        }
    }
}
