/*
 * Third step window, built like step two. It is shown from its constructor, the green light closes
 * it and advances Progress.me, and the red light runs the delay picker modally and closes only if
 * a delay was set. Three rep buttons each hand one interview recording from the MP3s folder to the
 * shared player. Any close also closes FormQuote.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace MortgageReduction2012
{
	public class FormStep3 : Form
	{
        eComponents.eButton bOK;
        eComponents.eButton bDelay;
		eComponents.eButton bNiceRep;
		eComponents.eButton eBoredRep;
		eComponents.eButton eDifficultRep;

		private IContainer components = null;

		public FormStep3()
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
			// Read only after the picker is disposed: a picker closed without a choice leaves
			// delay false, so the step stays open.
			if (Progress.me.delay) Close();
		}

		private void bNiceRep_Click(object sender, EventArgs e)
		{
			FormAudioPlayer.me.PlaySound(Application.StartupPath + "\\MP3s\\NiceRepFinancialInterview.mp3");
		}

		private void eBoredRep_Click(object sender, EventArgs e)
		{
			FormAudioPlayer.me.PlaySound(Application.StartupPath + "\\MP3s\\BoredRepFinancialInterview.mp3");
		}

		private void eDifficultRep_Click(object sender, EventArgs e)
		{
			FormAudioPlayer.me.PlaySound(Application.StartupPath + "\\MP3s\\DifficultRepFinancialInterview.mp3");
		}

		private void FormStep3_FormClosing(object sender, FormClosingEventArgs e)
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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MortgageReduction2012.FormStep3));
            this.bNiceRep = new eComponents.eButton();
            this.bDelay = new eComponents.eButton();
            this.bOK = new eComponents.eButton();
            this.eBoredRep = new eComponents.eButton();
            this.eDifficultRep = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // bNiceRep
            // 
            this.bNiceRep.BackColor = System.Drawing.Color.Transparent;
            this.bNiceRep.DefaultImage = MortgageReduction2012.Properties.Resources.Nice_Rep_Static;
            this.bNiceRep.DisabledImage = null;
            this.bNiceRep.HoveringImage = MortgageReduction2012.Properties.Resources.Nice_Rep_Over;
            this.bNiceRep.Location = new System.Drawing.Point(39, 349);
            this.bNiceRep.Name = "bNiceRep";
            this.bNiceRep.PressedImage = MortgageReduction2012.Properties.Resources.Nice_Rep_Down;
            this.bNiceRep.Size = new System.Drawing.Size(129, 48);
            this.bNiceRep.TabIndex = 2;
            this.bNiceRep.Text = "bNext";
            this.bNiceRep.Click += new System.EventHandler(this.bNiceRep_Click);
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
            // eBoredRep
            // 
            this.eBoredRep.BackColor = System.Drawing.Color.Transparent;
            this.eBoredRep.DefaultImage = MortgageReduction2012.Properties.Resources.Bored_Rep_Static;
            this.eBoredRep.DisabledImage = null;
            this.eBoredRep.HoveringImage = MortgageReduction2012.Properties.Resources.Bored_Rep_Over;
            this.eBoredRep.Location = new System.Drawing.Point(39, 403);
            this.eBoredRep.Name = "eBoredRep";
            this.eBoredRep.PressedImage = MortgageReduction2012.Properties.Resources.Bored_Rep_Down;
            this.eBoredRep.Size = new System.Drawing.Size(129, 48);
            this.eBoredRep.TabIndex = 3;
            this.eBoredRep.Text = "bNext";
            this.eBoredRep.Click += new System.EventHandler(this.eBoredRep_Click);
            // 
            // eDifficultRep
            // 
            this.eDifficultRep.BackColor = System.Drawing.Color.Transparent;
            this.eDifficultRep.DefaultImage = MortgageReduction2012.Properties.Resources.Difficult_Rep_Static;
            this.eDifficultRep.DisabledImage = null;
            this.eDifficultRep.HoveringImage = MortgageReduction2012.Properties.Resources.Difficult_Rep_Over;
            this.eDifficultRep.Location = new System.Drawing.Point(39, 458);
            this.eDifficultRep.Name = "eDifficultRep";
            this.eDifficultRep.PressedImage = MortgageReduction2012.Properties.Resources.Difficult_Rep_Down;
            this.eDifficultRep.Size = new System.Drawing.Size(129, 48);
            this.eDifficultRep.TabIndex = 4;
            this.eDifficultRep.Text = "bNext";
            this.eDifficultRep.Click += new System.EventHandler(this.eDifficultRep_Click);
            // 
            // FormStep3
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.Step_3_BG;
            this.ClientSize = new System.Drawing.Size(679, 544);
            this.Controls.Add(this.eDifficultRep);
            this.Controls.Add(this.eBoredRep);
            this.Controls.Add(this.bNiceRep);
            this.Controls.Add(this.bDelay);
            this.Controls.Add(this.bOK);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormStep3";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.FormStep3_FormClosing);
            this.ResumeLayout(false);

        }
	}
}
