using System;
using System.Collections.Concurrent;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace MortgageReduction2012.Tests
{
    /// <summary>
    /// Runs test bodies on one UI thread, so the program's forms, timers and shared instances all
    /// live on the same message queue, and answers message boxes as a user would.
    /// </summary>
    public static class Ui
    {
        static readonly BlockingCollection<Action> work = new BlockingCollection<Action>();
        static readonly System.Collections.Generic.List<System.Windows.Forms.Timer> pending = new System.Collections.Generic.List<System.Windows.Forms.Timer>();

        static Ui()
        {
            Thread thread = new Thread(() => { foreach (Action a in work.GetConsumingEnumerable()) a(); });
            thread.SetApartmentState(ApartmentState.STA);
            thread.IsBackground = true;
            thread.Start();
        }

        public static void Run(Action body)
        {
            Exception failure = null;
            using (ManualResetEvent done = new ManualResetEvent(false))
            {
                work.Add(() =>
                {
                    try { body(); }
                    catch (Exception e) { failure = e; }
                    finally
                    {
                        foreach (System.Windows.Forms.Timer t in pending) t.Dispose();
                        pending.Clear();
                        foreach (Form f in Application.OpenForms.Cast<Form>().ToList()) f.Hide();
                        // Takes up the quit that a test's Application.Exit left, as a new start would.
                        Application.DoEvents();
                        done.Set();
                    }
                });
                done.WaitOne();
            }
            if (failure != null)
                throw new Exception("On the UI thread: " + failure.Message, failure);
        }

        /// <summary>
        /// Pumps messages until the condition holds, at most ms milliseconds; returns the condition.
        /// </summary>
        public static bool Until(Func<bool> condition, int ms = 5000)
        {
            DateTime end = DateTime.Now.AddMilliseconds(ms);
            while (!condition() && DateTime.Now < end)
            {
                Application.DoEvents();
                Thread.Sleep(10);
            }
            return condition();
        }

        /// <summary>
        /// Acts on the next visible form of type T once it shows, for instance a modal dialog.
        /// </summary>
        public static void When<T>(Action<T> act, Func<T, bool> which = null) where T : Form
        {
            System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer();
            pending.Add(timer);
            timer.Interval = 50;
            timer.Tick += (s, e) =>
            {
                T form = Application.OpenForms.OfType<T>().FirstOrDefault(f => f.Visible && (which == null || which(f)));
                if (form == null) return;
                timer.Dispose();
                act(form);
            };
            timer.Start();
        }

        /// <summary>
        /// Clicks the named buttons on the next message boxes, one box each, in order, and keeps
        /// the text of the last box answered in Last.
        /// </summary>
        public static void Answer(params string[] answers)
        {
            System.Collections.Generic.Queue<string> left = new System.Collections.Generic.Queue<string>(answers);
            Form answered = null;
            Action<Form> reply = null;
            reply = box =>
            {
                if (box == answered) { When<Form>(reply, f => f.GetType().Name == "MessageBoxForm" && f != answered); return; }
                answered = box;
                Last = string.Join(" ", box.Controls.Cast<Control>().Select(c => c.Text)) + " " + MessageText(box);
                string answer = left.Dequeue();
                if (left.Count > 0) When<Form>(reply, f => f.GetType().Name == "MessageBoxForm" && f != answered);
                Button button = box.Controls.OfType<Button>().FirstOrDefault(b => b.Text == answer);
                if (button == null) box.Close(); else button.PerformClick();
            };
            When<Form>(reply, f => f.GetType().Name == "MessageBoxForm");
        }

        public static string Last = "";

        /// <summary>
        /// Makes xdg-open hand web pages and files with no other viewer to a browser that only
        /// writes each one it is given into the file returned, for the test to read.
        /// </summary>
        public static string Browser()
        {
            string pages = System.IO.Path.GetTempFileName();
            System.IO.File.WriteAllText(pages + ".sh", "#!/bin/sh\necho \"$1\" > " + pages + "\n");
            System.Diagnostics.Process.Start("chmod", "+x " + pages + ".sh").WaitForExit();
            Environment.SetEnvironmentVariable("BROWSER", pages + ".sh");
            return pages;
        }

        static string MessageText(Form box)
        {
            System.Reflection.FieldInfo field = box.GetType().GetField("msgbox_text", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance);
            return field == null ? "" : (string)field.GetValue(box);
        }

        public static T Open<T>() where T : Form
        {
            return Application.OpenForms.OfType<T>().LastOrDefault(f => f.Visible);
        }

        public static void Click(Control owner, string name)
        {
            Click(owner.Controls.Find(name, true).Single());
        }

        /// <summary>
        /// Clicks a control as the user does, whether or not its page is in front.
        /// </summary>
        public static void Click(Control c)
        {
            typeof(Control).GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).Invoke(c, new object[] { EventArgs.Empty });
        }
    }
}
