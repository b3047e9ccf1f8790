/*
 * Asks once whether to watch the tutorial. Either answer closes the form and then calls
 * Progress.me.Advance, and Yes first opens the tutorial page. Tutorial is static so other forms
 * can open the same page. It hands the address to the shell, and falls back to xdg-open when that
 * throws a Win32Exception.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace MortgageReduction2012
{
    public class FormStart : Form
    {
        private System.ComponentModel.IContainer components = null;

        public FormStart()
        {
            InitializeComponent();

            this.Show();
        }

        private void bNo_Click(object sender, EventArgs e)
        {
            MessageBox.Show("If you ever want to watch the tutorial at a later date. Just right click the Mortgage Reduction icon in your windows system tray and select tutorial.", "Mortgage Reduction 2011");

            this.Close();

            // Both buttons advance progress only after closing this form, so the next window
            // replaces it rather than stacking on it.
            Progress.me.Advance();
        }

        private void bYes_Click(object sender, EventArgs e)
        {
            Tutorial();

            this.Close();

            Progress.me.Advance();
        }

        /// <summary>
        /// Also called from the tray menu's Tutorial item in FormStartup.
        /// </summary>
        public static void Tutorial()
        {
            string page = "http://tutorial.example/index.php?option=com_content&id=65";
            try
            {
                System.Diagnostics.Process.Start(page);
            }
            catch (System.ComponentModel.Win32Exception)
            {
                // Mono on Linux no longer hands a web page to the browser itself; xdg-open does.
                System.Diagnostics.Process.Start("xdg-open", page);
            }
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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormStart));
            this.bYes = new eComponents.eButton();
            this.bNo = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // bYes
            // 
            this.bYes.BackColor = System.Drawing.Color.Transparent;
            this.bYes.DefaultImage = global::MortgageReduction2012.Properties.Resources.yes_button;
            this.bYes.DisabledImage = null;
            this.bYes.HoveringImage = null;
            this.bYes.Location = new System.Drawing.Point(110, 350);
            this.bYes.Name = "bYes";
            this.bYes.PressedImage = null;
            this.bYes.Size = new System.Drawing.Size(140, 55);
            this.bYes.TabIndex = 0;
            this.bYes.Text = "eButton1";
            this.bYes.Click += new System.EventHandler(this.bYes_Click);
            // 
            // bNo
            // 
            this.bNo.BackColor = System.Drawing.Color.Transparent;
            this.bNo.DefaultImage = global::MortgageReduction2012.Properties.Resources.no_button;
            this.bNo.DisabledImage = null;
            this.bNo.HoveringImage = null;
            this.bNo.Location = new System.Drawing.Point(359, 350);
            this.bNo.Name = "bNo";
            this.bNo.PressedImage = null;
            this.bNo.Size = new System.Drawing.Size(140, 55);
            this.bNo.TabIndex = 1;
            this.bNo.Text = "eButton2";
            this.bNo.Click += new System.EventHandler(this.bNo_Click);
            // 
            // FormStart
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.video_tut_screen_nobuttons;
            this.ClientSize = new System.Drawing.Size(599, 602);
            this.Controls.Add(this.bNo);
            this.Controls.Add(this.bYes);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormStart";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.ResumeLayout(false);

        }

        #endregion

        private eComponents.eButton bYes;
        private eComponents.eButton bNo;
    }
}
