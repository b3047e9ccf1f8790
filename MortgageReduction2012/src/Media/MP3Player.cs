// The journey system's MP3 player. It reads the file for real (NLayer) to learn its length,
// and keeps the playing position with the clock. No sound device is driven here: nothing is
// heard, the position only moves as if the file were playing.
using System;
using System.Diagnostics;
using System.IO;
using NLayer;

namespace Media
{
	public class MP3Player
	{
		public delegate void StopFileEventHandler(object sender, StopFileEventArgs e);

		public event StopFileEventHandler StopFile;

		private readonly Stopwatch clock = new Stopwatch();
		private System.Windows.Forms.Timer watch = null;
		private long length = 0;

		/// <summary>
		/// Length of the opened file in milliseconds.
		/// </summary>
		public long AudioLength { get { return length; } }

		/// <summary>
		/// Playing position in milliseconds, never past the length.
		/// </summary>
		public long CurrentPosition { get { return Math.Min(clock.ElapsedMilliseconds, length); } }

		/// <summary>
		/// Throws on a missing file, or on one that holds no MP3 frames.
		/// </summary>
		public void Open(string path)
		{
			Close();
			using (MpegFile file = new MpegFile(path))
				length = (long)file.Duration.TotalMilliseconds;
			if (length <= 0)
				throw new InvalidDataException("Not an MP3 file: " + path);
		}

		public void Play()
		{
			if (watch == null)
			{
				// Created on the caller's thread, so StopFile is raised on the form's thread.
				watch = new System.Windows.Forms.Timer();
				watch.Interval = 50;
				watch.Tick += new EventHandler(OnWatch);
			}
			clock.Start();
			watch.Start();
		}

		public void Pause()
		{
			clock.Stop();
		}

		public bool isPaused()
		{
			return !clock.IsRunning;
		}

		public void Close()
		{
			clock.Reset();
			length = 0;
			if (watch == null)
				return;
			watch.Dispose();
			watch = null;
		}

		private void OnWatch(object sender, EventArgs e)
		{
			if (CurrentPosition < length)
				return;
			watch.Stop();
			clock.Stop();
			if (StopFile != null)
				StopFile(this, new StopFileEventArgs());
		}
	}
}
