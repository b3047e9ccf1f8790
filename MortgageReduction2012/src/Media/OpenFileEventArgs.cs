/*
 * Event argument types for opening, playing, pausing, stopping and closing a file and for
 * reporting an error; only the open and error kinds carry data, a file name and a numeric error
 * code, read-only after construction.
 */
using System;

namespace Media
{
	public class OpenFileEventArgs : EventArgs
	{
		public readonly string FileName;

		public OpenFileEventArgs(string filename)
		{
			FileName = filename;
		}
	}

	public class PlayFileEventArgs : EventArgs
	{
		public PlayFileEventArgs()
		{
		}
	}

	public class PauseFileEventArgs : EventArgs
	{
		public PauseFileEventArgs()
		{
		}
	}

	public class StopFileEventArgs : EventArgs
	{
		public StopFileEventArgs()
		{
		}
	}

	public class CloseFileEventArgs : EventArgs
	{
		public CloseFileEventArgs()
		{
		}
	}

	public class ErrorEventArgs : EventArgs
	{
		public readonly long ErrNum;

		public ErrorEventArgs(long Err)
		{
			ErrNum = Err;
		}
	}
}
