using System;

using System.Windows.Forms;

namespace MortgageReduction2012
{
    partial class FormFinish1
    {
        /// <summary>
        /// This is the only control. Its click closes the form and then exits the application.
        /// </summary>
        private eComponents.eButton bOK;

        /// <summary>
        /// InitializeComponent never assigns this, so Dispose here only runs the base cleanup.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormFinish1));
            this.bOK = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // bOK
            // 
            this.bOK.BackColor = System.Drawing.Color.Transparent;
            this.bOK.DefaultImage = global::MortgageReduction2012.Properties.Resources.OK_Static;
            this.bOK.DisabledImage = null;
            this.bOK.HoveringImage = global::MortgageReduction2012.Properties.Resources.OK_over;
            this.bOK.Location = new System.Drawing.Point(163, 311);
            this.bOK.Name = "bOK";
            this.bOK.PressedImage = global::MortgageReduction2012.Properties.Resources.OK_Down;
            this.bOK.Size = new System.Drawing.Size(131, 46);
            this.bOK.TabIndex = 0;
            this.bOK.Text = "eButton1";
            this.bOK.Click += new System.EventHandler(this.bOK_Click);
            // 
            // FormFinish1
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.Finish_Good_BG;
            this.ClientSize = new System.Drawing.Size(454, 360);
            this.Controls.Add(this.bOK);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormFinish1";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.ResumeLayout(false);

        }

        #endregion
    }
}
