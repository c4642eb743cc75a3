using System;
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using NUnit.Framework;

namespace Hook.Tests
{
    /// <summary>
    /// The prompt is answered the way a cabinet answers it: keys typed on the X keyboard (xdotool)
    /// over the open prompt, by a timer of the test that runs inside the prompt's own wait.
    /// </summary>
    [TestFixture]
    public class TopMostMessageBoxTests
    {
        static void Xdotool(string arguments)
        {
            using (Process process = Process.Start(new ProcessStartInfo("xdotool", arguments) { UseShellExecute = false }))
            {
                process.WaitForExit();
            }
        }

        /// <summary>
        /// Shows the prompt and, once it is open, runs each xdotool command of keys a few hundred
        /// milliseconds apart; stillOpen tells whether the prompt was still waiting for the last one.
        /// </summary>
        static DialogResult Answer(out bool stillOpen, params string[] keys)
        {
            Form owner = new Form();
            owner.Show();
            int step = 0;
            bool open = false;
            Timer timer = new Timer { Interval = 300 };
            timer.Tick += (sender, e) =>
            {
                Form prompt = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Owner == owner && f.Visible);
                if (prompt == null || step >= keys.Length) return;
                Point centre = prompt.PointToScreen(new Point(prompt.Width / 2, prompt.Height / 2));
                Xdotool("mousemove " + centre.X + " " + centre.Y);
                open = true;
                Xdotool(keys[step++]);
            };
            timer.Start();
            DialogResult result = TopMostMessageBox.Show(owner, "Exit to Windows?", "Hook");
            timer.Dispose();
            owner.Dispose();
            stillOpen = open && step == keys.Length;
            return result;
        }

        [Test]
        public void OneAnswersYesAndTwoAnswersNo()
        {
            bool stillOpen;
            Assert.That(Answer(out stillOpen, "type 1"), Is.EqualTo(DialogResult.Yes));
            Assert.That(Answer(out stillOpen, "type 2"), Is.EqualTo(DialogResult.No));
        }

        [Test]
        public void OtherKeysLeaveThePromptWaiting()
        {
            bool stillOpen;
            Assert.That(Answer(out stillOpen, "type 3", "key Return", "type x", "type 1"), Is.EqualTo(DialogResult.Yes));
            Assert.That(stillOpen, Is.True);
        }
    }
}
