using System;
using System.Windows.Forms;

namespace HookExample
{
    /// <summary>
    /// Shows a window, asks a cabinet question with Hook.TopMostMessageBox and prints the answer:
    /// press 1 for Yes or 2 for No.
    /// </summary>
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Form form = new Form();
            form.Text = "Hook example";
            form.Show();

            DialogResult answer = Hook.TopMostMessageBox.Show(form, "Exit to Windows?", "Hook example");
            Console.WriteLine(answer);
        }
    }
}
