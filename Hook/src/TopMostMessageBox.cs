/*
 * Shows a borderless, slightly transparent, topmost prompt owned by a given form and waits until a
 * '1' or '2' key press answers Yes or No. The shorter Show overloads fill in defaults and call the
 * four-argument version. That version resets the shared static result, builds the form and its
 * label, and pumps messages until the KeyPress handler sets result. Calls share that one field.
 */
using System.Windows.Forms;
using System.Drawing;

namespace Hook
{
    public static class TopMostMessageBox
    {
        #region Fields

        /// <summary>
        /// Written by both Show and the KeyPress handler. None means no answer yet, which keeps
        /// Show's loop pumping. A nested Show call would reset it for the outer call.
        /// </summary>
        private static DialogResult result = DialogResult.None;

        #endregion Fields

        #region Methods

        public static DialogResult Show(Form form, string message)
        {
            return Show(form, message, string.Empty, MessageBoxButtons.OK);
        }

        public static DialogResult Show(Form form, string message, string title)
        {
            return Show(form, message, title, MessageBoxButtons.OK);
        }

        public static DialogResult Show(Form form, string message, string title, MessageBoxButtons buttons)
        {
            // Cleared so an answer left over from an earlier call does not end this call's loop at
            // once.
            result = DialogResult.None;

           Form topmostForm = new Form();

            topmostForm.Owner = form;
            topmostForm.Size = new Size(400, 160);
            topmostForm.StartPosition = FormStartPosition.CenterScreen;
            topmostForm.FormBorderStyle = FormBorderStyle.None;
            topmostForm.BackColor = Color.DarkGreen;
            topmostForm.Opacity = 0.90;

            Label lblMessage = new Label();

            lblMessage.Name = "lblMessage";
            lblMessage.TextAlign = ContentAlignment.MiddleCenter;
            lblMessage.AutoSize = false;
            lblMessage.Font = new Font("Verdana", 13);
            // The label fills the whole 400 by 160 form, so the message is centered over the
            // entire prompt.
            lblMessage.Width = 400;
            lblMessage.Height = 160;
            // The key hint is appended to every message, matching the '1' and '2' cases in the
            // KeyPress handler.
            lblMessage.Text = message + "\n\n( P1 Start = Yes  ;  P2 Start = No )";
            lblMessage.ForeColor = Color.YellowGreen;

            topmostForm.Controls.Add(lblMessage);

            topmostForm.ShowInTaskbar = false;
            topmostForm.Show();
            topmostForm.Focus();
            topmostForm.BringToFront();
            topmostForm.TopMost = true;
            topmostForm.KeyPress += new KeyPressEventHandler(topmostForm_KeyPress);

            // Pumps messages by hand instead of ShowDialog; the loop ends after a '1' or '2' key
            // press, or when the prompt is closed, alone or with its owner (which disposes it, or
            // under Mono only clears its Owner).
            while (result == DialogResult.None && !topmostForm.IsDisposed && topmostForm.Owner == form)

            {
                Application.DoEvents();
            }

            // A prompt closed with no answer answers Cancel, as a closed dialog does.
            if (result == DialogResult.None)
            {
                result = DialogResult.Cancel;
            }

            topmostForm.Close();

            return result;
        }

        /// <summary>
        /// Any other key leaves result at None, so Show keeps waiting. For example, '1' sets Yes,
        /// and the loop's next check ends the wait.
        /// </summary>
        static void topmostForm_KeyPress(object sender, KeyPressEventArgs e)
        {
            switch (e.KeyChar)
            {
                case '1':
                    result = DialogResult.Yes;
                    break;

                case '2':
                    result = DialogResult.No;
                    break;
            }
            // Enter is marked handled, but it gives no answer.
            if (e.KeyChar == '\r')
            {
                e.Handled = true;
            }
        }

        #endregion Methods
    }
}
