/*
 * The main form stays mostly hidden. It owns the tray icon and runs a polling timer that drives
 * the journey reminders stored in the shared Progress.me object. The constructor publishes the
 * instance in me, builds the tray menu and creates a FormStatus. When not in startup mode, it
 * hides itself and makes the first timer tick come quickly. Load writes "Running" to a marker file
 * and registers the executable under the current user's Run key, and Exit writes "No" and removes
 * that value. Each tick checks, if the system is enabled, delay expiry, the reminder day,
 * recurring warning days and a day-70 notice.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using System.IO;
using Microsoft.Win32;
using eComponents;
using Media;
using System.Runtime.InteropServices;

namespace MortgageReduction2012
{
    public class FormStartup : Form
    {
        #region var
        /// <summary>
        /// The designer sets a 5000 ms interval, and the constructor may shorten the first wait to
        /// 100 ms.
        /// </summary>
        private System.Windows.Forms.Timer tUpdate;
        private Button bStart;
        #endregion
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
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormStartup));
            this.tUpdate = new System.Windows.Forms.Timer(this.components);
            this.bStart = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // tUpdate
            // 
            this.tUpdate.Enabled = true;
            this.tUpdate.Interval = 5000;
            this.tUpdate.Tick += new System.EventHandler(this.tUpdate_Tick);
            // 
            // bStart
            // 
            this.bStart.BackgroundImage = global::MortgageReduction2012.Properties.Resources.OK_Static;
            this.bStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.bStart.Location = new System.Drawing.Point(554, 603);
            this.bStart.Name = "bStart";
            this.bStart.Size = new System.Drawing.Size(70, 35);
            this.bStart.TabIndex = 0;
            this.bStart.UseVisualStyleBackColor = true;
            this.bStart.Click += new System.EventHandler(this.bStart_Click);
            // 
            // FormStartup
            // 
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None;
            this.BackgroundImage = global::MortgageReduction2012.Properties.Resources.Start_BG;
            this.ClientSize = new System.Drawing.Size(680, 687);
            this.ControlBox = false;
            this.Controls.Add(this.bStart);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FormStartup";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Mortgage Reduction";
            this.WindowState = System.Windows.Forms.FormWindowState.Minimized;
            this.Load += new System.EventHandler(this.FormStartup_Load);
            this.ResumeLayout(false);

        }

        #endregion

        #region var
        /// <summary>
        /// Set in the constructor, so other code reaches the single running instance through it.
        /// </summary>
        public static FormStartup me = null;
        #endregion

        NotifyIcon TrayIcon = null;
        ContextMenu TrayMenu = null;
       

        public FormStartup()
        {
            me = this;
            
            InitializeComponent();
            SysTrayApp();
            new FormStatus();
           
            // Outside startup mode, the progress window is shown only for windows up to Step3, and
            // the comparison relies on the enum's declared order. This form is hidden and the
            // first tick comes after 100 ms.
            if (!Progress.me.startup)
            {
                if (Progress.me.Window <= ProgressWindow.Step3) 
                    Progress.me.ShowWindow();
                WindowState = FormWindowState.Minimized;
                this.Hide();
                tUpdate.Interval = 100;
            }
              

            // Overrides the minimized state set above, so a new user sees this form at normal
            // size.
            if (Progress.me.realynew)
            {
                WindowState = FormWindowState.Normal;
            }
            // Cleared once the choice is made, and bStart_Click clears it too.
            Progress.me.startup = false;
        }

        /// <summary>
        /// Shows a quote only for the Step1, Step2, Step3 and Journey windows, and any other window
        /// returns without showing one.
        /// </summary>
        public void ShowQuote()
        {
            string quote = "";
            int mess = -1;
            switch (Progress.me.Window)
            {
                case ProgressWindow.Step1:
                    mess = 0;
                    break;
                case ProgressWindow.Step2:
                    mess = 1;
                    break;
                case ProgressWindow.Step3:
                    mess = 2;
                    break;
                case ProgressWindow.Journey:
                    // Precedence gives 3 + ((days / 7) % 13), so the quote changes weekly over
                    // cases 3 to 15. For example, day 20 gives 20/7=2 and case 5, and day 91 gives
                    // 13%13=0 and case 3 again.
                    mess = 3 + Progress.me.JourneyDays() / 7 % 13;
                    break;
            }
            if (mess == -1)
                return;

            switch (mess)
            {
                case 0:
                    quote = "'A journey of a thousand miles must begin with a single step.'\n~Lao Tzu";
                    break;
                case 1:
                    quote = "'When the world says, “Give up,” Hope whispers, “Try it one more time.'\n~Author Unknown";
                    break;
                case 2:
                    quote = "'Perseverance is a great element of success. If you knock long enough and loud enough at the gate, you are sure to wake up somebody.'\n~Henry Wadsworth Longfellow";
                    break;
                case 3:
                    quote = "'Having Faith that everything will work out is very important in order for success.' \n~Horizon Guides";
                    break;
                case 4:
                    quote = "'Never let fear or frustration stop you from achieving your goals and dreams.' \n~Horizon Guides";
                    break;
                case 5:
                    quote = "'The distance of the road to success becomes shorter as soon as you take the first step.'\n~Dana Whitfield";
                    break;
                case 6:
                    quote = "'Many of life’s failures are people who did not realize how close they were to success when they gave up.'\n~Thomas Edison";
                    break;
                case 7:
                    quote =
        "'To get through the hardest journey we need take only one step at a time, but we must keep on stepping'\n~Chinese Proverb";
                    break;
                case 8:
                    quote =
        "'When you feel like giving up, remember why you held on for so long in the first place.'\n~Author Unknown";
                    break;
                case 9:
                    quote = "'Any journey you go on will be long and have obstacles along the way. Just remember to jump when a hurdle comes your way.' \n~Horizon Guides";
                    break;

                case 10:
                    quote = "'Never accept failure or giving up as a possibility.' \n~Horizon Guides";
                    break;
                case 11:
                    quote = "'Never, never, never give up!'\n~ Winston Churchill";
                    break;
                case 12:
                    quote =
        "'All who have accomplished great things have had a great aim, have fixed their gaze on a goal which was high, one which sometimes seemed impossible.'\n~Orison Swett Marden";
                    break;
                case 13:
                    quote = "'If you give up in your mind your body will then follow.' \n~Horizon Guides";
                    break;
                case 14:
                    quote = "'He who is not everyday conquering some fear has not learned the secret of life.'\n~ Ralph Waldo Emerson";
                    break;
                case 15:
                    quote =
        "'Most of the important things in the world have been accomplished by people who have kept on trying when there seemed to be no hope at all.'\n~Dale Carnegie";
                    break;

            }
            Progress.me.quote++;
            Progress.me.quote = Progress.me.quote % 16;
            new FormQuote("Inspirational quote: " + quote);

        }

        /// <summary>
        /// When called again, the old icon is hidden and disposed first, so only one tray icon
        /// stays visible.
        /// </summary>
        public void SysTrayApp()
        {
            if(TrayIcon != null)
            {
                TrayIcon.Visible = false;
                TrayIcon.Dispose();
                TrayMenu.Dispose();
            }

            TrayMenu = new ContextMenu();
            TrayMenu.MenuItems.Add("Show", new EventHandler(OnShow));
            TrayMenu.MenuItems.Add("-");
            TrayMenu.MenuItems.Add("Tutorial", new EventHandler(OnTutorial));
            TrayMenu.MenuItems.Add("-");
            TrayMenu.MenuItems.Add("Restart", new EventHandler(OnRestart));
            // The label reflects Progress.me.enable at the moment the menu is built.
            TrayMenu.MenuItems.Add(Progress.me.enable ? "Disable" : "Enable", new EventHandler(OnToggleEnable));
            TrayMenu.MenuItems.Add("-");
            TrayMenu.MenuItems.Add("Exit", new EventHandler(OnExit));

            TrayIcon = new NotifyIcon();
            TrayIcon.Text = "Mortgage Reduction 2011";
            TrayIcon.Icon = MortgageReduction2012.Properties.Resources.MR_Icon_24x24;

            // Add menu to tray icon and show it.
            TrayIcon.Click += new System.EventHandler(this.TrayIcon_Click);
            TrayIcon.ContextMenu = TrayMenu;
            TrayIcon.Visible = true;

        }

        // Handle Tray Icon Click.
        private void TrayIcon_Click(System.Object sender, System.EventArgs e)
        {
            // The Click event's args are cast to MouseEventArgs, and only a left click shows the
            // window, while a right click opens the context menu.
            if ((e as System.Windows.Forms.MouseEventArgs).Button == System.Windows.Forms.MouseButtons.Left)
            {
                Progress.me.ShowWindow();
            }
        }

        public void OnShow(object sender, EventArgs e)
        {
            Progress.me.ShowWindow();
        }

        public void OnRestart(object sender, EventArgs e)
        {
            // Progress is reset only after Yes, and then this form is hidden and the progress
            // window is shown fresh.
            if (MessageBox.Show("Restarting the system will cause you to loose all previous progress and start journey sytem from day 1. Are you sure you want to restart?", "Mortgage Reduction 2011", MessageBoxButtons.YesNo) == DialogResult.Yes)
            {
                Progress.me.Restart();
                this.Hide();
                Progress.me.ShowWindow();
            }
         }

        public void OnToggleEnable(object sender, EventArgs e)
        {
            // Both directions ask first, and only a Yes answer toggles the state.
            if (Progress.me.enable)
            {
                if (MessageBox.Show("The journey sytem will be suspended and you will not receive any updates untill you enable the system.", "Mortgage Reduction 2011", MessageBoxButtons.YesNo) == DialogResult.Yes)
                    Progress.me.ToggleEnable();
            }
            else
            {
                if (MessageBox.Show("Journey system will resume progress from when previously disabled.", "Mortgage Reduction 2011", MessageBoxButtons.YesNo) == DialogResult.Yes)
                    Progress.me.ToggleEnable();
            }
        }

        public void OnTutorial(object sender, EventArgs e)
        {
            FormStart.Tutorial();
        }

        public void OnExit(object sender, EventArgs e)
        {
            if (MessageBox.Show("Are you sure you want to exit and close the journey system?", "Mortgage Reduction 2011", MessageBoxButtons.YesNo) == DialogResult.Yes)
            {
                // Overwrites the marker file in the user's Personal folder (append is false),
                // recording that the journey system is no longer running.
                StreamWriter sw = new StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\\Mortgage Reduction Files\\JourneyComplete\\JourneyRunning.txt", false);
                sw.Write("No");
                sw.Close();
                try
                {
                    // Removing the Run value stops the program from launching at logon. The false
                    // argument keeps a missing value from throwing, and any other registry error
                    // is ignored.
                    RegistryKey key = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Microsoft\\Windows\\CurrentVersion\\Run");
                    key.DeleteValue("MortgageReduction2011", false);
                    key.Close();
                }
                catch
                {
                }
                // The tray icon is disposed explicitly so it leaves the tray, and ExitThread then
                // ends the message loop.
                this.Close();
                TrayIcon.Dispose();
                Application.ExitThread();
            }
        }

        private void tUpdate_Tick(object sender, EventArgs e)
        {
            // Restores the normal 5 s polling after a possible 100 ms first tick.
            tUpdate.Interval = 5000;
            // A minimized form is hidden and set back to Normal, so a later Show brings it up at
            // full size.
            if (WindowState == FormWindowState.Minimized)
            {
                this.Hide();
                WindowState = FormWindowState.Normal;
            }

            // While disabled, no delay, reminder or alert check runs.
            if (!Progress.me.enable)
                return;

            if (Progress.me.delay)
            {
                // The delay ends at its start time plus delaydays, so a 3-day delay expires on the
                // first tick at or after three days past TimeDelayStart, and then the window is
                // shown.
                DateTime dt = Progress.me.TimeDelayStart.AddDays(Progress.me.delaydays);
                if (dt <= DateTime.Now)
                {
                    Progress.me.delay = false;
                    Progress.me.ShowWindow();
                }
            }
            if (Progress.me.started)
            {
                int now = Progress.me.JourneyDays();
                // The flag is cleared before the quote and window are shown, so a reminder fires
                // once rather than on every 5 s tick.
                if (now >= Progress.me.reminder && Progress.me.showreminder)
                {
                    Progress.me.showreminder = false;
                    ShowQuote();
                    Progress.me.ShowWindow();
                }

                if (now >= Progress.me.warningday)
                {
                    // Advanced before the blocking MessageBox, because its modal loop keeps
                    // delivering timer ticks. Doing it first stops the same alert from stacking.
                    // With warningday at 10, the alert fires on day 10, then on day 30. A start
                    // long after warningday moves it past today, so the stale alert shows once.
                    while (now >= Progress.me.warningday) Progress.me.warningday += 20;
                    MessageBox.Show("Stay ahead alert.\nBe prepared to send in 1 month income verification for this month . In 10 days to your lender.", "Mortgage Reduction 2011");
                }
                // A one-time notice from journey day 70 on. The flag is set before the modal box
                // for the same stacking reason as the warningday alert.
                if (now >= 70 && !Progress.me.warninghamp)
                {
                    Progress.me.warninghamp = true;
                    MessageBox.Show("Stay ahead alert.\nBe prepared to resend your HAMP request for modification, Financial worksheet and your hardship letter within 20 days. Make sure you sign and date hardship letter, HAMP request and financial worksheet. The lender wants to make sure your situation is still the same. So make sure you resend the exact information you first submited.", "Mortgage Reduction 2011");
                }
            }
        }

        /// <summary>
        /// Runs on load, and marks the system as running in the same file OnExit writes. It also
        /// stores the executable path under the current user's Run key, and registry errors are
        /// ignored.
        /// </summary>
        private void FormStartup_Load(object sender, EventArgs e)
        {
            StreamWriter sw = new StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\\Mortgage Reduction Files\\JourneyComplete\\JourneyRunning.txt", false);
            sw.Write("Running");
            sw.Close();
            try
            {
                RegistryKey key = Registry.CurrentUser.CreateSubKey("SOFTWARE\\Microsoft\\Windows\\CurrentVersion\\Run");
                key.SetValue("MortgageReduction2011", Application.ExecutablePath);
                key.Close();
            }
            catch
            {
            }
        }

        /// <summary>
        /// Ends startup mode and hands over to whichever progress window Progress.me selects.
        /// </summary>
        private void bStart_Click(object sender, EventArgs e)
        {
            this.Hide();
            Progress.me.startup = false;
            Progress.me.ShowWindow();

        }
    }
}
