/*
 * A borderless feedback form that the user can drag, which fades in on load and fades out when
 * closed, and which emails the entered name and text through SMTP on a BackgroundWorker. The
 * caller sets FeedbackType before the form is shown; Load uses it to pick the prompt, and the mail
 * subject uses it too. The two TextChanged handlers keep the character counters up to date and
 * enable Send only when both boxes hold text. Send locks the inputs, DoWork sends the mail, and
 * RunWorkerCompleted unlocks them, bumps MainMenu's feedback counter on success and closes the
 * form.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using Microsoft.VisualBasic;
using System.Net.Mail;
using System.Windows.Forms;

namespace P2CC2
{
    public partial class FeedbackInput : System.Windows.Forms.Form
    {
        /// <summary>
        /// Read in Load, so it must be set between construction and the first Show; any value other
        /// than the four known ones makes Load close the form.
        /// </summary>
        public string FeedbackType = "";

		public FeedbackInput()
		{
			// The form's own mouse events drag the window; Label1 is wired to the label_ handlers
			// in the designer so the title text drags it too.
			MouseDown += MoveForm_MouseDown;
			MouseMove += MoveForm_MouseMove;
			MouseUp += MoveForm_MouseUp;
			Load += FeedbackInput_Load;
			InitializeComponent();
		}

		/// <summary>
		/// Shared by the form and the label handlers, so a drag started on one can be continued by
		/// events on the other.
		/// </summary>
		public bool MoveForm;
        public Point MoveForm_MousePosition;

        public void MoveForm_MouseDown(object sender, MouseEventArgs e)
        {
            // If the mouse is left clicked
            if (e.Button == MouseButtons.Left)
            {
                // User is moving the form
                MoveForm = true;
                // Change mouse cursor
                Cursor = Cursors.NoMove2D;
                // Mouse position is set to the underlying location of the cursor
                MoveForm_MousePosition = e.Location;
            }
        }

        /// <summary>
        /// e.Location is relative to the control under the cursor, so subtracting the press point
        /// gives how far the cursor has moved since the press, e.g. press at (30,10) and move to
        /// (35,12) shifts Location by (5,2).
        /// </summary>
        public void MoveForm_MouseMove(object sender, MouseEventArgs e)
        {

            if (MoveForm)
            {
                // Moves the form by the distance the cursor has travelled
                Location += (Size)e.Location - (Size)MoveForm_MousePosition;
            }
        }

        public void MoveForm_MouseUp(object sender, MouseEventArgs e)
        {
            // If mouse isn't left clicking
            if (e.Button == MouseButtons.Left)
            {
                // Form is no longer being moved
                MoveForm = false;
                // Reset mouse cursor
                Cursor = Cursors.Default;
            }
        }


        // This is for the label on the title bar

        public void label_MouseDown(object sender, MouseEventArgs e)
        {
            // If the mouse is left clicked
            if (e.Button == MouseButtons.Left)
            {
                // User is moving the form
                MoveForm = true;
                // Change mouse cursor
                Cursor = Cursors.NoMove2D;
                // Mouse position is set to the underlying location of the cursor
                MoveForm_MousePosition = e.Location;
            }
        }

        /// <summary>
        /// Works like the form's handler because the label never moves relative to the form, so its
        /// local coordinates give the same offset.
        /// </summary>
        public void label_MouseMove(object sender, MouseEventArgs e)
        {
            if (MoveForm)
            {
                // Moves the form by the distance the cursor has travelled
                Location += (Size)e.Location - (Size)MoveForm_MousePosition;
            }
        }

        public void label_MouseUp(object sender, MouseEventArgs e)
        {
            // If mouse isn't left clicking
            if (e.Button == MouseButtons.Left)
            {
                // Form is no longer being moved
                MoveForm = false;
                // Reset mouse cursor
                Cursor = Cursors.Default;
            }
        }

        private void txt_Name_TextChanged(object sender, EventArgs e)
        {
            // 50 matches txt_Name.MaxLength in the designer; typing 47 characters shows "3
            // characters remaining", and reaching the limit turns the label red.
            int currentChars = 50 - txt_Name.TextLength;
            lbl_NameChars.Text = currentChars.ToString() + " characters remaining";
            if (currentChars == 0)
            {
                lbl_NameChars.ForeColor = Color.Red;
            }
            else
            {
                lbl_NameChars.ForeColor = Color.White;
            }

            // The same rule appears in txt_Feedback_TextChanged, because a change in either box
            // can make Send valid or invalid: both boxes must be non-empty.
            if ((txt_Name.TextLength > 0))
            {
                if ((txt_Feedback.TextLength == 0))
                {
                    btn_Send.Enabled = false;
                }
                else
                {
                    btn_Send.Enabled = true;
                }
            }
            else
            {
                btn_Send.Enabled = false;
            }
        }

        private void btn_Close_Click(object sender, EventArgs e)
        {
            FeedbackType = "";
            // Each tick lowers Opacity by 0.16 (1.0, 0.84, … 0.04), so the seventh tick goes to
            // zero or below, stops the timer and closes the form.
            Timer timer = new Timer();
            {
                timer.Interval = 1;
                timer.Start();
                timer.Tick += delegate
                {
                    Select();
                    this.Opacity = this.Opacity - 0.16d;
                    if (this.Opacity <= 0.0d) { timer.Stop(); this.Opacity = 0.0d; this.Close(); }
                };
            }
        }

        private void FeedbackInput_Load(object sender, EventArgs e)
        {
            // Starting at zero keeps the form invisible until the fade-in timer below raises it.
            this.Opacity = 0;
            if (FeedbackType == "bug")
            {
                lbl_FeedbackTitle.Text = "Describe your awful, buggy experience";
            }
            else if (FeedbackType == "request")
            {
                lbl_FeedbackTitle.Text = "Describe your idea, suggestion, or request";
            }
            else if (FeedbackType == "updatemsg")
            {
                lbl_FeedbackTitle.Text = "Your message";
            }
            else if (FeedbackType == "botresponse")
            {
                lbl_FeedbackTitle.Text = "The command (e.g. 'oof') and the response (e.g. 'no u')";
            }
            else
            {
                Interaction.MsgBox("You have (ironically) encountered a bug!", MsgBoxStyle.OkOnly);
                this.Close();
                return;
            }

            // feedbacks lives on MainMenu and is only incremented after a successful send, so
            // after ten sends every later opening closes at once.
            if (My.MyProject.Forms.MainMenu.feedbacks >= 10) {
                Interaction.MsgBox("You've sent a lot of feedback today, how about you relax and go make a cave...", MsgBoxStyle.OkOnly);
                this.Close();
                return;
            }

            // Reached only when neither check above closed the form.
            Timer timer = new Timer();
            {
                // Raising Opacity by 0.08 per tick takes about 13 ticks to reach 1.0, where it is
                // clamped and the timer stops.
                timer.Interval = 1;
                timer.Start();
                timer.Tick += delegate
                {
                    Select();
                    this.Opacity = this.Opacity + 0.08d;
                    if (this.Opacity >= 1.0d) { timer.Stop(); this.Opacity = 1.0d; }
                };
            }
        }

        private void txt_Feedback_TextChanged(object sender, EventArgs e)
        {
            // 300 matches txt_Feedback.MaxLength; an empty box shows "300 characters remaining".
            int currentChars = 300 - txt_Feedback.TextLength;
            lbl_FeedbackChars.Text = currentChars.ToString() + " characters remaining";
            if (currentChars == 0)
            {
                lbl_FeedbackChars.ForeColor = Color.Red;
            }
            else
            {
                lbl_FeedbackChars.ForeColor = Color.White;
            }
            if ((txt_Name.TextLength > 0))
            {
                if ((txt_Feedback.TextLength == 0))
                {
                    btn_Send.Enabled = false;
                }
                else
                {
                    btn_Send.Enabled = true;
                }
            }
            else
            {
                btn_Send.Enabled = false;
            }
        }

        private void btn_Send_Click(object sender, EventArgs e)
        {
            btn_Send.Text = "Sending...";
            // Both boxes are made read-only because DoWork reads their Text directly while the
            // send runs, and Close is disabled so the form can't fade out mid-send.
            btn_Send.Enabled = false;
            btn_Close.Enabled = false;
            txt_Feedback.ReadOnly = true;
            txt_Name.ReadOnly = true;
            try
            {
                // RunWorkerAsync throws if the worker is already busy; the catch puts the controls
                // back exactly as RunWorkerCompleted would.
                BackgroundWorker1.RunWorkerAsync();
            }
            catch (Exception)
            {
                Interaction.MsgBox("An error occured. Please check your network connection.", MsgBoxStyle.OkOnly);
                btn_Send.Text = "Send";
                btn_Send.Enabled = true;
                txt_Feedback.ReadOnly = false;
                txt_Name.ReadOnly = false;
                btn_Close.Enabled = true;
            }
        }

        /// <summary>
        /// Anything thrown here, such as an SmtpException from Send, is not raised on this thread;
        /// it arrives as e.Error in RunWorkerCompleted.
        /// </summary>
        private void BackgroundWorker1_DoWork(object sender, DoWorkEventArgs e)
        {
            var smtp = new SmtpClient("smtp.gmail.com");
            {
                smtp.UseDefaultCredentials = false;
                smtp.EnableSsl = true;
                smtp.Credentials = new System.Net.NetworkCredential("feedback@mail.example", "You need a password to send a fucking email? No. This feature is being removed.");
                // Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
                smtp.Port = 587;
            }
            var msg = new MailMessage();
            {
                msg.From = new MailAddress("feedback@mail.example");
                // For a bug report from Player#0001 the subject becomes "bug - Player#0001".
                msg.Subject = FeedbackType + " - " + txt_Name.Text;
                msg.Body = txt_Feedback.Text;
                msg.To.Add("feedback@mail.example");
            }
            smtp.Send(msg);

        }


        /// <summary>
        /// This runs whether or not DoWork threw; a failed send (e.Error set) is not counted toward
        /// the daily limit and leaves the form open with its text.
        /// </summary>
        private void BackgroundWorker1_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            if (e.Error == null)
            {
                My.MyProject.Forms.MainMenu.feedbacks = My.MyProject.Forms.MainMenu.feedbacks + 1;
                Interaction.MsgBox("Thank you for your feedback!", MsgBoxStyle.OkOnly);
            }
            else
            {
                Interaction.MsgBox("An error occured. Please check your network connection.", MsgBoxStyle.OkOnly);
            }
            btn_Close.Enabled = true;
            btn_Send.Text = "Send";
            btn_Send.Enabled = true;
            txt_Feedback.ReadOnly = false;
            txt_Name.ReadOnly = false;
            if (e.Error != null) return;
            // Clearing the text fires txt_Feedback_TextChanged, which resets the counter and
            // disables Send again; the form then closes at once, without the fade used by
            // btn_Close.
            txt_Feedback.Text = "";
            Close();
        }

    }
}
