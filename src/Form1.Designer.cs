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
    }
}
