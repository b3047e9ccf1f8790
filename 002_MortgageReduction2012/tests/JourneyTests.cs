using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Microsoft.Win32;
using Xunit;

namespace MortgageReduction2012.Tests
{
    /// <summary>
    /// The journey system's jobs, run through its own windows. HOME is a temporary folder
    /// (Documents under Mono), set by the test command.
    /// </summary>
    public class JourneyTests
    {
        static readonly string Files = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "/Mortgage Reduction Files/";
        static readonly string Mp3s = Path.GetDirectoryName(typeof(FormStartup).Assembly.Location) + "\\MP3s\\";

        /// <summary>
        /// A new start as Program.Main makes it, with what settings.xml holds then.
        /// </summary>
        static FormStartup Start()
        {
            Directory.CreateDirectory(Files + "JourneyComplete");
            Progress.me = Progress.Load();
            FormStartup f = new FormStartup();
            f.Show();
            return f;
        }

        [Fact]
        public void FirstStartMarksTheJourneyRunningAndItsStartButtonOpensTheTutorialOffer()
        {
            Ui.Run(() =>
            {
                File.Delete(Files + "settings.xml");
                FormStartup f = Start();

                Assert.Equal("Running", File.ReadAllText(Files + "JourneyComplete/JourneyRunning.txt"));
                using (RegistryKey run = Registry.CurrentUser.OpenSubKey("SOFTWARE\\Microsoft\\Windows\\CurrentVersion\\Run"))
                    Assert.Equal(Application.ExecutablePath, run.GetValue("MortgageReduction2011"));
                Assert.True(f.Visible);
                Assert.Equal(FormWindowState.Normal, f.WindowState);

                Ui.Click(f, "bStart");
                Assert.NotNull(Ui.Open<FormStart>());
                Assert.False(f.Visible);
            });
        }

        [Fact]
        public void PlayerShowsTheRecordingAndTimeLeftHoldsOnPauseAndHidesAtTheEnd()
        {
            Ui.Run(() =>
            {
                FormAudioPlayer player = FormAudioPlayer.me;
                player.PlaySound(Mp3s + "fax.mp3");
                Label name = (Label)player.Controls.Find("lName", false)[0];
                Label time = (Label)player.Controls.Find("lTime", false)[0];
                Assert.True(player.Visible);
                Assert.Equal("fax", name.Text);
                Assert.True(Ui.Until(() => time.Text == "-00:01", 2000), time.Text);

                Ui.Click(player, "bPause");
                Ui.Until(() => false, 1500);
                Assert.True(player.Visible, "paused playback holds its place");
                Assert.Equal("-00:01", time.Text);

                Ui.Click(player, "bPause");
                Assert.True(Ui.Until(() => !player.Visible, 3000), "the end of the file stops and hides the player");

                player.PlaySound(Mp3s + "missing.mp3");
                Assert.False(player.Visible);
            });
        }
    }
}
