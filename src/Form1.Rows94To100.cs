/*
 * Declares the storage for a block of Windows Forms controls inside the Form1 window class. It
 * starts with a few labels and a button, then a run of labels, then groups of seven controls that
 * share a numeric suffix, from 100 down to 94. Each group has four TextBoxes (percent, preprice,
 * price, code), two NumericUpDowns (percentage, bar) and one Button. Every member is an internal
 * virtual auto-property whose setter is marked Synchronized, so every assignment locks the same
 * form instance while reads take no lock. Nothing here creates, positions or wires a control, and
 * each property holds null until it is assigned.
 */
using System.Windows.Forms;

namespace marketwatcheryahoo;

public partial class Form1 : Form
{
    /// <summary>
    /// DebuggerNonUserCode makes the debugger step over this property's get and set when Just My
    /// Code is on; it changes nothing at run time. Only the setter carries
    /// MethodImplOptions.Synchronized, so each assignment takes the monitor of the Form1 instance,
    /// which is the same lock a lock(this) on the form would take.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label68 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// The getter takes no lock. Reading a reference is atomic, so a read on another thread sees
    /// either the old control or the new one while a set is in progress, never a torn value.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label60 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// This is an auto-property with no initializer, so it returns null until something assigns it,
    /// and any read made earlier must allow for null.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label1 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// Being internal virtual, the property can be overridden only by a derived class in the same
    /// assembly. An override is a separate method and gets no Synchronized flag unless it declares
    /// one itself.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label7 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// Assigning a Label here replaces only the stored reference. It does not add the new control
    /// to any Controls collection, and it neither removes nor disposes the control held before.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label130 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label129 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label63 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// Button6 is the only Button among these leading members. The setter attaches no event
    /// handlers, so a newly assigned button keeps only the handlers already added to that instance.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Button Button6 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// Labels Label98 through Label128 follow as one run with the same pattern, and none of them
    /// holds any state beyond the control reference.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label101 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label102 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label103 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label104 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label105 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label106 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label107 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label108 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// All setters in this partial class share one monitor, the form instance. Two threads
    /// assigning different labels at the same moment therefore run one after the other rather than
    /// in parallel.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label109 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label110 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label111 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label112 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label113 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label114 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label115 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label116 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label117 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label118 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label119 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label120 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// The Synchronized lock covers only the assignment of the reference. Later changes to the
    /// label's Text or other properties go through the control itself and are not guarded by this
    /// lock.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label121 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label122 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label123 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label124 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label125 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label126 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label127 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// Label128 ends the label run. The members that follow come in groups of seven sharing a
    /// suffix, each in the same order: percent, a Button, preprice, percentage, bar, price, code.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Label Label128 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// percent100 opens the group for suffix 100. A TextBox holds its content as a string in Text,
    /// so any numeric reading needs a parse that can fail on blank or non-numeric input.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox percent100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// Button numbers run opposite to the suffixes: Button76 goes with 100, Button77 with 99, and
    /// so on down to Button82 with 94, so the button number plus the suffix is always 176. For
    /// suffix 97, 176 minus 97 gives Button79.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Button Button76 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// preprice100 and price100 are separate TextBox references in the same group. Nothing here
    /// ties one to the other, so any relation between them lives only in code that reads both.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox preprice100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// percentage100 is a NumericUpDown, whose Value is a decimal kept between Minimum and Maximum.
    /// Setting Value outside that range throws ArgumentOutOfRangeException instead of clamping.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown percentage100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// bar100 is the group's second NumericUpDown. Unless changed, its range is 0 to 100 with an
    /// increment of 1 and no decimal places shown.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown bar100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox price100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// code100 closes the group for suffix 100, and percent99 starts the next group in the same
    /// seven-member order.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox code100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox percent99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Button Button77 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox preprice99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown percentage99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// Because these properties are virtual, each access is a virtual call. Code that touches many
    /// of them repeatedly can copy a reference into a local once and reuse it.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown bar99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox price99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox code99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// The suffix exists only in member names. No array or index links percent98 to price98, so
    /// code that handles every group must name each property separately or collect them itself.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox percent98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Button Button78 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox preprice98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// ValueChanged handlers on a NumericUpDown belong to the control instance, not to this
    /// property. Replacing the reference leaves any such handlers on the old control, and the new
    /// one has only its own.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown percentage98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown bar98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox price98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox code98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox percent97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Button Button79 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox preprice97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown percentage97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown bar97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox price97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox code97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// The group for suffix 96 repeats the same seven members and types. A change of type or a new
    /// member in one group has to be made for every suffix to keep the groups alike.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox percent96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Button Button80 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox preprice96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown percentage96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown bar96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// The setter accepts null and performs no checks, so assigning null here succeeds and every
    /// later read of price96 gets null.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox price96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox code96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox percent95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// Button81 belongs to suffix 95, since 176 minus 95 is 81, matching the pattern of the earlier
    /// groups.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Button Button81 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox preprice95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown percentage95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown bar95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox price95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox code95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// percent94 starts the last group, suffix 94, whose Button is Button82.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox percent94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual Button Button82 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox preprice94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown percentage94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual NumericUpDown bar94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox price94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }

    /// <summary>
    /// code94 is the final member. Like every other property here, it is a reference slot with a
    /// locked setter and holds no text or value of its own.
    /// </summary>
    [System.Diagnostics.DebuggerNonUserCode]
    internal virtual TextBox code94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
}
