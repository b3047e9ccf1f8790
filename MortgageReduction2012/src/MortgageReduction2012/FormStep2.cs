/*
 * Second step window of the journey, shown as soon as it is built. The green light closes it and
 * then advances Progress.me. The red light opens the delay picker modally and closes the window
 * only if Progress.me.delay is set once the picker is gone. Listen hands the fax recording from
 * the startup folder's MP3s to the shared player, and any close also closes FormQuote.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace MortgageReduction2012
{
	public class FormStep2 : Form
	{
        eComponents.eButton bOK;
        eComponents.eButton bDelay;
		eComponents.eButton bListen;

		private IContainer components = null;

		public FormStep2()
		{
			InitializeComponent();
			Show();
		}

		private void bOK_Click(object sender, EventArgs e)
		{
			Close();
			Progress.me.Advance();
		}

		private void bDelay_Click(object sender, EventArgs e)
		{
			FormQueryDays2 queryDays = new FormQueryDays2();
			queryDays.ShowDialog();
			queryDays.Dispose();
			if (Progress.me.delay) Close();
		}

		private void bListen_Click(object sender, EventArgs e)
		{
			FormAudioPlayer.me.PlaySound(Application.StartupPath + "\\MP3s\\fax.mp3");
		}

		private void FormStep2_FormClosing(object sender, FormClosingEventArgs e)
		{
			FormQuote._Close();
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MortgageReduction2012.FormStep2));
            this.bListen = new eComponents.eButton();
            this.bDelay = new eComponents.eButton();
            this.bOK = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // bListen
            // 
            this.bListen.BackColor = System.Drawing.Color.Transparent;
            this.bListen.DefaultImage = MortgageReduction2012.Properties.Resources.Listen_Static;
            this.bListen.DisabledImage = null;
            this.bListen.HoveringImage = MortgageReduction2012.Properties.Resources.Listen_Over;
            this.bListen.Location = new System.Drawing.Point(116, 406);
            this.bListen.Name = "bListen";
            this.bListen.PressedImage = MortgageReduction2012.Properties.Resources.Listen_Down;
            this.bListen.Size = new System.Drawing.Size(129, 48);
            this.bListen.TabIndex = 2;
            this.bListen.Text = "bNext";
            this.bListen.Click += new System.EventHandler(this.bListen_Click);
            // 
            // bDelay
            // 
            this.bDelay.BackColor = System.Drawing.Color.Transparent;
            this.bDelay.DefaultImage = MortgageReduction2012.Properties.Resources.Red_Light_Static;
            this.bDelay.DisabledImage = null;
            this.bDelay.HoveringImage = MortgageReduction2012.Properties.Resources.Red_Light_Over;
            this.bDelay.Location = new System.Drawing.Point(613, 473);
            this.bDelay.Name = "bDelay";
            this.bDelay.PressedImage = MortgageReduction2012.Properties.Resources.Red_Light_Down;
            this.bDelay.Size = new System.Drawing.Size(41, 41);
            this.bDelay.TabIndex = 1;
            this.bDelay.Text = "bStop";
            this.bDelay.Click += new System.EventHandler(this.bDelay_Click);
            // 
            // bOK
            // 
            this.bOK.BackColor = System.Drawing.Color.Transparent;
            this.bOK.DefaultImage = MortgageReduction2012.Properties.Resources.Green_Light_Static;
            this.bOK.DisabledImage = null;
            this.bOK.HoveringImage = MortgageReduction2012.Properties.Resources.Green_Light_Over;
            this.bOK.Location = new System.Drawing.Point(613, 397);
            this.bOK.Name = "bOK";
            this.bOK.PressedImage = MortgageReduction2012.Properties.Resources.Green_Light_Down;
            this.bOK.Size = new System.Drawing.Size(41, 41);
            this.bOK.TabIndex = 0;
            this.bOK.Text = "bNext";
            this.bOK.Click += new System.EventHandler(this.bOK_Click);
            // 
            // FormStep2
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.Step_2_BG;
            this.ClientSize = new System.Drawing.Size(679, 544);
            this.Controls.Add(this.bListen);
            this.Controls.Add(this.bDelay);
            this.Controls.Add(this.bOK);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormStep2";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.FormStep2_FormClosing);
            this.ResumeLayout(false);

        }
	}
}
