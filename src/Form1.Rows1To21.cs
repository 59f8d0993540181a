/*
 * Declares the form's controls as internal virtual properties, mostly TextBox and NumericUpDown
 * controls grouped by a numeric suffix, plus a tool strip, two menu items, a grid and a web
 * browser. Nearly every property is a plain auto-property that only stores its control.
 * WebBrowser0 is the exception: its setter moves four event handlers from the previous browser to
 * the new one, so the form gets events from whichever browser is currently assigned.
 */
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace marketwatcheryahoo
{
    public partial class Form1 : Form
	{
		/// <summary>
		/// code21 is declared separately from the groups below, which run from suffix 11 down to 1.
		/// </summary>
		internal virtual TextBox code21 { get; set; }

		/// <summary>
		/// From here each suffix groups code, price, preprice and percent text boxes with bar and
		/// percentage numeric boxes, and most groups also have a Button.
		/// </summary>
		internal virtual TextBox percent11 { get; set; }

		internal virtual Button Button11 { get; set; }

		internal virtual TextBox preprice11 { get; set; }

		internal virtual NumericUpDown percentage11 { get; set; }

		internal virtual NumericUpDown bar11 { get; set; }

		internal virtual TextBox price11 { get; set; }

		internal virtual TextBox code11 { get; set; }

		internal virtual TextBox percent10 { get; set; }

		internal virtual Button Button10 { get; set; }

		internal virtual TextBox preprice10 { get; set; }

		internal virtual NumericUpDown percentage10 { get; set; }

		internal virtual NumericUpDown bar10 { get; set; }

		internal virtual TextBox price10 { get; set; }

		internal virtual TextBox code10 { get; set; }

		internal virtual TextBox percent9 { get; set; }

		internal virtual Button Button9 { get; set; }

		internal virtual TextBox preprice9 { get; set; }

		internal virtual NumericUpDown percentage9 { get; set; }

		internal virtual NumericUpDown bar9 { get; set; }

		internal virtual TextBox price9 { get; set; }

		internal virtual TextBox code9 { get; set; }

		internal virtual TextBox percent8 { get; set; }

		internal virtual Button Button8 { get; set; }

		internal virtual TextBox preprice8 { get; set; }

		internal virtual NumericUpDown percentage8 { get; set; }

		internal virtual NumericUpDown bar8 { get; set; }

		internal virtual TextBox price8 { get; set; }

		internal virtual TextBox code8 { get; set; }

		internal virtual TextBox percent7 { get; set; }

		internal virtual Button Button7 { get; set; }

		internal virtual TextBox preprice7 { get; set; }

		internal virtual NumericUpDown percentage7 { get; set; }

		internal virtual NumericUpDown bar7 { get; set; }

		internal virtual TextBox price7 { get; set; }

		internal virtual TextBox code7 { get; set; }

		/// <summary>
		/// Group 6 declares no Button, so code that looks up a button by suffix has no Button6
		/// property here.
		/// </summary>
		internal virtual TextBox percent6 { get; set; }

		internal virtual TextBox preprice6 { get; set; }

		internal virtual NumericUpDown percentage6 { get; set; }

		internal virtual NumericUpDown bar6 { get; set; }

		internal virtual TextBox price6 { get; set; }

		internal virtual TextBox code6 { get; set; }

		internal virtual TextBox percent5 { get; set; }

		internal virtual Button Button5 { get; set; }

		internal virtual TextBox preprice5 { get; set; }

		internal virtual NumericUpDown percentage5 { get; set; }

		internal virtual NumericUpDown bar5 { get; set; }

		internal virtual TextBox price5 { get; set; }

		internal virtual TextBox code5 { get; set; }

		internal virtual TextBox percent4 { get; set; }

		internal virtual Button Button4 { get; set; }

		internal virtual TextBox preprice4 { get; set; }

		internal virtual NumericUpDown percentage4 { get; set; }

		internal virtual NumericUpDown bar4 { get; set; }

		internal virtual TextBox price4 { get; set; }

		internal virtual TextBox code4 { get; set; }

		internal virtual TextBox percent3 { get; set; }

		internal virtual Button Button3 { get; set; }

		internal virtual TextBox preprice3 { get; set; }

		internal virtual NumericUpDown percentage3 { get; set; }

		internal virtual NumericUpDown bar3 { get; set; }

		internal virtual TextBox price3 { get; set; }

		internal virtual TextBox code3 { get; set; }

		internal virtual TextBox percent2 { get; set; }

		internal virtual Button Button2 { get; set; }

		internal virtual TextBox preprice2 { get; set; }

		internal virtual NumericUpDown percentage2 { get; set; }

		internal virtual NumericUpDown bar2 { get; set; }

		internal virtual TextBox price2 { get; set; }

		internal virtual TextBox code2 { get; set; }

		internal virtual TextBox percent1 { get; set; }

		/// <summary>
		/// ToolStrip1 is declared among the group 1 controls, but it is a form-level strip and not
		/// part of any group.
		/// </summary>
		internal virtual ToolStrip ToolStrip1 { get; set; }

		internal virtual Button Button1 { get; set; }

		internal virtual TextBox preprice1 { get; set; }

		internal virtual NumericUpDown percentage1 { get; set; }

		internal virtual NumericUpDown bar1 { get; set; }

		internal virtual TextBox price1 { get; set; }

		internal virtual TextBox code1 { get; set; }

		/// <summary>
		/// bartypesettingmenu and bartypemenu are plain auto-properties, so assigning them
		/// subscribes no events, unlike WebBrowser0.
		/// </summary>
		internal virtual ToolStripMenuItem bartypesettingmenu { get; set; }

		internal virtual ToolStripComboBox bartypemenu { get; set; }

		/// <summary>
		/// Backed by _WebBrowser0 so that the setter can compare the old and new browser before
		/// replacing it.
		/// </summary>
		internal virtual WebBrowser WebBrowser0
		{
			[DebuggerNonUserCode]
			get
			{
				return this._WebBrowser0;
			}
			// Synchronized makes the setter lock on the form instance, so two threads cannot
			// interleave the detach and attach steps.
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				// Detaching first stops a replaced browser from still calling DocumentCompleted,
				// ProgressChanged, Navigated and Navigating handlers on this form.
				if (this._WebBrowser0 != null)
				{
					this._WebBrowser0.DocumentCompleted -= this.webBrowser0_documentcompleted;
					this._WebBrowser0.ProgressChanged -= this.webBrowser0_progresschanged;
					this._WebBrowser0.Navigated -= this.webBrowser0_Navigated;
					this._WebBrowser0.Navigating -= this.webBrowser0_Navigating;
				}
				// The field is swapped only after the old handlers are removed, so the removal
				// targets the browser that actually holds them.
				this._WebBrowser0 = value;
				// Assigning null only detaches, leaving no browser and no subscriptions. Assigning
				// the same browser again detaches and then reattaches, so each handler stays
				// subscribed exactly once.
				if (this._WebBrowser0 != null)
				{
					this._WebBrowser0.DocumentCompleted += this.webBrowser0_documentcompleted;
					this._WebBrowser0.ProgressChanged += this.webBrowser0_progresschanged;
					this._WebBrowser0.Navigated += this.webBrowser0_Navigated;
					this._WebBrowser0.Navigating += this.webBrowser0_Navigating;
				}
			}
		}

		/// <summary>
		/// DataGridView1 is a plain auto-property, so assigning it wires no events.
		/// </summary>
		internal virtual DataGridView DataGridView1 { get; set; }
	}
}
