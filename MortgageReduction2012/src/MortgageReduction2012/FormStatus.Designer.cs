namespace MortgageReduction2012
{
    partial class FormStatus
    {
        private System.Windows.Forms.ListBox tbList;
        /// <summary>
        /// Enabled at creation with a one-second interval. It belongs to components, so Dispose
        /// also disposes the timer.
        /// </summary>
        private System.Windows.Forms.Timer tUpdate;
        private System.Windows.Forms.Button bSimulateDay;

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

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormStatus));
            this.tbList = new System.Windows.Forms.ListBox();
            this.tUpdate = new System.Windows.Forms.Timer(this.components);
            this.bSimulateDay = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // tbList
            // 
            this.tbList.FormattingEnabled = true;
            this.tbList.ItemHeight = 16;
            this.tbList.Location = new System.Drawing.Point(12, 12);
            this.tbList.Name = "tbList";
            this.tbList.Size = new System.Drawing.Size(356, 308);
            this.tbList.TabIndex = 0;
            // 
            // tUpdate
            // 
            this.tUpdate.Enabled = true;
            this.tUpdate.Interval = 1000;
            this.tUpdate.Tick += new System.EventHandler(this.tUpdate_Tick);
            // 
            // bSimulateDay
            // 
            this.bSimulateDay.Location = new System.Drawing.Point(12, 332);
            this.bSimulateDay.Name = "bSimulateDay";
            this.bSimulateDay.Size = new System.Drawing.Size(144, 35);
            this.bSimulateDay.TabIndex = 1;
            this.bSimulateDay.Text = "Simulate day";
            this.bSimulateDay.UseVisualStyleBackColor = true;
            this.bSimulateDay.Click += new System.EventHandler(this.bSimulateDay_Click);
            // 
            // FormStatus
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 16F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(380, 379);
            this.Controls.Add(this.bSimulateDay);
            this.Controls.Add(this.tbList);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormStatus";
            this.ShowInTaskbar = false;
            this.Text = "Status";
            this.ResumeLayout(false);

        }

        #endregion
    }
}
