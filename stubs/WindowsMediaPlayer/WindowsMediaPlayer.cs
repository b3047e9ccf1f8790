// Stand-in for Windows Media Player's ActiveX control (AxWMPLib, WMPLib), a video renderer that
// can't be had here. It holds only the members the wizard uses, plays nothing, and shows the
// name of its current media as text.
using System;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace WMPLib
{
    public interface IWMPMedia
    {
    }

    public interface IWMPControls
    {
        void pause();
    }
}

namespace AxWMPLib
{
    public class AxWindowsMediaPlayer : Control, ISupportInitialize, WMPLib.IWMPControls
    {
        class Media : WMPLib.IWMPMedia
        {
            public string Url;
        }

        WMPLib.IWMPMedia media;

        public WMPLib.IWMPMedia newMedia(string url)
        {
            Media m = new Media();
            m.Url = url;
            return m;
        }

        /// <summary>
        /// The text shown is the file name of the media, taken from a path with backslashes.
        /// </summary>
        public WMPLib.IWMPMedia currentMedia
        {
            get { return media; }
            set
            {
                media = value;
                string url = value == null ? "" : ((Media)value).Url;
                Text = Path.GetFileName(url.Replace('\\', '/'));
                Invalidate();
            }
        }

        public bool stretchToFit { get; set; }

        public WMPLib.IWMPControls Ctlcontrols { get { return this; } }

        /// <summary>
        /// Nothing plays, so there is nothing to pause.
        /// </summary>
        public void pause()
        {
        }

        public AxHost.State OcxState { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            e.Graphics.Clear(Color.Black);
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, Color.White);
        }
    }
}
