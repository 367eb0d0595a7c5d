/*
 * Runs a new Form1 as the program's main window until that window closes.
 */
using System.Windows.Forms;

namespace UsbUNIV_IOM
{
	static class Program
	{
		static void Main()
		{
			Application.Run(new Form1());
		}
	}
}
