/*
 * A fixed-size finishing dialog that shows itself as soon as it is constructed; pressing its OK
 * button closes the dialog and then ends the whole application.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace MortgageReduction2012
{
	public class FormFinish2 : Form
	{
        eComponents.eButton bOK;

		private IContainer components = null;

		public FormFinish2()
		{
			InitializeComponent();
			Show();
		}

		private void bOK_Click(object sender, EventArgs e)
		{
			Close();
			// Application.Exit stops the message loops, so the program ends here rather than going
			// back to another form.
			Application.Exit();
		}

        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MortgageReduction2012.FormFinish2));
            this.bOK = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // bOK
            // 
            this.bOK.BackColor = System.Drawing.Color.Transparent;
            this.bOK.DefaultImage = MortgageReduction2012.Properties.Resources.OK_Static;
            this.bOK.DisabledImage = null;
            this.bOK.HoveringImage = MortgageReduction2012.Properties.Resources.OK_over;
            this.bOK.Location = new System.Drawing.Point(163, 311);
            this.bOK.Name = "bOK";
            this.bOK.PressedImage = MortgageReduction2012.Properties.Resources.OK_Down;
            this.bOK.Size = new System.Drawing.Size(131, 46);
            this.bOK.TabIndex = 0;
            this.bOK.Text = "eButton1";
            this.bOK.Click += new System.EventHandler(this.bOK_Click);
            // 
            // FormFinish2
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.Finish_Bad_BG;
            this.ClientSize = new System.Drawing.Size(448, 360);
            this.Controls.Add(this.bOK);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormFinish2";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.ResumeLayout(false);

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
	}
}
