/*
 * Keeps the user's place in a step-by-step sequence of windows and stores it as XML in a settings
 * file under the user's Documents folder. A single shared instance is loaded when it is first
 * needed. Advance moves to the next step, and ShowWindow replaces the open window with the one for
 * the current step. Most changes to the state end with a save. If the file is missing or cannot be
 * read, Load gives default values marked as new.
 */
using System;
using System.IO;
using System.Windows.Forms;
using System.Xml.Serialization;

namespace MortgageReduction2012
{
	public class Progress
	{
		/// <summary>
		/// Private, so XmlSerializer does not write it; it holds the window opened for the current
		/// step.
		/// </summary>
		private Form form = null;
		public bool debug = false;

		public bool startup = true;
		public bool started = false;
		public int quote = 0;
		public bool enable = true;
		public ProgressWindow Window = ProgressWindow.Step1;
		public bool delay = false;
		public int delaydays = 0;


		public int progress = 0;
		public int reminder = 0;
		public bool showreminder = false;
		public int warningday = 20;
		public bool warninghamp = false;


		/// <summary>
		/// Left out of the XML, so a loaded file never sets it; only Load's fallback sets it to
		/// true.
		/// </summary>
		[XmlIgnore]
		public bool realynew = false;

		public void CloseWindow()
		{
			if (form == null) return;
			form.Close();
			form = null;
		}

		public void ShowWindow()
		{
			CloseWindow();
			// Before the sequence starts, only the start window opens, and the method returns
			// without saving or hiding the startup form.
			if(!started)
			{
				form = new FormStart();
				return;
			}

			switch(Window)
			{
			case ProgressWindow.Step1:
				form = new FormStep1();
				break;
			case ProgressWindow.Step2:
				form = new FormStep2();
				break;
			case ProgressWindow.Step3:
				form = new FormStep3();
				break;
			case ProgressWindow.Journey:
				form = new FormJourney();
				break;
			case ProgressWindow.JourneyFax:
				form = new FormJourneyFax();
				break;
			}
			Save();
			FormStartup.me.Hide();
			FormStartup.me.ShowQuote();

		}

		public void Advance()
		{
			if(!started)
			{
				Window = ProgressWindow.Step1;
				started = true;
				TimeStart = DateTime.Now;
			}
			else
			switch(Window)
			{
			case ProgressWindow.Step1:
				Window = ProgressWindow.Step2;
				break;
			case ProgressWindow.Step2:
				Window = ProgressWindow.Step3;
				break;
			case ProgressWindow.Step3:
				Window = ProgressWindow.Journey;
				break;
			case ProgressWindow.Journey:
				started = false;
				break;
			case ProgressWindow.JourneyFax:
				Window = ProgressWindow.Journey;
				break;
			}
			// ShowWindow saves only when the sequence has started, so this Save also covers the
			// case where Journey has just ended.
			ShowWindow();
			Save();
		}

		public DateTime TimeStart;
		public DateTime TimeDelayStart;

		public int JourneyDays()
		{
			if (!started) return 0;
			// Counts whole days only; for example, a start 2.5 days ago gives 2.
			return DateTime.Now.Subtract(TimeStart).Days;
		}

		public void Delay(int days)
		{
			delay = true;
			delaydays = days;
			TimeDelayStart = DateTime.Now;
			Save();
		}

		/// <summary>
		/// Returns to Step1 with started set and a new start time, but closes the open window
		/// without opening another.
		/// </summary>
		public void Restart()
		{
			startup = true;
			started = true;
			quote = 0;
			enable = true;
			Window = ProgressWindow.Step1;
			delay = false;
			delaydays = 0;

			progress = 0;
			reminder = 0;
			showreminder = false;
			warningday = 20;
			warninghamp = false;

			TimeStart = DateTime.Now;
			CloseWindow();
			Save();
		}

		public void ToggleEnable()
		{
			enable = !enable;
		}

		public void Save()
		{
			string startPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments);
			string path = startPath + "\\Mortgage Reduction Files\\settings.xml";

			try
			{
				XmlSerializer serializer = new XmlSerializer(GetType());
				// The Documents subfolder must already exist; any write failure is swallowed, so
				// nothing is saved.
				TextWriter textWriter = new StreamWriter(path);
				serializer.Serialize(textWriter, this);
				textWriter.Close();
			}
			catch { }
		}

		public static Progress Load()
		{
			string startPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments);
			string path = startPath + "\\Mortgage Reduction Files\\settings.xml";
			TextReader textReader = null;
			try
			{
				XmlSerializer serializer = new XmlSerializer(typeof(Progress));
				textReader = new StreamReader(path);
				Progress progress = (Progress)serializer.Deserialize(textReader);
				textReader.Close();
				return progress;
			}
			catch
			{
				// A missing or unreadable file gives default values; the reader is closed so Save can write.
				if (textReader != null) textReader.Close();
				Progress progress = new Progress();
				progress.realynew = true;
				return progress;
			}
		}


		/// <summary>
		/// Filled by Load when the type's static fields are initialized, before me is first read.
		/// </summary>
		static public Progress me = Load();
	}
}
