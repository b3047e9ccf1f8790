namespace MortgageReduction2012
{
    partial class FormJourney
    {
        /// <summary>
        /// Only these two lights are hidden by the constructor before the reminder day.
        /// </summary>
        private eComponents.eButton bOK;
        private eComponents.eButton bDocMissing;

        private System.ComponentModel.IContainer components = null;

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
        /// Each eButton paints the background pixels under it, so moving a button also changes what
        /// it shows behind its image.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormJourney));
            this.bNiceRep = new eComponents.eButton();
            this.bDocMissing = new eComponents.eButton();
            this.bOK = new eComponents.eButton();
            this.eBoredRep = new eComponents.eButton();
            this.eDifficultRep = new eComponents.eButton();
            this.bModificationOK = new eComponents.eButton();
            this.bModificationDenied = new eComponents.eButton();
            this.SuspendLayout();
            // 
            // bNiceRep
            // 
            this.bNiceRep.BackColor = System.Drawing.Color.Transparent;
            this.bNiceRep.DefaultImage = global::MortgageReduction2012.Properties.Resources.Nice_Rep_Static;
            this.bNiceRep.DisabledImage = null;
            this.bNiceRep.HoveringImage = global::MortgageReduction2012.Properties.Resources.Nice_Rep_Over;
            this.bNiceRep.Location = new System.Drawing.Point(261, 196);
            this.bNiceRep.Name = "bNiceRep";
            this.bNiceRep.PressedImage = global::MortgageReduction2012.Properties.Resources.Nice_Rep_Down;
            this.bNiceRep.Size = new System.Drawing.Size(129, 48);
            this.bNiceRep.TabIndex = 2;
            this.bNiceRep.Text = "bNext";
            this.bNiceRep.Click += new System.EventHandler(this.bNiceRep_Click);
            // 
            // bDocMissing
            // 
            this.bDocMissing.BackColor = System.Drawing.Color.Transparent;
            this.bDocMissing.DefaultImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Static;
            this.bDocMissing.DisabledImage = null;
            this.bDocMissing.HoveringImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Over;
            this.bDocMissing.Location = new System.Drawing.Point(613, 358);
            this.bDocMissing.Name = "bDocMissing";
            this.bDocMissing.PressedImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Down;
            this.bDocMissing.Size = new System.Drawing.Size(41, 41);
            this.bDocMissing.TabIndex = 1;
            this.bDocMissing.Text = "bStop";
            this.bDocMissing.Click += new System.EventHandler(this.bDocMissing_Click);
            // 
            // bOK
            // 
            this.bOK.BackColor = System.Drawing.Color.Transparent;
            this.bOK.DefaultImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Static;
            this.bOK.DisabledImage = null;
            this.bOK.HoveringImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Over;
            this.bOK.Location = new System.Drawing.Point(613, 295);
            this.bOK.Name = "bOK";
            this.bOK.PressedImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Down;
            this.bOK.Size = new System.Drawing.Size(41, 41);
            this.bOK.TabIndex = 0;
            this.bOK.Text = "bNext";
            this.bOK.Click += new System.EventHandler(this.bOK_Click);
            // 
            // eBoredRep
            // 
            this.eBoredRep.BackColor = System.Drawing.Color.Transparent;
            this.eBoredRep.DefaultImage = global::MortgageReduction2012.Properties.Resources.Bored_Rep_Static;
            this.eBoredRep.DisabledImage = null;
            this.eBoredRep.HoveringImage = global::MortgageReduction2012.Properties.Resources.Bored_Rep_Over;
            this.eBoredRep.Location = new System.Drawing.Point(396, 196);
            this.eBoredRep.Name = "eBoredRep";
            this.eBoredRep.PressedImage = global::MortgageReduction2012.Properties.Resources.Bored_Rep_Down;
            this.eBoredRep.Size = new System.Drawing.Size(129, 48);
            this.eBoredRep.TabIndex = 3;
            this.eBoredRep.Text = "bNext";
            this.eBoredRep.Click += new System.EventHandler(this.eBoredRep_Click);
            // 
            // eDifficultRep
            // 
            this.eDifficultRep.BackColor = System.Drawing.Color.Transparent;
            this.eDifficultRep.DefaultImage = global::MortgageReduction2012.Properties.Resources.Difficult_Rep_Static;
            this.eDifficultRep.DisabledImage = null;
            this.eDifficultRep.HoveringImage = global::MortgageReduction2012.Properties.Resources.Difficult_Rep_Over;
            this.eDifficultRep.Location = new System.Drawing.Point(531, 196);
            this.eDifficultRep.Name = "eDifficultRep";
            this.eDifficultRep.PressedImage = global::MortgageReduction2012.Properties.Resources.Difficult_Rep_Down;
            this.eDifficultRep.Size = new System.Drawing.Size(129, 48);
            this.eDifficultRep.TabIndex = 4;
            this.eDifficultRep.Text = "bNext";
            this.eDifficultRep.Click += new System.EventHandler(this.eDifficultRep_Click);
            // 
            // bModificationOK
            // 
            this.bModificationOK.BackColor = System.Drawing.Color.Transparent;
            this.bModificationOK.DefaultImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Static;
            this.bModificationOK.DisabledImage = null;
            this.bModificationOK.HoveringImage = global::MortgageReduction2012.Properties.Resources.Green_Light_Over;
            this.bModificationOK.Location = new System.Drawing.Point(613, 426);
            this.bModificationOK.Name = "bModificationOK";
            this.bModificationOK.PressedImage =global::MortgageReduction2012.Properties.Resources.Green_Light_Down;
            this.bModificationOK.Size = new System.Drawing.Size(41, 41);
            this.bModificationOK.TabIndex = 5;
            this.bModificationOK.Text = "bNext";
            this.bModificationOK.Click += new System.EventHandler(this.bModificationOK_Click);
            // 
            // bModificationDenied
            // 
            this.bModificationDenied.BackColor = System.Drawing.Color.Transparent;
            this.bModificationDenied.DefaultImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Static;
            this.bModificationDenied.DisabledImage = null;
            this.bModificationDenied.HoveringImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Over;
            this.bModificationDenied.Location = new System.Drawing.Point(613, 491);
            this.bModificationDenied.Name = "bModificationDenied";
            this.bModificationDenied.PressedImage = global::MortgageReduction2012.Properties.Resources.Red_Light_Down;
            this.bModificationDenied.Size = new System.Drawing.Size(41, 41);
            this.bModificationDenied.TabIndex = 6;
            this.bModificationDenied.Text = "bStop";
            this.bModificationDenied.Click += new System.EventHandler(this.bModificationDenied_Click);
            // 
            // FormJourney
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.journey_30_days;
            this.ClientSize = new System.Drawing.Size(679, 544);
            this.Controls.Add(this.bModificationDenied);
            this.Controls.Add(this.bModificationOK);
            this.Controls.Add(this.eDifficultRep);
            this.Controls.Add(this.eBoredRep);
            this.Controls.Add(this.bNiceRep);
            this.Controls.Add(this.bDocMissing);
            this.Controls.Add(this.bOK);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormJourney";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.FormJourney_FormClosing);
            this.Paint += new System.Windows.Forms.PaintEventHandler(this.FormJourney_Paint);
            this.ResumeLayout(false);

        }

        #endregion

        private eComponents.eButton bNiceRep;
        private eComponents.eButton eBoredRep;
        private eComponents.eButton eDifficultRep;
        private eComponents.eButton bModificationOK;
        private eComponents.eButton bModificationDenied;
    }
}
