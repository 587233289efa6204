/*
 * Starts the Windows Forms application on a single-threaded apartment thread with visual styles,
 * running Form1 until it closes.
 */
using System;
using System.Windows.Forms;

namespace VideoCapture_VBNet_Demo
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Application.Run(new Form1());
        }
    }
}
