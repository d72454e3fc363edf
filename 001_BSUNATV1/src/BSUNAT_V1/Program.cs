/*
 * Runs the BSUNAT form; STAThread is needed by its COM-based WebBrowser.
 */
using System;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new BSUNAT());
        }
    }
}
