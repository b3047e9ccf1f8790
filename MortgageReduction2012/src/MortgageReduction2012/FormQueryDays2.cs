/*
 * Asks how long to postpone and passes the chosen number of days to Progress.me.Delay. The combo's
 * five items map by index onto a parallel array of day counts.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace MortgageReduction2012
{
    public class FormQueryDays2 : Form
    {
        private System.ComponentModel.IContainer components = null;

        public FormQueryDays2()
        {
            InitializeComponent();

            // Preselecting the first item keeps SelectedIndex from being -1 when the button
            // indexes the array.
            cbDelay.SelectedIndex = 0;
        }

        private void bDelay_Click(object sender, EventArgs e)
        {
            Close();

            // Parallel to the combo items "1 day" through "1 week": index 3 gives 5 days and index
            // 4 gives 7.
            int[] ans = new int[] { 1, 2, 3, 5, 7 };

            Progress.me.Delay(ans[cbDelay.SelectedIndex]);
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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormQueryDays2));
            this.cbDelay = new System.Windows.Forms.ComboBox();
            this.bDelay = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // cbDelay
            // 
            this.cbDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cbDelay.FormattingEnabled = true;
            this.cbDelay.Items.AddRange(new object[] {
            "1 day",
            "2 days",
            "3 days",
            "5 days",
            "1 week"});
            this.cbDelay.Location = new System.Drawing.Point(309, 261);
            this.cbDelay.Name = "cbDelay";
            this.cbDelay.Size = new System.Drawing.Size(121, 21);
            this.cbDelay.TabIndex = 1;
            // 
            // bDelay
            // 
            this.bDelay.BackColor = System.Drawing.Color.Transparent;
            this.bDelay.DefaultImage = global::MortgageReduction2012.Properties.Resources.Delay_Static;
            this.bDelay.DisabledImage = null;
            this.bDelay.HoveringImage = global::MortgageReduction2012.Properties.Resources.Delay_Over;
            this.bDelay.Location = new System.Drawing.Point(316, 302);
            this.bDelay.Name = "bDelay";
            this.bDelay.PressedImage = global::MortgageReduction2012.Properties.Resources.Delay_Down;
            this.bDelay.Size = new System.Drawing.Size(147, 44);
            this.bDelay.TabIndex = 0;
            this.bDelay.Text = "eButton1";
            this.bDelay.Click += new System.EventHandler(this.bDelay_Click);
            // 
            // FormQueryDays2
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.countdown_fax;
            this.ClientSize = new System.Drawing.Size(450, 360);
            this.Controls.Add(this.cbDelay);
            this.Controls.Add(this.bDelay);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormQueryDays2";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.ResumeLayout(false);

        }

        #endregion

        private eComponents.eButton bDelay;
        private ComboBox cbDelay;
    }
}
