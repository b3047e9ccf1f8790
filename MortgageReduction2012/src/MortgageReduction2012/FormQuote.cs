/*
 * A borderless, topmost text panel placed near the lower right of the primary screen's working
 * area. A new panel first closes the one held in the static field and then takes its place, so
 * only one panel built here is open at a time.
 */
using System.Drawing;
using System.Windows.Forms;

namespace MortgageReduction2012
{
	public class FormQuote : Form
	{
		private System.Windows.Forms.Label lText;

		private System.ComponentModel.IContainer components = null;

		private static FormQuote form = null;

		public FormQuote(string text)
		{
			// The previous panel must be closed before this one is recorded, or the static field
			// would lose the reference to a panel still on screen.
			_Close();
			form = this;
			InitializeComponent();
			lText.Text = text;
			// Both offsets are measured from the working area's edges; for example, a right edge
			// at 1920 puts the panel's left edge at 1220.
			Left = Screen.PrimaryScreen.WorkingArea.Right - 700;
			Top = Screen.PrimaryScreen.WorkingArea.Bottom - 120;
			Show();
		}

		public static void _Close()
		{
			if (form == null) return;
			form.Close();
			form = null;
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
            this.lText = new System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // lText
            // 
            this.lText.BackColor = System.Drawing.Color.Transparent;
            this.lText.Font = new System.Drawing.Font("Calibri", 10F);
            this.lText.Location = new System.Drawing.Point(1, 0);
            this.lText.Name = "lText";
            this.lText.Size = new System.Drawing.Size(663, 99);
            this.lText.TabIndex = 0;
            this.lText.Text = "lText";
            // 
            // FormQuote
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.PlayBackground;
            this.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.ClientSize = new System.Drawing.Size(667, 97);
            this.ControlBox = false;
            this.Controls.Add(this.lText);
            this.DoubleBuffered = true;
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormQuote";
            this.ShowIcon = false;
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "FormQuote";
            this.TopMost = true;
            this.ResumeLayout(false);

        }
	}
}
