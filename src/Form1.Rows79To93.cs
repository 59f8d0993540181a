/*
 * Exposes rows 79 to 93 of the per-stock grid as virtual properties over backing fields, each
 * holding one designer control. Every getter returns its field directly, and every setter stores
 * the new reference while holding the form's monitor. No accessor validates, wires events, adds a
 * control to the form or disposes the control it replaces. Rows 91 and 81 have no members here,
 * and row 79 has only its percent box and a button. Button numbers rise as row numbers fall, so
 * code that finds a row's controls by building names from the row number has to allow for these
 * gaps and for the mismatched button suffixes.
 */
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
namespace marketwatcheryahoo
{
	public partial class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// These accessors wrap designer-created controls for the row numbered 93. The property is
		/// virtual, so a derived form can replace any control without touching the designer code.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent93 {
			// DebuggerNonUserCode makes the debugger step over this accessor, so stepping through
			// form code never stops inside these one-line wrappers.
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent93; }
			// Synchronized on an instance setter locks the whole form instance. Two threads
			// assigning different controls at once will run one after the other. The getter takes
			// no lock, so a read can run while a write is in progress.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent93 = value; }
		}
		/// <summary>
		/// Button numbers run against the row numbers, from Button83 in row 93's block to Button95
		/// in row 79's block. Adding row and button numbers gives 176 for rows 93 and 92, 175 for
		/// rows 90 to 82, and 174 for rows 80 and 79. No single offset therefore turns a row number
		/// into its button's name.
		/// </summary>
		internal virtual System.Windows.Forms.Button Button83 {
			// The getter returns the field as it stands. Before a control is assigned, or after
			// null is assigned, it yields null, and any member access on the result throws
			// NullReferenceException.
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button83; }
			// Unlike the WebBrowser0 setter, this one wires no events. A new Button assigned here
			// has no Click handler until the caller attaches one.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button83 = value; }
		}
		/// <summary>
		/// The row-93 group is code93, price93, preprice93, percent93, percentage93, bar93 and one
		/// button. Any logic that walks the rows must keep all these suffixes in step.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox preprice93 {
			// The getter takes no lock, but a reference read in .NET is atomic. A reader racing a
			// setter therefore gets either the old control or the new one, never a mixture.
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice93; }
			// Synchronized uses the form object itself as the monitor. That monitor is shared with
			// every other synchronized setter here, with the WebBrowser0 setter, and with any
			// lock(this) on the form, so this call waits while any of them holds it.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice93 = value; }
		}
		/// <summary>
		/// percentage93 and bar93 are NumericUpDown controls, so their values are decimals limited
		/// to the control's Minimum and Maximum. Text typed outside that range is clamped or
		/// rejected by the control before code reads Value.
		/// </summary>
		internal virtual System.Windows.Forms.NumericUpDown percentage93 {
			// The property hands out the control rather than its Value. A caller that reads Value
			// later sees whatever the user has set by then.
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage93; }
			// The reference is stored, not copied, so the caller and the property share one
			// control. A Minimum, Maximum or Value change made through either is visible through
			// the other.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage93 = value; }
		}
		/// <summary>
		/// bar93 has the same type and accessor shape as percentage93 and differs only in its
		/// backing field. A setter that writes the wrong field would leave the two spinners
		/// cross-wired with no error.
		/// </summary>
		internal virtual System.Windows.Forms.NumericUpDown bar93 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar93; }
			// Assigning a new NumericUpDown does not copy the old control's Minimum, Maximum or
			// Value. The replacement starts with its own settings.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar93 = value; }
		}
		/// <summary>
		/// price93 and preprice93 are plain TextBoxes, so their contents are free text. Any
		/// arithmetic on them has to parse the text and handle an empty or non-numeric entry.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox price93 {
			// Getting the control does not read or parse its Text, so an empty box comes back as a
			// valid control with empty text.
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price93; }
			// Only the field changes here. A replacement TextBox is not added to any Controls
			// collection or positioned, so it stays off-screen unless the caller places it. The
			// previous control is neither removed nor disposed.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price93 = value; }
		}
		/// <summary>
		/// code93 is a plain TextBox like price93, so nothing in this accessor trims the code,
		/// changes its case or checks its length before it is read.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox code93 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code93; }
			// Nothing stops one control being assigned to code93 and to another property as well.
			// Both properties would then return that same control.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code93 = value; }
		}
		/// <summary>
		/// Row 92 repeats row 93's layout of seven members in the same order: percent box, button,
		/// preprice box, percentage spinner, bar spinner, price box and code box. Every full row
		/// down to row 80 keeps that order.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent92 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent92; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent92 = value; }
		}
		/// <summary>
		/// Button84 continues the rising button sequence. Its sum with row 92 is 176, the same as
		/// Button83 with row 93.
		/// </summary>
		internal virtual System.Windows.Forms.Button Button84 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button84; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button84 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice92 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice92; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice92 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage92 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage92; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage92 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar92 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar92; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar92 = value; }
		}
		/// <summary>
		/// price92 and preprice92 are separate controls, so writing one never changes the other's
		/// text.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox price92 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price92; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price92 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code92 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code92; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code92 = value; }
		}
		/// <summary>
		/// The block after code92 is row 90. No member here carries suffix 91, so a pass from 93
		/// down to 79 finds nothing for row 91 in this file.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent90 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent90; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent90 = value; }
		}
		/// <summary>
		/// From row 90 down to row 85 the row and button numbers sum to 175, so the names mirror
		/// each other. Row 90's block holds Button85 and row 85's holds Button90, and the same
		/// holds for 89 and 86 and for 88 and 87. Match a button by its position in a block, not by
		/// its suffix.
		/// </summary>
		internal virtual System.Windows.Forms.Button Button85 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button85; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button85 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice90 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice90; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice90 = value; }
		}
		/// <summary>
		/// Each row's percentage spinner is a separate instance. Changing percentage90 has no
		/// effect on any other row's spinner.
		/// </summary>
		internal virtual System.Windows.Forms.NumericUpDown percentage90 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage90; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage90 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar90 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar90; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar90 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price90 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price90; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price90 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code90 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code90; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code90 = value; }
		}
		/// <summary>
		/// Row 89 starts the next block of seven. Its button, Button86, has the same mirror
		/// relation to row 86, whose block declares Button89.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent89 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent89; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent89 = value; }
		}
		internal virtual System.Windows.Forms.Button Button86 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button86; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button86 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice89 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice89; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice89 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage89 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage89; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage89 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar89 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar89; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar89 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price89 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price89; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price89 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code89 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code89; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code89 = value; }
		}
		/// <summary>
		/// Row 88 begins here with Button87. The next block, row 87, holds Button88, so these two
		/// neighbouring rows carry each other's button suffix.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent88 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent88; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent88 = value; }
		}
		internal virtual System.Windows.Forms.Button Button87 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button87; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button87 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice88 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice88; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice88 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage88 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage88; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage88 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar88 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar88; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar88 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price88 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price88; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price88 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code88 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code88; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code88 = value; }
		}
		internal virtual System.Windows.Forms.TextBox percent87 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent87; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent87 = value; }
		}
		/// <summary>
		/// Button88 sits in row 87's block because of the sum-175 mirroring. Code that looks up
		/// Button88 expecting row 88 gets row 87's button.
		/// </summary>
		internal virtual System.Windows.Forms.Button Button88 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button88; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button88 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice87 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice87; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice87 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage87 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage87; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage87 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar87 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar87; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar87 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price87 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price87; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price87 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code87 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code87; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code87 = value; }
		}
		/// <summary>
		/// Row 86 pairs with Button89, the mirror of row 89's Button86.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent86 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent86; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent86 = value; }
		}
		internal virtual System.Windows.Forms.Button Button89 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button89; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button89 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice86 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice86; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice86 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage86 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage86; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage86 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar86 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar86; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar86 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price86 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price86; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price86 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code86 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code86; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code86 = value; }
		}
		/// <summary>
		/// Row 85 pairs with Button90, which completes the mirrored run. Below this row each button
		/// still sums to 175, but its partner row falls outside the run.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent85 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent85; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent85 = value; }
		}
		internal virtual System.Windows.Forms.Button Button90 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button90; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button90 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice85 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice85; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice85 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage85 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage85; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage85 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar85 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar85; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar85 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price85 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price85; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price85 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code85 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code85; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code85 = value; }
		}
		/// <summary>
		/// Row 84 holds Button91. The row with suffix 91 has no members in this file, so there is
		/// no mirrored block for this button to pair with.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent84 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent84; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent84 = value; }
		}
		internal virtual System.Windows.Forms.Button Button91 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button91; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button91 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice84 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice84; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice84 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage84 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage84; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage84 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar84 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar84; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar84 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price84 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price84; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price84 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code84 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code84; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code84 = value; }
		}
		/// <summary>
		/// Row 83 holds Button92, a sum of 175. Row 92's button is Button84, with a sum of 176, so
		/// the mirror does not carry up into the upper rows.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent83 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent83; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent83 = value; }
		}
		internal virtual System.Windows.Forms.Button Button92 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button92; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button92 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice83 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice83; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice83 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage83 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage83; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage83 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar83 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar83; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar83 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price83 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price83; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price83 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code83 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code83; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code83 = value; }
		}
		/// <summary>
		/// Row 82 holds Button93, which is the suffix of the first row in this file. Searching for
		/// "93" by name therefore matches both row 93's controls and a button declared ten rows
		/// lower.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent82 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent82; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent82 = value; }
		}
		internal virtual System.Windows.Forms.Button Button93 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button93; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button93 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice82 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice82; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice82 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown percentage82 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage82; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage82 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar82 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar82; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar82 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price82 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price82; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price82 = value; }
		}
		internal virtual System.Windows.Forms.TextBox code82 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code82; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code82 = value; }
		}
		/// <summary>
		/// Row 81 is skipped between code82 and percent80. From here the row-plus-button sum drops
		/// to 174: 80 plus 94, then 79 plus 95.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent80 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent80; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent80 = value; }
		}
		internal virtual System.Windows.Forms.Button Button94 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button94; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button94 = value; }
		}
		internal virtual System.Windows.Forms.TextBox preprice80 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _preprice80; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _preprice80 = value; }
		}
		/// <summary>
		/// percentage80 follows the same accessor shape as the rows above, so its setter also takes
		/// the form's monitor and stores the reference unchanged.
		/// </summary>
		internal virtual System.Windows.Forms.NumericUpDown percentage80 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percentage80; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percentage80 = value; }
		}
		internal virtual System.Windows.Forms.NumericUpDown bar80 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _bar80; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _bar80 = value; }
		}
		internal virtual System.Windows.Forms.TextBox price80 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _price80; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _price80 = value; }
		}
		/// <summary>
		/// code80 is the last code box in this file. Row 79 declares no code box here, so a loop
		/// that reads every row's code has to get row 79's from another member or treat it as
		/// absent.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox code80 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _code80; }
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _code80 = value; }
		}
		/// <summary>
		/// Only the percent field and button for row 79 are declared here. Its other controls, if
		/// any, are declared elsewhere in the partial class.
		/// </summary>
		internal virtual System.Windows.Forms.TextBox percent79 {
			// The getter can return null just like the others. Row 79's percent box is the only
			// control for that row in this block.
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _percent79; }
			// This setter locks the form object like every other setter here, so replacing
			// percent79 waits for any in-progress WebBrowser0 swap.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _percent79 = value; }
		}
		/// <summary>
		/// Button95 is the highest button number and sits beside the lowest row, 79, giving the sum
		/// of 174.
		/// </summary>
		internal virtual System.Windows.Forms.Button Button95 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button95; }
			// The last setter in the file, like the rest, stores the reference without checking
			// for null or for a duplicate assignment.
			[MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
			set { _Button95 = value; }
		}
	}
}
