/*
 * Shows the first step window as soon as it is built. The green button closes it and advances the
 * shared progress. The red button opens a modal delay picker and closes the step only if a delay
 * is in effect afterwards. Every close also closes the quote window.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using eComponents;

namespace MortgageReduction2012
{
    public class FormStep1 : Form
    {
        private System.ComponentModel.IContainer components = null;

        public FormStep1()
        {
            InitializeComponent();

            this.Show();
        }

        private void bOK_Click(object sender, EventArgs e)
        {
            // The window closes before Advance runs, so this step is already closed when the
            // shared progress moves on.
            Close();

            Progress.me.Advance();
        }

        private void bDelay_Click(object sender, EventArgs e)
        {
            // The result is checked after the modal picker returns. The step closes only when a
            // delay is in effect.
            FormQueryDays2 Delay = new FormQueryDays2();

            Delay.ShowDialog();
            // A form shown with ShowDialog is not disposed when it closes, so it is released here
            // before the delay flag is read.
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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormStep1));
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
            this.bDelay.Location = new System.Drawing.Point(610, 474);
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
            this.bOK.Location = new System.Drawing.Point(610, 399);
            this.bOK.Name = "bOK";
            this.bOK.PressedImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Down;
            this.bOK.Size = new System.Drawing.Size(41, 41);
            this.bOK.TabIndex = 0;
            this.bOK.Text = "bNext";
            this.bOK.Click += new System.EventHandler(this.bOK_Click);
            // 
            // FormStep1
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.Step_1_BG;
            this.ClientSize = new System.Drawing.Size(679, 544);
            this.Controls.Add(this.bDelay);
            this.Controls.Add(this.bOK);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormStep1";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.FormStep1_FormClosing);
            this.ResumeLayout(false);

        }

        #endregion

        private eComponents.eButton bOK;
        private eComponents.eButton bDelay;

        /// <summary>
        /// Runs on every close path: the green button, a delay, or the title-bar close. Any quote
        /// window goes away with this step.
        /// </summary>
        private void FormStep1_FormClosing(object sender, FormClosingEventArgs e)
        {
            FormQuote._Close();
        }
    }
}
