using System.IO;

namespace Media
{
	public class Parse
	{
		/// <summary>
		/// The recording's name: the last part of a path with backslashes, without its extension.
		/// For example "C:\App\MP3s\fax.mp3" gives "fax".
		/// </summary>
		public string ParseFileName(string path)
		{
			string name = path.Substring(path.LastIndexOfAny(new char[] { '\\', '/' }) + 1);
			return Path.GetFileNameWithoutExtension(name);
		}
	}
}
