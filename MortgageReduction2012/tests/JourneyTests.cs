/*
 * Drives the journey application end to end through its real windows, with shared static state:
 * Progress.me, FormAudioPlayer.me and FormStartup.me are rebuilt by Start for each test. StartOn
 * deletes settings.xml, starts, then backdates TimeStart so the journey is a chosen number of days
 * old. Tests open the due window with Progress.me.ShowWindow and click buttons through Ui. They
 * pre-answer message boxes with Ui.Answer before the click that raises them and read the last
 * message from Ui.Last. Timer passes run on demand through Tick instead of waiting.
 */
using System;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.Win32;
using Xunit;

namespace MortgageReduction2012.Tests
{
    /// <summary>
    /// The journey system's jobs, run through its own windows as Program.Main and FormStartup
    /// join them. HOME is a temporary folder (Documents under Mono), set by the test command.
    /// </summary>
    public class JourneyTests
    {
        public static readonly string Files = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "/Mortgage Reduction Files/";
        /// <summary>
        /// The MP3s folder beside the assembly that holds FormStartup, where the player test reads
        /// fax.mp3 and asks for a missing file.
        /// </summary>
        static readonly string Mp3s = Path.GetDirectoryName(typeof(FormStartup).Assembly.Location) + "\\MP3s\\";

        /// <summary>
        /// A new start as Program.Main makes it, with what settings.xml holds then.
        /// </summary>
        public static FormStartup Start()
        {
            Player();
            // Lets the messages queued by that disposal run before the new window is built.
            Application.DoEvents();
            // Created up front; the first-start test reads JourneyRunning.txt from it.
            Directory.CreateDirectory(Files + "JourneyComplete");
            // Replaced before FormStartup is made, so no earlier test's progress carries over.
            Progress.me = Progress.Load();
            FormStartup f = new FormStartup();
            f.Show();
            return f;
        }

        /// <summary>
        /// The shared player, made again where a test ended the program and so closed it. The
        /// previous test's tray program goes, so its timer raises no alert during this test.
        /// </summary>
        static FormAudioPlayer Player()
        {
            if (FormStartup.me != null)
                FormStartup.me.Dispose();
            // IsDisposed tells whether an earlier test's exit closed the player; the new one
            // replaces the static, so later PlaySound calls reach a live form.
            if (FormAudioPlayer.me.IsDisposed)
                FormAudioPlayer.me = new FormAudioPlayer();
            // Hidden so each test starts with the player out of sight; the player tests use
            // Visible to tell playing from stopped.
            FormAudioPlayer.me.Hide();
            return FormAudioPlayer.me;
        }

        /// <summary>
        /// A journey on the given window and day, started before any settings were kept.
        /// </summary>
        public static FormStartup StartOn(ProgressWindow window, int day)
        {
            // Removed so Load finds no file and starts fresh.
            File.Delete(Files + "settings.xml");
            FormStartup f = Start();
            Progress.me.started = true;
            Progress.me.Window = window;
            // One minute past the whole days keeps the count off a day boundary: day 9 gives a
            // TimeStart 9 days and 1 minute ago, and JourneyDays reads 9.
            Progress.me.TimeStart = DateTime.Now.AddDays(-day).AddMinutes(-1);
            return f;
        }

        static T Shown<T>() where T : Form
        {
            // Ui.Open returns null when no such form is open, which other tests assert directly.
            T form = Ui.Open<T>();
            Assert.True(form != null, typeof(T).Name + " is not shown");
            return form;
        }

        /// <summary>
        /// The name of the recording the player shows.
        /// </summary>
        static string Playing()
        {
            // Find is not recursive, and [0] throws if the player has no lName label.
            return FormAudioPlayer.me.Controls.Find("lName", false)[0].Text;
        }

        static string Quote()
        {
            // Also asserts that a FormQuote is shown; its first control carries the quote text.
            return Shown<FormQuote>().Controls[0].Text;
        }

        static void Tick()
        {
            // One pass of FormStartup's private timer handler, invoked now with a null sender
            // instead of waiting for the timer; it acts on FormStartup.me, the window Start last
            // made.
            typeof(FormStartup).GetMethod("tUpdate_Tick", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(FormStartup.me, new object[] { null, EventArgs.Empty });
        }

        static void PickDelay(int entry)
        {
            // Registered before the click because the picker is shown modally and blocks it. The
            // entry index maps to days as EachDelayEntryGivesItsDays lists: 0 to 1, 1 to 2, 2 to
            // 3, 3 to 5, 4 to 7.
            Ui.When<FormQueryDays2>(picker =>
            {
                ((ComboBox)picker.Controls.Find("cbDelay", false)[0]).SelectedIndex = entry;
                Ui.Click(picker, "bDelay");
            });
        }

        [Fact]
        public void FirstStartMarksTheJourneyRunningAndItsStartButtonOpensTheTutorialOffer()
        {
            Ui.Run(() =>
            {
                File.Delete(Files + "settings.xml");
                FormStartup f = Start();

                // A first start marks the journey running on disk and registers the executable
                // under the current user's Run key.
                Assert.Equal("Running", File.ReadAllText(Files + "JourneyComplete/JourneyRunning.txt"));
                using (RegistryKey run = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Microsoft\\Windows\\CurrentVersion\\Run"))
                    Assert.Equal(Application.ExecutablePath, run.GetValue("MortgageReduction2011"));
                Assert.True(f.Visible);
                Assert.Equal(FormWindowState.Normal, f.WindowState);

                // bStart hides the startup window and opens the tutorial offer.
                Ui.Click(f, "bStart");
                Shown<FormStart>();
                Assert.False(f.Visible);
            });
        }

        [Fact]
        public void BothAnswersToTheTutorialOfferStartStepOne()
        {
            Ui.Run(() =>
            {
                // A file that records what the browser was asked to open; it is read below for the
                // tutorial page.
                string browser = Ui.Browser();

                File.Delete(Files + "settings.xml");
                Ui.Click(Start(), "bStart");
                Ui.Click(Shown<FormStart>(), "bYes");
                Assert.True(Progress.me.started);
                Assert.Equal(ProgressWindow.Step1, Progress.me.Window);
                Shown<FormStep1>();
                Assert.Contains("A journey of a thousand miles", Quote());
                Assert.True(Ui.Until(() => File.ReadAllText(browser).Contains("tutorial.example")), "the tutorial page goes to the browser");

                File.Delete(Files + "settings.xml");
                Ui.Click(Start(), "bStart");
                // Queued before bNo because its message box appears during that click; Ui.Last
                // then holds its text.
                Ui.Answer("OK");
                Ui.Click(Shown<FormStart>(), "bNo");
                Assert.Contains("right click the Mortgage Reduction icon", Ui.Last);
                Assert.True(Progress.me.started);
                Shown<FormStep1>();
            });
        }

        [Fact]
        public void GreenLightsWalkTheStepsToTheJourneyAndListenPlaysTheFaxRecording()
        {
            Ui.Run(() =>
            {
                StartOn(ProgressWindow.Step1, 0);
                // Opens the window for the current step, here FormStep1.
                Progress.me.ShowWindow();
                Ui.Click(Shown<FormStep1>(), "bOK");
                Assert.Equal(ProgressWindow.Step2, Progress.me.Window);

                FormStep2 step2 = Shown<FormStep2>();
                Assert.Contains("Give up", Quote());
                Ui.Click(step2, "bListen");
                // The player shows the recording's name without folder or extension.
                Assert.Equal("fax", Playing());
                // Stopped so the next click starts from a stopped player.
                FormAudioPlayer.me.Stop();
                Ui.Click(step2, "bOK");

                FormStep3 step3 = Shown<FormStep3>();
                Assert.Contains("Perseverance", Quote());
                // Each rep button must show the player and play a name ending in
                // FinancialInterview.
                foreach (string rep in new[] { "bNiceRep", "eBoredRep", "eDifficultRep" })
                {
                    Ui.Click(step3, rep);
                    Assert.True(FormAudioPlayer.me.Visible);
                    Assert.EndsWith("FinancialInterview", Playing());
                    FormAudioPlayer.me.Stop();
                }
                Ui.Click(step3, "bOK");
                // The last step's green light moves on to the journey window.
                Assert.Equal(ProgressWindow.Journey, Progress.me.Window);
                Shown<FormJourney>();
            });
        }

        [Fact]
        public void RedLightClosesTheStepOnlyWhenADelayWasSet()
        {
            Ui.Run(() =>
            {
                StartOn(ProgressWindow.Step1, 0);
                Progress.me.ShowWindow();
                FormStep1 step = Shown<FormStep1>();
                // A picker closed without a choice leaves delay off and the step open.
                Ui.When<FormQueryDays2>(picker => picker.Close());
                Ui.Click(step, "bDelay");
                Assert.False(Progress.me.delay);
                Assert.True(step.Visible);

                // Entry 2 is three days. With a delay set the step closes, but the window stays
                // Step1, so it reopens on the same step.
                PickDelay(2);
                Ui.Click(step, "bDelay");
                Assert.True(Progress.me.delay);
                Assert.Equal(3, Progress.me.delaydays);
                Assert.False(step.Visible);
                Assert.Equal(ProgressWindow.Step1, Progress.me.Window);
            });
        }

        [Fact]
        public void EachDelayEntryGivesItsDays()
        {
            Ui.Run(() =>
            {
                StartOn(ProgressWindow.Step2, 0);
                int[] days = { 1, 2, 3, 5, 7 };
                for (int entry = 0; entry < days.Length; entry++)
                {
                    // Cleared each round because the previous pick left it set.
                    Progress.me.delay = false;
                    Progress.me.ShowWindow();
                    PickDelay(entry);
                    Ui.Click(Shown<FormStep2>(), "bDelay");
                    Assert.Equal(days[entry], Progress.me.delaydays);
                }
            });
        }

        [Fact]
        public void TheJourneyWindowPlacesTheCarAndGreenSetsTheNextReminder()
        {
            Ui.Run(() =>
            {
                // Journey 12 days old: reminder 37 gives a car progress of 37 * 100 / 120, which
                // integer division makes 30, and hides the lights until the reminder day.
                StartOn(ProgressWindow.Journey, 12);
                Progress.me.reminder = 37;
                Progress.me.ShowWindow();
                FormJourney journey = Shown<FormJourney>();
                Assert.Equal(37 * 100 / 120, CarPercent(journey, out _));
                Assert.False(journey.Controls.Find("bOK", false)[0].Visible, "the lights wait for the reminder day");

                // A reminder past the end is capped at 100, with the car centred at (176, -47) in
                // the journey window.
                Progress.me.reminder = 200;
                Assert.Equal(100, CarPercent(journey, out Point car));
                Assert.Equal(new Point(176, -47), car);

                // On the reminder day itself the lights show. Green records progress 12, sets the
                // next reminder 7 days on (19), turns the reminder flag on and hides the window.
                Progress.me.reminder = 12;
                Progress.me.ShowWindow();
                journey = Shown<FormJourney>();
                Ui.Click(journey, "eBoredRep");
                Assert.Equal("BoredRepStatusUpdate", Playing());
                FormAudioPlayer.me.Stop();
                Ui.Click(journey, "bOK");
                Assert.Equal(12, Progress.me.progress);
                Assert.Equal(19, Progress.me.reminder);
                Assert.True(Progress.me.showreminder);
                Assert.False(journey.Visible);
            });
        }

        /// <summary>
        /// Paints the car, drawn red, 200 pixels lower so it stays on the canvas; car is the
        /// centre of where it lands on the road.
        /// </summary>
        static int CarPercent(FormJourney journey, out Point car)
        {
            // Properties.Resources keeps its ResourceManager in resourceMan. Swapping in RedCar
            // makes every image the painter asks for a solid red 66 by 135 block, so the car is
            // the only red on the canvas.
            FieldInfo resources = typeof(Properties.Resources).GetField("resourceMan", BindingFlags.NonPublic | BindingFlags.Static);
            resources.SetValue(null, new RedCar());
            using (Bitmap canvas = new Bitmap(300, 800))
            {
                using (Graphics g = Graphics.FromImage(canvas))
                {
                    // The car can sit above the top (y -47), so drawing is shifted 200 pixels down
                    // to keep it on the 300 by 800 canvas.
                    g.TranslateTransform(0, 200);
                    typeof(FormJourney).GetMethod("PaintCar", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(journey, new object[] { journey, new PaintEventArgs(g, journey.ClientRectangle) });
                }
                // Reset to null so the next resource access builds the real manager again.
                resources.SetValue(null, null);
                // A new bitmap's pixels start transparent with red 0, so every pixel with red over
                // 128 belongs to the car.
                var red = (from x in Enumerable.Range(0, canvas.Width) from y in Enumerable.Range(0, canvas.Height) where canvas.GetPixel(x, y).R > 128 select new Point(x, y)).ToList();
                // The top-left of the red block plus half its size (33, 67) is its centre, and
                // minus 200 undoes the shift. For (176, -47) the block starts at canvas (143, 86).
                car = new Point(red.Min(p => p.X) + 33, red.Min(p => p.Y) - 200 + 67);
            }
            // The window's own percentage, read from its private progresspos field.
            return (int)typeof(FormJourney).GetField("progresspos", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(journey);
        }

        class RedCar : System.Resources.ResourceManager
        {
            public override object GetObject(string name, System.Globalization.CultureInfo culture)
            {
                // Any resource name gets the same red block, matching the size that the centre in
                // CarPercent assumes.
                Bitmap car = new Bitmap(66, 135);
                using (Graphics g = Graphics.FromImage(car))
                    g.Clear(Color.Red);
                return car;
            }
        }

        [Fact]
        public void MissingDocumentsDelayThenTheFaxWindowLeadsBackToTheJourney()
        {
            Ui.Run(() =>
            {
                // Day 3: the OK answer and entry 0 (one day) are queued because bDocMissing shows
                // a message and then the picker. The journey closes and the fax window becomes the
                // current one.
                StartOn(ProgressWindow.Journey, 3);
                Progress.me.ShowWindow();
                Ui.Answer("OK");
                PickDelay(0);
                Ui.Click(Shown<FormJourney>(), "bDocMissing");
                Assert.Contains("faxed the required documents", Ui.Last);
                Assert.Equal(ProgressWindow.JourneyFax, Progress.me.Window);
                Assert.Null(Ui.Open<FormJourney>());

                Progress.me.ShowWindow();
                // The fax window's green light returns to the journey.
                Ui.Click(Shown<FormJourneyFax>(), "bOK");
                Assert.Equal(ProgressWindow.Journey, Progress.me.Window);
                Shown<FormJourney>();
            });
        }

        [Fact]
        public void ApprovedAndDeniedOpenTheirFinishWindowsAfterYes()
        {
            Ui.Run(() =>
            {
                StartOn(ProgressWindow.Journey, 30);
                Progress.me.ShowWindow();
                // Answering No to bModificationOK's question keeps the journey window; Yes opens
                // FormFinish1 and closes the journey.
                Ui.Answer("No");
                Ui.Click(Shown<FormJourney>(), "bModificationOK");
                Shown<FormJourney>();

                Ui.Answer("Yes");
                Ui.Click(Shown<FormJourney>(), "bModificationOK");
                Shown<FormFinish1>();
                Assert.Null(Ui.Open<FormJourney>());

                Progress.me.ShowWindow();
                Ui.Answer("Yes");
                // Denied also asks first, then opens FormFinish2, whose green light hides it.
                Ui.Click(Shown<FormJourney>(), "bModificationDenied");
                Assert.Contains("modification was denied?", Ui.Last);
                FormFinish2 bad = Shown<FormFinish2>();
                Ui.Click(bad, "bOK");
                Assert.False(bad.Visible);
            });
        }

        [Fact]
        public void TheTimerReopensAfterADelayAndShowsADueReminderOnce()
        {
            Ui.Run(() =>
            {
                StartOn(ProgressWindow.Journey, 10);
                // A far warning day keeps the stay-ahead alert out of these ticks.
                Progress.me.warningday = 1000;
                Progress.me.delay = true;
                Progress.me.delaydays = 2;
                // A two-day delay begun one day ago keeps the delay and opens nothing; begun two
                // days and a minute ago, the tick lifts it and shows the journey.
                Progress.me.TimeDelayStart = DateTime.Now.AddDays(-1);
                Tick();
                Assert.True(Progress.me.delay);
                Assert.Null(Ui.Open<FormJourney>());

                Progress.me.TimeDelayStart = DateTime.Now.AddDays(-2).AddMinutes(-1);
                Tick();
                Assert.False(Progress.me.delay);
                Shown<FormJourney>().Close();

                // Reminder due today with the flag set: one tick clears the flag and shows a quote
                // and the journey, and a later tick shows nothing more.
                Progress.me.reminder = 10;
                Progress.me.showreminder = true;
                Tick();
                Assert.False(Progress.me.showreminder);
                Assert.Contains("Never let fear", Quote());
                Shown<FormJourney>().Close();
                Tick();
                Assert.Null(Ui.Open<FormJourney>());
            });
        }

        [Fact]
        public void TheTimerRaisesTheStayAheadAlertEveryTwentyDaysAndTheResendAlertOnce()
        {
            Ui.Run(() =>
            {
                // Day 20 reaches the first warning day. The tick raises the alert and moves
                // warningday 20 days on, to 40, so the next tick is silent.
                StartOn(ProgressWindow.Journey, 20);
                Ui.Answer("OK");
                Tick();
                Assert.Contains("Stay ahead alert.", Ui.Last);
                Assert.Equal(40, Progress.me.warningday);
                Ui.Last = "";
                Tick();
                Assert.Equal("", Ui.Last);

                // Day 70, with warningday pushed out, raises only the resend alert, and only on
                // the first tick.
                Progress.me.TimeStart = DateTime.Now.AddDays(-70).AddMinutes(-1);
                Progress.me.warningday = 1000;
                Ui.Answer("OK");
                Tick();
                Assert.Contains("resend your HAMP request", Ui.Last);
                Ui.Last = "";
                Tick();
                Assert.Equal("", Ui.Last);

                // With the journey disabled, a tick leaves warningday alone, even at 0.
                Progress.me.enable = false;
                Progress.me.warningday = 0;
                Tick();
                Assert.Equal(0, Progress.me.warningday);
            });
        }

        [Fact]
        public void TheTrayMenuShowsRestartsTogglesAndExits()
        {
            Ui.Run(() =>
            {
                FormStartup f = StartOn(ProgressWindow.Step3, 40);
                // The tray's show item opens the window of the saved step.
                f.OnShow(null, EventArgs.Empty);
                Shown<FormStep3>();

                Ui.Answer("Yes");
                // Restart, once confirmed, goes back to Step1 with a zero-day journey.
                f.OnRestart(null, EventArgs.Empty);
                Assert.Equal(ProgressWindow.Step1, Progress.me.Window);
                Assert.Equal(0, Progress.me.JourneyDays());
                Shown<FormStep1>();

                Ui.Answer("Yes");
                // Toggling asks first: Yes flips enable and No leaves it.
                f.OnToggleEnable(null, EventArgs.Empty);
                Assert.False(Progress.me.enable);
                Ui.Answer("No");
                f.OnToggleEnable(null, EventArgs.Empty);
                Assert.False(Progress.me.enable);
                Ui.Answer("Yes");
                f.OnToggleEnable(null, EventArgs.Empty);
                Assert.True(Progress.me.enable);

                Ui.Answer("Yes");
                // Exit, once confirmed, writes No to the running marker, removes the Run key value
                // and disposes the startup window.
                f.OnExit(null, EventArgs.Empty);
                Assert.Equal("No", File.ReadAllText(Files + "JourneyComplete/JourneyRunning.txt"));
                using (RegistryKey run = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Microsoft\\Windows\\CurrentVersion\\Run"))
                    Assert.Null(run.GetValue("MortgageReduction2011"));
                Assert.True(f.IsDisposed);
            });
        }

        [Fact]
        public void ProgressIsKeptInSettingsAndABadFileStartsFresh()
        {
            Ui.Run(() =>
            {
                StartOn(ProgressWindow.Step2, 9);
                // Saved, dropped, then loaded by a new start: window, day count and reminder come
                // back, and realynew is false for a kept file.
                Progress.me.reminder = 16;
                Progress.me.Save();
                Progress.me = null;

                FormStartup f = Start();
                Assert.Equal(ProgressWindow.Step2, Progress.me.Window);
                Assert.Equal(9, Progress.me.JourneyDays());
                Assert.Equal(16, Progress.me.reminder);
                Assert.False(Progress.me.realynew);
                Shown<FormStep2>();

                // Unfinished XML makes Load start fresh and not started. Saving that fresh state
                // keeps it, and with no file Load is fresh again.
                File.WriteAllText(Files + "settings.xml", "<Progress><Window>Nowhere");
                Progress fresh = Progress.Load();
                Assert.True(fresh.realynew);
                Assert.False(fresh.started);
                fresh.Save();
                Assert.False(Progress.Load().realynew, "the fresh start is kept");
                File.Delete(Files + "settings.xml");
                Assert.True(Progress.Load().realynew);
            });
        }

        [Fact]
        public void TheStatusWindowListsProgressAndSimulatesADay()
        {
            Ui.Run(() =>
            {
                StartOn(ProgressWindow.Step2, 5);
                // debug makes a start open FormStatus, which lists the settings as name=value
                // lines.
                Progress.me.debug = true;
                Progress.me.delay = true;
                Progress.me.delaydays = 3;
                DateTime delayStart = Progress.me.TimeDelayStart = DateTime.Now;
                Progress.me.Save();
                Start();

                FormStatus status = Shown<FormStatus>();
                ListBox list = (ListBox)status.Controls.Find("tbList", false)[0];
                Assert.Contains("window=Step2", list.Items.Cast<object>().Select(i => i.ToString()));
                Assert.Contains("delay days=3", list.Items.Cast<object>().Select(i => i.ToString()));
                Assert.Contains("journer days=5", list.Items.Cast<object>().Select(i => i.ToString()));

                // Simulating a day ages the journey by one day (5 to 6) and moves the delay start
                // one day earlier.
                Ui.Click(status, "bSimulateDay");
                Assert.Equal(6, Progress.me.JourneyDays());
                Assert.Equal(delayStart.AddDays(-1), Progress.me.TimeDelayStart);
            });
        }

        [Fact]
        public void PlayerShowsTheRecordingAndTimeLeftHoldsOnPauseAndHidesAtTheEnd()
        {
            Ui.Run(() =>
            {
                FormAudioPlayer player = Player();
                // Playing fax.mp3 shows the player with the recording's name; the time label
                // counts down the time left and reaches -00:01 within two seconds.
                player.PlaySound(Mp3s + "fax.mp3");
                Label name = (Label)player.Controls.Find("lName", false)[0];
                Label time = (Label)player.Controls.Find("lTime", false)[0];
                Assert.True(player.Visible);
                Assert.Equal("fax", name.Text);
                Assert.True(Ui.Until(() => time.Text == "-00:01", 2000), time.Text);

                // Paused for 1.5 seconds, the player stays visible and the time left does not
                // move.
                Ui.Click(player, "bPause");
                Ui.Until(() => false, 1500);
                Assert.True(player.Visible, "paused playback holds its place");
                Assert.Equal("-00:01", time.Text);

                // The second press resumes, and the end of the file hides the player.
                Ui.Click(player, "bPause");
                Assert.True(Ui.Until(() => !player.Visible, 3000), "the end of the file stops and hides the player");

                // Two PlaySound calls in a row: the second stops the first, leaving the player
                // hidden.
                player.PlaySound(Mp3s + "fax.mp3");
                player.PlaySound(Mp3s + "fax.mp3");
                Assert.False(player.Visible, "a second click stops it");

                // A file that does not exist leaves the player hidden.
                player.PlaySound(Mp3s + "missing.mp3");
                Assert.False(player.Visible);
            });
        }
    }
}
