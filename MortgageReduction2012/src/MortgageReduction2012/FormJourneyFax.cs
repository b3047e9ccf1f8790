/*
 * Shows the journey fax step. The background is picked from the journey day count, and the window
 * appears as soon as it is built. The green button closes the window and moves the shared progress
 * on. The red button opens a modal delay picker, then checks the shared delay flag to decide
 * whether this step closes.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace MortgageReduction2012
{
    public class FormJourneyFax : Form
    {
        private System.ComponentModel.IContainer components = null;

        public FormJourneyFax()
        {
            InitializeComponent();

            // The cutoff is strictly greater than 45. Day 46 shows the 60-day image and day 45
            // still shows the 30-day one.
            if (Progress.me.JourneyDays() > 45)
            {
                // This replaces the 30-day background set in InitializeComponent, so only the
                // over-45 case needs an assignment that changes anything.
                this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.journey_60_fax;
            }
            else
            {
                this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.journey_30_fax;
            }


            // Shown from the constructor, so constructing the form displays it.
            this.Show();
        }

        private void bOK_Click(object sender, EventArgs e)
        {
            // The window closes before Advance is called, so this step is already closed when the
            // shared progress moves on.
            Close();

            Progress.me.Advance();
        }

        private void bDelay_Click(object sender, EventArgs e)
        {
            FormQueryDays2 Delay = new FormQueryDays2();

            // ShowDialog blocks until the picker closes. This window then closes only if a delay
            // is in effect, so dismissing the picker leaves the step open.
            Delay.ShowDialog();
            // A form shown with ShowDialog is not disposed when it closes, so it is released here
            // once its result has been read.
            Delay.Dispose();

            if (Progress.me.delay)
                Close();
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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormJourneyFax));
            this.bDelay = new eComponents.eButton();
            this.bOK = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // bDelay
            // 
            this.bDelay.BackColor = System.Drawing.Color.Transparent;
            this.bDelay.DefaultImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Static;
            this.bDelay.DisabledImage = null;
            this.bDelay.HoveringImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Over;
            this.bDelay.Location = new System.Drawing.Point(613, 354);
            this.bDelay.Name = "bDelay";
            this.bDelay.PressedImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Down;
            this.bDelay.Size = new System.Drawing.Size(41, 41);
            this.bDelay.TabIndex = 1;
            this.bDelay.Text = "bStop";
            this.bDelay.Click += new System.EventHandler(this.bDelay_Click);
            // 
            // bOK
            // 
            this.bOK.BackColor = System.Drawing.Color.Transparent;
            this.bOK.DefaultImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Static;
            this.bOK.DisabledImage = null;
            this.bOK.HoveringImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Over;
            this.bOK.Location = new System.Drawing.Point(613, 290);
            this.bOK.Name = "bOK";
            this.bOK.PressedImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Down;
            this.bOK.Size = new System.Drawing.Size(41, 41);
            this.bOK.TabIndex = 0;
            this.bOK.Text = "bNext";
            this.bOK.Click += new System.EventHandler(this.bOK_Click);
            // 
            // FormJourneyFax
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.journey_30_fax;
            this.ClientSize = new System.Drawing.Size(679, 544);
            this.Controls.Add(this.bDelay);
            this.Controls.Add(this.bOK);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormJourneyFax";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.ResumeLayout(false);

        }

        #endregion

        private eComponents.eButton bOK;
        private eComponents.eButton bDelay;
    }
}
