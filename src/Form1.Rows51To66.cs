/*
 * Exposes a block of form controls through properties: text boxes, numeric up-down boxes and
 * buttons for the rows suffixed 51 to 66, plus several labels, two tool strip labels and two
 * separators. Each property reads and writes an underscore-prefixed backing field. Every setter is
 * marked Synchronized, so assignments lock on the form instance, while getters take no lock. Only
 * the memomenu and howtousemenu setters do more than store the value: they move their Click
 * handler from the old control to the new one. Any code that swaps one of those two controls
 * through its property keeps exactly one handler wired, on the current control only.
 */
namespace marketwatcheryahoo;

using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

public partial class Form1 : Form
{
    /// <summary>
    /// The setter's Synchronized attribute makes the runtime take a lock on this form instance for
    /// the duration of the assignment, and DebuggerNonUserCode lets the debugger step over both
    /// accessors when only user code is being debugged; the same pair of attributes is repeated on
    /// every property below, so the getter here returns _bar60 without taking that lock.
    /// </summary>
    internal virtual NumericUpDown bar60 { [DebuggerNonUserCode()] get => _bar60; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar60 = value; }

    /// <summary>
    /// Like every other plain property in this block, assigning null simply stores null in the
    /// backing field, and reading it afterwards returns null; nothing here checks for null or for a
    /// control already placed on the form, so any code that reads price60 must cope with an
    /// unassigned value.
    /// </summary>
    internal virtual TextBox price60 { [DebuggerNonUserCode()] get => _price60; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price60 = value; }

    /// <summary>
    /// Storing a different TextBox here only replaces the reference held in _code60; it neither
    /// removes the old box from the form's Controls collection nor adds the new one, so layout and
    /// parenting must be handled wherever the control is created.
    /// </summary>
    internal virtual TextBox code60 { [DebuggerNonUserCode()] get => _code60; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code60 = value; }

    /// <summary>
    /// The suffix 59 starts a new group of seven members declared together: a percent text box, a
    /// button, a preprice text box, two numeric up-down boxes and the price and code text boxes, a
    /// pattern repeated for each suffix through the remainder of this class.
    /// </summary>
    internal virtual TextBox percent59 { [DebuggerNonUserCode()] get => _percent59; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent59 = value; }

    /// <summary>
    /// Button numbers do not follow the row suffixes around them: Button66 is declared among the 59
    /// members, Button51 among the 51 members and Button74 among the 66 members, so the button that
    /// belongs to a row cannot be worked out from its number alone.
    /// </summary>
    internal virtual Button Button66 { [DebuggerNonUserCode()] get => _Button66; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button66 = value; }

    internal virtual TextBox preprice59 { [DebuggerNonUserCode()] get => _preprice59; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice59 = value; }

    /// <summary>
    /// percentage59 and bar59 are exposed as NumericUpDown rather than TextBox, so any code reading
    /// them gets a Value property of type decimal constrained to each control's Minimum and Maximum
    /// instead of free text.
    /// </summary>
    internal virtual NumericUpDown percentage59 { [DebuggerNonUserCode()] get => _percentage59; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage59 = value; }

    /// <summary>
    /// Plain setters attach no event handlers here; if the NumericUpDown behind bar59 reacts to
    /// value changes, that wiring is done elsewhere and survives only as long as the same control
    /// instance is kept in _bar59.
    /// </summary>
    internal virtual NumericUpDown bar59 { [DebuggerNonUserCode()] get => _bar59; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar59 = value; }

    internal virtual TextBox price59 { [DebuggerNonUserCode()] get => _price59; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price59 = value; }

    internal virtual TextBox code59 { [DebuggerNonUserCode()] get => _code59; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code59 = value; }

    internal virtual TextBox percent58 { [DebuggerNonUserCode()] get => _percent58; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent58 = value; }

    internal virtual Button Button67 { [DebuggerNonUserCode()] get => _Button67; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button67 = value; }

    internal virtual TextBox preprice58 { [DebuggerNonUserCode()] get => _preprice58; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice58 = value; }

    internal virtual NumericUpDown percentage58 { [DebuggerNonUserCode()] get => _percentage58; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage58 = value; }

    internal virtual NumericUpDown bar58 { [DebuggerNonUserCode()] get => _bar58; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar58 = value; }

    internal virtual TextBox price58 { [DebuggerNonUserCode()] get => _price58; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price58 = value; }

    internal virtual TextBox code58 { [DebuggerNonUserCode()] get => _code58; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code58 = value; }

    /// <summary>
    /// The 57 group follows the same seven-member layout; Button68 is the button declared with it.
    /// </summary>
    internal virtual TextBox percent57 { [DebuggerNonUserCode()] get => _percent57; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent57 = value; }

    internal virtual Button Button68 { [DebuggerNonUserCode()] get => _Button68; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button68 = value; }

    internal virtual TextBox preprice57 { [DebuggerNonUserCode()] get => _preprice57; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice57 = value; }

    internal virtual NumericUpDown percentage57 { [DebuggerNonUserCode()] get => _percentage57; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage57 = value; }

    internal virtual NumericUpDown bar57 { [DebuggerNonUserCode()] get => _bar57; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar57 = value; }

    internal virtual TextBox price57 { [DebuggerNonUserCode()] get => _price57; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price57 = value; }

    internal virtual TextBox code57 { [DebuggerNonUserCode()] get => _code57; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code57 = value; }

    /// <summary>
    /// The suffixes jump here from 57 to 55, and the 56 group is declared later, after the 66
    /// group, so the declaration order here does not follow the row numbers.
    /// </summary>
    internal virtual TextBox percent55 { [DebuggerNonUserCode()] get => _percent55; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent55 = value; }

    internal virtual Button Button69 { [DebuggerNonUserCode()] get => _Button69; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button69 = value; }

    internal virtual TextBox preprice55 { [DebuggerNonUserCode()] get => _preprice55; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice55 = value; }

    internal virtual NumericUpDown percentage55 { [DebuggerNonUserCode()] get => _percentage55; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage55 = value; }

    internal virtual NumericUpDown bar55 { [DebuggerNonUserCode()] get => _bar55; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar55 = value; }

    internal virtual TextBox price55 { [DebuggerNonUserCode()] get => _price55; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price55 = value; }

    internal virtual TextBox code55 { [DebuggerNonUserCode()] get => _code55; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code55 = value; }

    internal virtual TextBox percent54 { [DebuggerNonUserCode()] get => _percent54; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent54 = value; }

    internal virtual Button Button70 { [DebuggerNonUserCode()] get => _Button70; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button70 = value; }

    internal virtual TextBox preprice54 { [DebuggerNonUserCode()] get => _preprice54; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice54 = value; }

    internal virtual NumericUpDown percentage54 { [DebuggerNonUserCode()] get => _percentage54; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage54 = value; }

    internal virtual NumericUpDown bar54 { [DebuggerNonUserCode()] get => _bar54; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar54 = value; }

    internal virtual TextBox price54 { [DebuggerNonUserCode()] get => _price54; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price54 = value; }

    internal virtual TextBox code54 { [DebuggerNonUserCode()] get => _code54; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code54 = value; }

    internal virtual TextBox percent53 { [DebuggerNonUserCode()] get => _percent53; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent53 = value; }

    internal virtual Button Button71 { [DebuggerNonUserCode()] get => _Button71; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button71 = value; }

    internal virtual TextBox preprice53 { [DebuggerNonUserCode()] get => _preprice53; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice53 = value; }

    internal virtual NumericUpDown percentage53 { [DebuggerNonUserCode()] get => _percentage53; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage53 = value; }

    internal virtual NumericUpDown bar53 { [DebuggerNonUserCode()] get => _bar53; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar53 = value; }

    internal virtual TextBox price53 { [DebuggerNonUserCode()] get => _price53; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price53 = value; }

    internal virtual TextBox code53 { [DebuggerNonUserCode()] get => _code53; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code53 = value; }

    internal virtual TextBox percent52 { [DebuggerNonUserCode()] get => _percent52; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent52 = value; }

    internal virtual Button Button72 { [DebuggerNonUserCode()] get => _Button72; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button72 = value; }

    internal virtual TextBox preprice52 { [DebuggerNonUserCode()] get => _preprice52; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice52 = value; }

    internal virtual NumericUpDown percentage52 { [DebuggerNonUserCode()] get => _percentage52; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage52 = value; }

    internal virtual NumericUpDown bar52 { [DebuggerNonUserCode()] get => _bar52; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar52 = value; }

    internal virtual TextBox price52 { [DebuggerNonUserCode()] get => _price52; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price52 = value; }

    internal virtual TextBox code52 { [DebuggerNonUserCode()] get => _code52; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code52 = value; }

    internal virtual TextBox percent51 { [DebuggerNonUserCode()] get => _percent51; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent51 = value; }

    /// <summary>
    /// Button51 is the only button in this block whose number matches the row suffix it is declared
    /// with.
    /// </summary>
    internal virtual Button Button51 { [DebuggerNonUserCode()] get => _Button51; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button51 = value; }

    internal virtual TextBox preprice51 { [DebuggerNonUserCode()] get => _preprice51; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice51 = value; }

    internal virtual NumericUpDown percentage51 { [DebuggerNonUserCode()] get => _percentage51; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage51 = value; }

    internal virtual NumericUpDown bar51 { [DebuggerNonUserCode()] get => _bar51; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar51 = value; }

    internal virtual TextBox price51 { [DebuggerNonUserCode()] get => _price51; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price51 = value; }

    internal virtual TextBox code51 { [DebuggerNonUserCode()] get => _code51; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code51 = value; }

    /// <summary>
    /// The 66 group comes after 51 and ends the descending run, with Button74 declared among its
    /// members.
    /// </summary>
    internal virtual TextBox percent66 { [DebuggerNonUserCode()] get => _percent66; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent66 = value; }

    internal virtual Button Button74 { [DebuggerNonUserCode()] get => _Button74; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button74 = value; }

    internal virtual TextBox preprice66 { [DebuggerNonUserCode()] get => _preprice66; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice66 = value; }

    internal virtual NumericUpDown percentage66 { [DebuggerNonUserCode()] get => _percentage66; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage66 = value; }

    internal virtual NumericUpDown bar66 { [DebuggerNonUserCode()] get => _bar66; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar66 = value; }

    internal virtual TextBox price66 { [DebuggerNonUserCode()] get => _price66; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price66 = value; }

    internal virtual TextBox code66 { [DebuggerNonUserCode()] get => _code66; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code66 = value; }

    /// <summary>
    /// The 56 group is declared last of the rows, with Button75, and completes the set of suffixes
    /// from 51 to 66 that this block declares.
    /// </summary>
    internal virtual TextBox percent56 { [DebuggerNonUserCode()] get => _percent56; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percent56 = value; }

    internal virtual Button Button75 { [DebuggerNonUserCode()] get => _Button75; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Button75 = value; }

    internal virtual TextBox preprice56 { [DebuggerNonUserCode()] get => _preprice56; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _preprice56 = value; }

    internal virtual NumericUpDown percentage56 { [DebuggerNonUserCode()] get => _percentage56; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _percentage56 = value; }

    internal virtual NumericUpDown bar56 { [DebuggerNonUserCode()] get => _bar56; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _bar56 = value; }

    internal virtual TextBox price56 { [DebuggerNonUserCode()] get => _price56; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _price56 = value; }

    internal virtual TextBox code56 { [DebuggerNonUserCode()] get => _code56; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _code56 = value; }

    /// <summary>
    /// The labels below are plain wrappers with no handlers attached; their numbers are unrelated
    /// to the row suffixes above and should not be read as belonging to any particular row.
    /// </summary>
    internal virtual Label Label61 { [DebuggerNonUserCode()] get => _Label61; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Label61 = value; }

    internal virtual Label Label62 { [DebuggerNonUserCode()] get => _Label62; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Label62 = value; }

    internal virtual Label Label64 { [DebuggerNonUserCode()] get => _Label64; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Label64 = value; }

    internal virtual Label Label65 { [DebuggerNonUserCode()] get => _Label65; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Label65 = value; }

    internal virtual Label Label55 { [DebuggerNonUserCode()] get => _Label55; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Label55 = value; }

    internal virtual Label Label54 { [DebuggerNonUserCode()] get => _Label54; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Label54 = value; }

    /// <summary>
    /// The setter builds a fresh EventHandler for memomenu_Click on every call; removal still works
    /// because delegates compare equal when target and method match, so the -= detaches the handler
    /// added by an earlier assignment. The order matters: detach from the old control, store the
    /// new one, then attach. Assigning null leaves no subscription, and assigning the same control
    /// twice ends with one subscription, not two. Skipping the removal would leave a replaced
    /// control still raising memomenu_Click.
    /// </summary>
    internal virtual ToolStripLabel memomenu { [DebuggerNonUserCode()] get => _memomenu; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set { var value1 = new EventHandler(memomenu_Click); if (_memomenu != null) _memomenu.Click -= value1; _memomenu = value; if (_memomenu != null) _memomenu.Click += value1; } }

    /// <summary>
    /// The separators are stored without any event wiring, like the labels above.
    /// </summary>
    internal virtual ToolStripSeparator ToolStripSeparator1 { [DebuggerNonUserCode()] get => _ToolStripSeparator1; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _ToolStripSeparator1 = value; }

    /// <summary>
    /// Uses the same detach, store, attach sequence as memomenu, but with howtousemenu_Click. Both
    /// null checks mean the first assignment only attaches and a null assignment only detaches.
    /// Because the handler is re-wired only inside this setter, assigning the backing field
    /// _howtousemenu directly would bypass it and leave clicks unhandled or routed to the old
    /// control.
    /// </summary>
    internal virtual ToolStripLabel howtousemenu { [DebuggerNonUserCode()] get => _howtousemenu; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set { var value1 = new EventHandler(howtousemenu_Click); if (_howtousemenu != null) _howtousemenu.Click -= value1; _howtousemenu = value; if (_howtousemenu != null) _howtousemenu.Click += value1; } }

    /// <summary>
    /// The separator is a plain wrapper with no event wiring.
    /// </summary>
    internal virtual ToolStripSeparator ToolStripSeparator3 { [DebuggerNonUserCode()] get => _ToolStripSeparator3; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _ToolStripSeparator3 = value; }

    /// <summary>
    /// Label34 is a plain wrapper whose number does not follow the 61 to 65 labels above.
    /// </summary>
    internal virtual Label Label34 { [DebuggerNonUserCode()] get => _Label34; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Label34 = value; }

    /// <summary>
    /// Label36 closes the block; like every plain property here, its setter locks the form instance
    /// only while the single field assignment runs.
    /// </summary>
    internal virtual Label Label36 { [DebuggerNonUserCode()] get => _Label36; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set => _Label36 = value; }
}
