/*
 * Plays one audio file at a time through an MP3Player in a small window that stays on top, showing
 * the file's name and the time left, with pause/resume and stop buttons. A single shared instance
 * in me is built when the type is first used, and the constructor shows it. PlaySound works as a
 * toggle: a call while a player exists stops playback, and otherwise it opens and plays the given
 * path. Stop is reached from the stop button, the player's StopFile event and the form's closing.
 * Closing is cancelled, so the same instance is hidden and reused.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using Media;
using System.Drawing;

namespace MortgageReduction2012
{
    public class FormAudioPlayer : Form
    {
        #region var
        /// <summary>
        /// Null means nothing is loaded, and every handler returns early in that case.
        /// </summary>
        private MP3Player audio = null;
        public static FormAudioPlayer me = new FormAudioPlayer();
        #endregion

        #region var
        public void Stop()
        {
            if (audio == null)
                return;

            audio.Close();
            audio = null;
            this.Hide();
        }

        public void PlaySound(string s)
        {
            // A call while a player exists only stops it and ignores s, so the same call both
            // starts and ends playback.
            if (audio != null)
            {
                Stop();
            }
            else
            {
                if (s == "")
                    return;
                try
                {
                    audio = new MP3Player();
                    audio.Open(s);
                    audio.Play();

                    // Subscribed only after Open and Play return, so a start that throws leaves no
                    // handler attached.
                    audio.StopFile += new MP3Player.StopFileEventHandler(OnStop);

                }
                catch
                {
                    // Any failure while opening or playing drops the player, so the next request
                    // plays, and hides the form and skips the label updates.
                    audio = null;
                    me.Hide();
                    return;
                }

                // A new file starts in the playing state, so the button shows the PlayPause image,
                // matching what bPause_Click sets on resume.
                bPause.DefaultImage = global::MortgageReduction2012.Properties.Resources.PlayPause;
                me.lTime.Text = "";

                Parse p = new Parse();

                me.lName.Text = p.ParseFileName(s);

                me.Show();
            }
        }
        #endregion
        private System.ComponentModel.IContainer components = null;

        public FormAudioPlayer()
        {
            InitializeComponent();

            this.Show();
        }

        protected void OnStop(object sender, StopFileEventArgs sea)
        {
            Stop();
        }

        #region events

        private void bStop_Click(object sender, EventArgs e)
        {
            Stop();
        }

        private void bPause_Click(object sender, EventArgs e)
        {
            if (audio == null)
                return;

            // Flips between playing and paused, and swaps the button image so PlayPause marks
            // playing and PlayPlay marks paused.
            if (audio.isPaused())
            {
                audio.Play();
                bPause.DefaultImage = global::MortgageReduction2012.Properties.Resources.PlayPause;
            }
            else
            {
                audio.Pause();
                bPause.DefaultImage = global::MortgageReduction2012.Properties.Resources.PlayPlay;
            }
        }

        private void tUpdate_Tick(object sender, EventArgs e)
        {
            if(audio == null)
                return;

            // The cast applies to the difference, and the division by 1000 treats the values as
            // milliseconds. For example, a length of 185000 and a position of 60000 give 125 s,
            // shown as "-02:05".
            int rtime = (int)(audio.AudioLength - audio.CurrentPosition) / 1000;

            me.lTime.Text = string.Format("-{0:00}:{1:00}", rtime / 60, rtime % 60);
        }
        #endregion

        private void FormAudioPlayer_FormClosing(object sender, FormClosingEventArgs e)
        {
            this.Stop();
            this.Hide();
            // Cancelling the close keeps the shared instance from being disposed, so later
            // PlaySound calls can show it again.
            e.Cancel = true;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormAudioPlayer));
            this.lName = new System.Windows.Forms.Label();
            this.lTime = new System.Windows.Forms.Label();
            this.tUpdate = new System.Windows.Forms.Timer(this.components);
            this.bStop = new eComponents.eButton();
            this.bPause = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // lName
            // 
            this.lName.AutoSize = true;
            this.lName.BackColor = System.Drawing.Color.Transparent;
            this.lName.Font = new System.Drawing.Font("Calibri", 10.2F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(238)));
            this.lName.Location = new System.Drawing.Point(134, 8);
            this.lName.Name = "lName";
            this.lName.Size = new System.Drawing.Size(52, 21);
            this.lName.TabIndex = 2;
            this.lName.Text = "label1";
            // 
            // lTime
            // 
            this.lTime.AutoSize = true;
            this.lTime.BackColor = System.Drawing.Color.Transparent;
            this.lTime.Font = new System.Drawing.Font("Calibri", 10.2F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(238)));
            this.lTime.Location = new System.Drawing.Point(134, 31);
            this.lTime.Name = "lTime";
            this.lTime.Size = new System.Drawing.Size(52, 21);
            this.lTime.TabIndex = 3;
            this.lTime.Text = "label2";
            // 
            // tUpdate
            // 
            this.tUpdate.Enabled = true;
            this.tUpdate.Tick += new System.EventHandler(this.tUpdate_Tick);
            // 
            // bStop
            // 
            this.bStop.BackColor = System.Drawing.Color.Transparent;
            this.bStop.DefaultImage = global::MortgageReduction2012.Properties.Resources.PlayStop;
            this.bStop.DisabledImage = null;
            this.bStop.HoveringImage = null;
            this.bStop.Location = new System.Drawing.Point(58, 4);
            this.bStop.Name = "bStop";
            this.bStop.PressedImage = null;
            this.bStop.Size = new System.Drawing.Size(59, 48);
            this.bStop.TabIndex = 1;
            this.bStop.Text = "eButton2";
            this.bStop.Click += new System.EventHandler(this.bStop_Click);
            // 
            // bPause
            // 
            this.bPause.BackColor = System.Drawing.Color.Transparent;
            this.bPause.DefaultImage = global::MortgageReduction2012.Properties.Resources.PlayPause;
            this.bPause.DisabledImage = null;
            this.bPause.HoveringImage = null;
            this.bPause.Location = new System.Drawing.Point(3, 4);
            this.bPause.Name = "bPause";
            this.bPause.PressedImage = null;
            this.bPause.Size = new System.Drawing.Size(59, 48);
            this.bPause.TabIndex = 0;
            this.bPause.Text = "eButton1";
            this.bPause.Click += new System.EventHandler(this.bPause_Click);
            // 
            // FormAudioPlayer
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.ClientSize = new System.Drawing.Size(604, 60);
            this.Controls.Add(this.lTime);
            this.Controls.Add(this.lName);
            this.Controls.Add(this.bStop);
            this.Controls.Add(this.bPause);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormAudioPlayer";
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Audio Player";
            this.TopMost = true;
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.FormAudioPlayer_FormClosing);
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        #endregion

        eComponents.eButton bPause;
        eComponents.eButton bStop;
        Label lName;
        Label lTime;
        System.Windows.Forms.Timer tUpdate;
    }
}
