/*
 * Runs the journey screen, where a car image moves along a drawn road according to the saved
 * reminder day count and the user reports their status. The constructor picks the 30-day or 60-day
 * background from Progress.me.JourneyDays() and hides the two upper light buttons until the
 * reminder day is reached. bOK saves today's day as progress and sets the next reminder seven days
 * later. bDocMissing asks for days through FormQueryDays2 and may switch to the fax window. The
 * two modification buttons ask for confirmation, then close into a finish form. Closing this form
 * also closes the quote window.
 */
using eComponents;
using Microsoft.Win32;
using System;

using System.Windows.Forms;
using System.Drawing;

namespace MortgageReduction2012
{
    public partial class FormJourney : Form
    {
        /// <summary>
        /// Percentage of the road the car has covered, from 0 to 100; it is recomputed on every
        /// paint.
        /// </summary>
        int progresspos = 0;

        public FormJourney()
        {
            InitializeComponent();

            // More than 45 days gives the 60-day background, and 45 days or fewer gives the 30-day
            // one.
            if (Progress.me.JourneyDays()>45)
            {
                BackgroundImage = MortgageReduction2012.Properties.Resources.journey_60_days;
            }
            else
            {
                BackgroundImage = MortgageReduction2012.Properties.Resources.journey_30_days;
            }

            int d=Progress.me.JourneyDays();
            // Example: with reminder 14 on day 10, both buttons are hidden. A reminder of 0 or
            // less never hides them.
            if (d<Progress.me.reminder && Progress.me.reminder>0)
            {
                bOK.Visible=false;
                bDocMissing.Visible=false;
            }

            Show();

            FormStartup.me.ShowQuote();
        }

        private void bModificationOK_Click(object sender, EventArgs e)
        {
            DialogResult r = MessageBox.Show("This will end the journey system which will restart all your progress if you decide to use the journey system later. Are you sure you were offered a trial modification?", "Mortgage Reduction 2011", MessageBoxButtons.YesNo);
            // Any answer other than Yes leaves the form open and changes nothing.
            if (r != DialogResult.Yes) return;

            // Closing runs FormJourney_FormClosing, which closes the quote; the new finish form
            // then shows itself from its own constructor.
            Close();
            new FormFinish1();
        }

        private void bModificationDenied_Click(object sender, EventArgs e)
        {
            DialogResult r = MessageBox.Show("This will end the journey system which will restart all your progress if you decide to use the journey system later. Are you sure your modification was denied?", "Mortgage Reduction 2011", MessageBoxButtons.YesNo);
            if (r != DialogResult.Yes) return;

            Close();
            new FormFinish2();
        }

        private void bOK_Click(object sender, EventArgs e)
        {
            Close();

            // Example: on day 20 this stores progress=20 and reminder=27, so the next time the
            // form opens the light buttons stay hidden until day 27.
            Progress.me.progress = Progress.me.JourneyDays();
            Progress.me.reminder = Progress.me.JourneyDays() + 7;
            Progress.me.showreminder = true;
            Progress.me.Save();
        }

        private void bDocMissing_Click(object sender, EventArgs e)
        {
            MessageBox.Show("Your car progress will not continue until you have faxed the required documents to you lender. It is advisable to always try to send documents within 72 hours to your lender waiting to long could potentially get your modification request denied.");
            // ShowDialog blocks until the dialog closes. A form shown modally is not disposed when
            // it closes, so it is disposed here.
            FormQueryDays2 f2 = new FormQueryDays2();
            f2.ShowDialog();
            f2.Dispose();
            // FormQueryDays2 sets the delay flag during the modal dialog. Only then does the
            // window switch to the fax state and this form close.
            if (Progress.me.delay)
            {
                Progress.me.Window = ProgressWindow.JourneyFax;
                Close();
            }
        }

        private void bNiceRep_Click(object sender, EventArgs e)
        {
            // Each rep button plays an MP3 from the MP3s folder under the application's startup
            // path through the shared audio player.
            FormAudioPlayer.me.PlaySound(Application.StartupPath+ @"\MP3s\NiceRepStatusUpdate.mp3");
        }

        private void eBoredRep_Click(object sender, EventArgs e)
        {
            FormAudioPlayer.me.PlaySound(Application.StartupPath + @"\MP3s\BoredRepStatusUpdate.mp3");
        }

        private void eDifficultRep_Click(object sender, EventArgs e)
        {
            FormAudioPlayer.me.PlaySound(Application.StartupPath + @"\MP3s\DifficultRepStatusUpdate.mp3");
        }

        void PaintCar(object sender, PaintEventArgs e)
        {
            // h is the road's height in pixels. The 12 points run from y=h at the bottom to
            // y=-h/10 (-47) above the top, giving 11 segments.
            float h = 476;

            Point[] road;

            road = new Point[12];

            road[0] = new Point(195, (int)(h * 10 / 10));
            road[1] = new Point(198, (int)(h * 9 / 10));
            road[2] = new Point(192, (int)(h * 8 / 10));
            road[3] = new Point(183, (int)(h * 7 / 10));
            road[4] = new Point(171, (int)(h * 6 / 10));
            road[5] = new Point(155, (int)(h * 5 / 10));

            road[6] = new Point(137, (int)(h * 4 / 10));
            road[7] = new Point(123, (int)(h * 3 / 10));
            road[8] = new Point(122, (int)(h * 2 / 10));
            road[9] = new Point(129, (int)(h * 1 / 10));
            road[10] = new Point(151, (int)(h * 0 / 10));
            road[11] = new Point(176, (int)(h * -1 / 10));

            // The first pass adds up the segment lengths into the total road length c.
            double c = 0;
            for (int i = 1; i < road.Length; i++)
            {
                int dx, dy;
                dx = road[i - 1].X - road[i].X;
                dy = road[i - 1].Y - road[i].Y;
                c += Math.Sqrt(dx * dx + dy * dy);
            }

            // The reminder is mapped onto 120 days with integer maths. Example: reminder 60 gives
            // 50, and reminder 130 gives 108, which is clamped to 100.
            progresspos = Progress.me.reminder*100 / 120;
            if (progresspos > 100) progresspos = 100;
            // l is the distance from road[0] at which the car should sit.
            double l = progresspos * c/100;
            c = 0;
            Point carPos = road[0];
            for (int i = 1; i < road.Length; i++)
            {
                int dx, dy;
                dx = road[i - 1].X - road[i].X;
                dy = road[i - 1].Y - road[i].Y;

                double n = Math.Sqrt(dx * dx + dy * dy);
                // The first segment whose end reaches l holds the car. t is the fraction from
                // road[i] back toward road[i-1]. Example: c=100, n=50, l=120 gives t=0.6, which is
                // 20 units past road[i-1].
                if (c + n >= l)
                {
                    double t = (c + n - l) / n;
                    carPos.X = (int)(road[i].X + dx * t);
                    carPos.Y = (int)(road[i].Y + dy * t);
                    break;
                }
                c += n;
            }

            // The 66x135 car image is centred on carPos.
            e.Graphics.DrawImage(MortgageReduction2012.Properties.Resources.car, new Rectangle(carPos.X - 33, carPos.Y - 67, 66, 135));
        }

        private void FormJourney_Paint(object sender, PaintEventArgs e)
        {
            PaintCar(sender, e);
        }

        private void FormJourney_FormClosing(object sender, FormClosingEventArgs e)
        {
            // The quote window opened by the constructor is closed along with this form.
            FormQuote._Close();
        }
    }
}
