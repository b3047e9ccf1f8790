/*
 * Debug window that lists the fields of Progress.me and rebuilds the list every second from its
 * timer. It is always constructed but shown only when Progress.me.debug is true. "Simulate day"
 * moves the stored start dates back one day, which makes the journey one day older without
 * touching the clock.
 */
using System;

using System.Windows.Forms;

namespace MortgageReduction2012
{
    public partial class FormStatus : Form
    {
        public FormStatus()
        {
            InitializeComponent();
            UpdateInfo();
            
            if (Progress.me.debug) Show();
        }

        public void UpdateInfo()
        {
            // Clearing first makes each tick replace the list instead of appending to it.
            tbList.Items.Clear();
            tbList.Items.Add("startup=" + Progress.me.startup.ToString());
            tbList.Items.Add("started=" + Progress.me.started.ToString());
            tbList.Items.Add("enable=" + Progress.me.enable.ToString());
            tbList.Items.Add("start date=" + Progress.me.TimeStart.ToString());
            tbList.Items.Add("reminder=" + Progress.me.reminder.ToString());
            tbList.Items.Add("progress=" + Progress.me.progress.ToString());
            tbList.Items.Add("window=" + Progress.me.Window.ToString());
            tbList.Items.Add("delay=" + Progress.me.delay.ToString());
            // The delay date and delay days are listed only while a delay is active.
            if (Progress.me.delay)
            {
               tbList.Items.Add("delay date=" + Progress.me.TimeDelayStart.ToString());
               tbList.Items.Add("delay days=" + Progress.me.delaydays.ToString());
            }
            tbList.Items.Add("");
            // Days counts whole elapsed days, truncated; 1.9 days shows as 1.
            if (Progress.me.started) tbList.Items.Add("journer days=" + DateTime.Now.Subtract(Progress.me.TimeStart).Days);
        }

        private void tUpdate_Tick(object sender, EventArgs e)
        {
            UpdateInfo();
        }

        private void bSimulateDay_Click(object sender, EventArgs e)
        {
            if (Progress.me.started)
            {
                // One day is taken off TimeStart, and also off TimeDelayStart during a delay, so
                // the delay ages along with the journey. This method does not call Save.
                TimeSpan d=new TimeSpan(TimeSpan.TicksPerDay);
                Progress.me.TimeStart=Progress.me.TimeStart.Subtract(d);
                if (Progress.me.delay) Progress.me.TimeDelayStart=Progress.me.TimeDelayStart.Subtract(d);
            }
        }
    }
}
