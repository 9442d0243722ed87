/*
 * Fades the form in when it loads and out when it closes, using a WinForms timer for each fade.
 * Each feedback button opens the shared feedback dialog modally, with a type tag set by whichever
 * button was clicked.
 */
using System;
using System.Windows.Forms;




namespace P2CC2
{
    public partial class Extras
    {
        #region Close
            private void btn_Close_Click(object sender, EventArgs e)
            {
                // Each tick lowers opacity by 0.16, so from 1 the form reaches zero after seven
                // ticks (1 − 7×0.16 = −0.12). The timer then stops before Close so no further tick
                // touches the closed form.
                var t = new System.Windows.Forms.Timer();
                t.Interval = 1;
                t.Start();
                t.Tick += (s, ev) =>
                {
                    Select();
                    Opacity -= 0.16;
                    if (Opacity <= 0)
                    {
                        t.Stop();
                        Opacity = 0;
                        Close();
                    }
                };
            }
        #endregion

        private void btn_suggestUpdateMsg_Click(object sender, EventArgs e)
        {
            // The tag is set before ShowDialog so the shared dialog instance already holds it when
            // it opens.
            P2CC2.My.MyProject.Forms.FeedbackInput.FeedbackType = "updatemsg";
            P2CC2.My.MyProject.Forms.FeedbackInput.ShowDialog();
        }

        private void btn_suggestJimStreamBotResponse_Click(object sender, EventArgs e)
        {
            P2CC2.My.MyProject.Forms.FeedbackInput.FeedbackType = "botresponse";
            P2CC2.My.MyProject.Forms.FeedbackInput.ShowDialog();
        }

        private void btn_bug_Click(object sender, EventArgs e)
        {
            P2CC2.My.MyProject.Forms.FeedbackInput.FeedbackType = "bug";
            P2CC2.My.MyProject.Forms.FeedbackInput.ShowDialog();
        }
        
        private void btn_request_Click(object sender, EventArgs e)
        {
            P2CC2.My.MyProject.Forms.FeedbackInput.FeedbackType = "request";
            P2CC2.My.MyProject.Forms.FeedbackInput.ShowDialog();
        }

        private void Extras_Load(object sender, EventArgs e)
        {
            // Each tick adds 0.08, so opacity reaches 1 after thirteen ticks (13×0.08 = 1.04) and
            // is pinned to exactly 1 as the timer stops.
            Opacity = 0;
            var t = new System.Windows.Forms.Timer();
            t.Interval = 1;
            t.Start();
            t.Tick += (s, ev) =>
            {
                Select();
                Opacity += 0.08;
                if (Opacity >= 1)
                {
                    t.Stop();
                    Opacity = 1;
                }
            };
        }

    }
}
