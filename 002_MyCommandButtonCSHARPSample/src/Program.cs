/*
 * Starts the application by running frmMain2's message loop until that form closes.
 */
using System;
using System.Windows.Forms;

namespace MyCommandButton_CSHARP_Sample
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.Run(new frmMain2());
        }
    }
}
