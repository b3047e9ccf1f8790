/*
 * Entry point that allows only one running copy. A named mutex, owned when it is created, shows
 * whether this is the first instance, and only then is the startup form run.
 */
using System;
using System.Windows.Forms;
using System.Diagnostics;
using System.Threading;

namespace MortgageReduction2012
{
	static class Program
	{
		/// <summary>
		/// The main entry point for the application.
		/// </summary>
		[STAThread]
		static void Main()
		{
			bool bFirstInstance;
            using (Mutex mutex = new Mutex(true, "MortgageReduction2011", out bFirstInstance))
            {
				if (bFirstInstance)
				{
					Application.EnableVisualStyles();
					Application.SetCompatibleTextRenderingDefault(false);

					// Run blocks until the application exits, so the using block keeps the mutex
					// held for the whole session.
					Application.Run(new FormStartup());
				}
				else
				{
	                Process thisProc = Process.GetCurrentProcess();
	                Process other = null;
					// Finds the first process with the same process name but a different id, and
					// stops the search there.
					foreach (Process p in Process.GetProcessesByName(thisProc.ProcessName))
					{
						if (p.Id != thisProc.Id)
						{
	                        other = p;
							break;
						}
	                }
				}
            }
		}
	}
}
