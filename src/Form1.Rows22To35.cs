namespace marketwatcheryahoo
{
	public partial class Form1
{
	internal virtual System.Windows.Forms.TextBox preprice35 {
	get{ return _preprice35; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice35 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage35 {
	get{ return _percentage35; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage35 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar35 {
	get{ return _bar35; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar35 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price35 {
	get{ return _price35; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price35 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code35 {
	get{ return _code35; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code35 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent34 {
	get{ return _percent34; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent34 = value; }
    }

	internal virtual System.Windows.Forms.Button Button34 {
	get{ return _Button34; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button34 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice34 {
	get{ return _preprice34; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice34 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage34 {
	get{ return _percentage34; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage34 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar34 {
	get{ return _bar34; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar34 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price34 {
	get{ return _price34; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price34 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code34 {
	get{ return _code34; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code34 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent33 {
	get{ return _percent33; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent33 = value; }
    }

	internal virtual System.Windows.Forms.Button Button33 {
	get{ return _Button33; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button33 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice33 {
	get{ return _preprice33; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice33 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage33 {
	get{ return _percentage33; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage33 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar33 {
	get{ return _bar33; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar33 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price33 {
	get{ return _price33; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price33 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code33 {
	get{ return _code33; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code33 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent32 {
	get{ return _percent32; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent32 = value; }
    }

	internal virtual System.Windows.Forms.Button Button32 {
	get{ return _Button32; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button32 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice32 {
	get{ return _preprice32; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice32 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage32 {
	get{ return _percentage32; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage32 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar32 {
	get{ return _bar32; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar32 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price32 {
	get{ return _price32; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price32 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code32 {
	get{ return _code32; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code32 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent30 {
	get{ return _percent30; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent30 = value; }
    }

	internal virtual System.Windows.Forms.Button Button30 {
	get{ return _Button30; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button30 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice30 {
	get{ return _preprice30; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice30 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage30 {
	get{ return _percentage30; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage30 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar30 {
	get{ return _bar30; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar30 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price30 {
	get{ return _price30; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price30 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code30 {
	get{ return _code30; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code30 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent29 {
	get{ return _percent29; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent29 = value; }
    }

	internal virtual System.Windows.Forms.Button Button29 {
	get{ return _Button29; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button29 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice29 {
	get{ return _preprice29; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice29 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage29 {
	get{ return _percentage29; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage29 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar29 {
	get{ return _bar29; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar29 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price29 {
	get{ return _price29; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price29 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code29 {
	get{ return _code29; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code29 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent28 {
	get{ return _percent28; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent28 = value; }
    }

	internal virtual System.Windows.Forms.Button Button28 {
	get{ return _Button28; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button28 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice28 {
	get{ return _preprice28; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice28 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage28 {
	get{ return _percentage28; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage28 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar28 {
	get{ return _bar28; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar28 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price28 {
	get{ return _price28; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price28 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code28 {
	get{ return _code28; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code28 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent27 {
	get{ return _percent27; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent27 = value; }
    }

	internal virtual System.Windows.Forms.Button Button27 {
	get{ return _Button27; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button27 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice27 {
	get{ return _preprice27; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice27 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage27 {
	get{ return _percentage27; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage27 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar27 {
	get{ return _bar27; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar27 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price27 {
	get{ return _price27; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price27 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code27 {
	get{ return _code27; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code27 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent26 {
	get{ return _percent26; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent26 = value; }
    }

	internal virtual System.Windows.Forms.Button Button26 {
	get{ return _Button26; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button26 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice26 {
	get{ return _preprice26; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice26 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage26 {
	get{ return _percentage26; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage26 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar26 {
	get{ return _bar26; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar26 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price26 {
	get{ return _price26; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price26 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code26 {
	get{ return _code26; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code26 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent25 {
	get{ return _percent25; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent25 = value; }
    }

	internal virtual System.Windows.Forms.Button Button25 {
	get{ return _Button25; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button25 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice25 {
	get{ return _preprice25; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice25 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage25 {
	get{ return _percentage25; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage25 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar25 {
	get{ return _bar25; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar25 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price25 {
	get{ return _price25; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price25 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code25 {
	get{ return _code25; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code25 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent24 {
	get{ return _percent24; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent24 = value; }
    }

	internal virtual System.Windows.Forms.Button Button24 {
	get{ return _Button24; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button24 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice24 {
	get{ return _preprice24; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice24 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage24 {
	get{ return _percentage24; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage24 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar24 {
	get{ return _bar24; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar24 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price24 {
	get{ return _price24; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price24 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code24 {
	get{ return _code24; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code24 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent23 {
	get{ return _percent23; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent23 = value; }
    }

	internal virtual System.Windows.Forms.Button Button23 {
	get{ return _Button23; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button23 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice23 {
	get{ return _preprice23; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice23 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage23 {
	get{ return _percentage23; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage23 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown bar23 {
	get{ return _bar23; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _bar23 = value; }
    }

	internal virtual System.Windows.Forms.TextBox price23 {
	get{ return _price23; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _price23 = value; }
    }

	internal virtual System.Windows.Forms.TextBox code23 {
	get{ return _code23; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _code23 = value; }
    }

	internal virtual System.Windows.Forms.TextBox percent22 {
	get{ return _percent22; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percent22 = value; }
    }

	internal virtual System.Windows.Forms.Button Button22 {
	get{ return _Button22; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _Button22 = value; }
    }

	internal virtual System.Windows.Forms.TextBox preprice22 {
	get{ return _preprice22; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _preprice22 = value; }
    }

	internal virtual System.Windows.Forms.NumericUpDown percentage22 {
	get{ return _percentage22; }
	[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
	set{ _percentage22 = value; }
    }
}

}
