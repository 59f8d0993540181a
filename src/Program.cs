namespace marketwatcheryahoo
{
    internal static class Program
    {
        [System.STAThread]
        private static void Main()
        {
            Form1 form = new Form1();
            // The process ends once the closed form is disposed: after スタート, Mono's DoEvents in the sweep's
            // loops drops the quit message that would end Application.Run.
            form.Disposed += (sender, e) => System.Environment.Exit(0);
            System.Windows.Forms.Application.Run(form);
        }
    }
}
