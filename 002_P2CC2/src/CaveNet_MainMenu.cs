/*
 * A borderless, draggable menu window that sends the user to a shared online cave list with preset
 * filters, a modal search dialog, an external upload page, or help message boxes. Each button
 * property's setter moves its click handler from the old control to the new one, so
 * InitializeComponent assigning the controls is what wires every click. The constructor subscribes
 * the drag, load and closing events before InitializeComponent runs. The three list buttons set
 * the ONLINE_CAVES form's label and checkboxes, call Reload, show it and hide this menu. Closing
 * this window by any route shows MainMenu again, and on load the window fades in from fully
 * transparent.
 */
using Bunifu.Framework.UI;
using Microsoft.VisualBasic;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace P2CC2
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class CaveNet_MainMenu : Form
    {
        /// <summary>
        /// Disposed in Dispose only when it is non-null; InitializeComponent here never assigns it.
        /// </summary>
        private IContainer components;

        /// <summary>
        /// Backing fields for the control properties below; the button fields are written only
        /// through their setters so that the click handlers follow whichever control is current.
        /// </summary>
        private Label _Label1;
        private Button _btn_Upload;
        private Button _btn_Featured;
        private Button _btn_Verified;
        private Button _btn_All;
        private BunifuImageButton _btn_Close;
        private Button _btn_Search;
        private BunifuImageButton _btn_FeaturedHelp;
        private BunifuImageButton _btn_HallOfFameHelp;
        private Label _Label3;

        /// <summary>
        /// The finally block makes base.Dispose run even if disposing the components container
        /// throws.
        /// </summary>
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        /// <summary>
        /// Builds every control and assigns it through its property, which also attaches the click
        /// handlers. BeginInit/EndInit bracket the three image buttons, and
        /// SuspendLayout/ResumeLayout batch the layout work. TransparencyKey matches BackColor
        /// (DimGray), so pixels of that colour become see-through and the stretched background
        /// image gives the window its visible shape.
        /// </summary>
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(CaveNet_MainMenu));
            this.Label1 = new System.Windows.Forms.Label();
            this.btn_Upload = new System.Windows.Forms.Button();
            this.btn_Featured = new System.Windows.Forms.Button();
            this.btn_Verified = new System.Windows.Forms.Button();
            this.btn_All = new System.Windows.Forms.Button();
            this.btn_Close = new Bunifu.Framework.UI.BunifuImageButton();
            this.btn_Search = new System.Windows.Forms.Button();
            this.btn_FeaturedHelp = new Bunifu.Framework.UI.BunifuImageButton();
            this.btn_HallOfFameHelp = new Bunifu.Framework.UI.BunifuImageButton();
            this.Label3 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)this.btn_Close).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.btn_FeaturedHelp).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.btn_HallOfFameHelp).BeginInit();
            this.SuspendLayout();
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.BackColor = System.Drawing.Color.Black;
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 24F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label1.ForeColor = System.Drawing.Color.White;
            this.Label1.Location = new Point(59, 40);
            this.Label1.Name = "Label1";
            this.Label1.Size = new Size(346, 37);
            this.Label1.TabIndex = 0;
            this.Label1.Text = "Welcome to Cave Net";
            // 
            // btn_Upload
            // 
            this.btn_Upload.BackColor = System.Drawing.Color.MediumSeaGreen;
            this.btn_Upload.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_Upload.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.btn_Upload.FlatAppearance.BorderSize = 3;
            this.btn_Upload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            this.btn_Upload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SeaGreen;
            this.btn_Upload.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btn_Upload.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btn_Upload.ForeColor = System.Drawing.Color.White;
            this.btn_Upload.Location = new Point(112, 286);
            this.btn_Upload.Name = "btn_Upload";
            this.btn_Upload.Size = new Size(241, 35);
            this.btn_Upload.TabIndex = 11;
            this.btn_Upload.Text = "Upload your own cave";
            this.btn_Upload.UseVisualStyleBackColor = false;
            // 
            // btn_Featured
            // 
            this.btn_Featured.BackColor = System.Drawing.Color.MediumSlateBlue;
            this.btn_Featured.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_Featured.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.btn_Featured.FlatAppearance.BorderSize = 3;
            this.btn_Featured.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            this.btn_Featured.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateBlue;
            this.btn_Featured.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btn_Featured.Font = new System.Drawing.Font("Microsoft Sans Serif", 18F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btn_Featured.ForeColor = System.Drawing.Color.White;
            this.btn_Featured.Location = new Point(112, 179);
            this.btn_Featured.Name = "btn_Featured";
            this.btn_Featured.Size = new Size(241, 42);
            this.btn_Featured.TabIndex = 12;
            this.btn_Featured.Text = "Hall of Fame";
            this.btn_Featured.UseVisualStyleBackColor = false;
            // 
            // btn_Verified
            // 
            this.btn_Verified.BackColor = System.Drawing.Color.Turquoise;
            this.btn_Verified.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_Verified.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.btn_Verified.FlatAppearance.BorderSize = 3;
            this.btn_Verified.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            this.btn_Verified.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkTurquoise;
            this.btn_Verified.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btn_Verified.Font = new System.Drawing.Font("Microsoft Sans Serif", 20.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btn_Verified.ForeColor = System.Drawing.Color.White;
            this.btn_Verified.Location = new Point(112, 117);
            this.btn_Verified.Name = "btn_Verified";
            this.btn_Verified.Size = new Size(241, 56);
            this.btn_Verified.TabIndex = 13;
            this.btn_Verified.Text = "Featured Caves";
            this.btn_Verified.UseVisualStyleBackColor = false;
            // 
            // btn_All
            // 
            this.btn_All.BackColor = System.Drawing.Color.MediumOrchid;
            this.btn_All.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_All.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.btn_All.FlatAppearance.BorderSize = 3;
            this.btn_All.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            this.btn_All.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrchid;
            this.btn_All.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btn_All.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btn_All.ForeColor = System.Drawing.Color.White;
            this.btn_All.Location = new Point(112, 227);
            this.btn_All.Name = "btn_All";
            this.btn_All.Size = new Size(117, 36);
            this.btn_All.TabIndex = 14;
            this.btn_All.Text = "All Caves";
            this.btn_All.UseVisualStyleBackColor = false;
            // 
            // btn_Close
            // 
            this.btn_Close.BackColor = System.Drawing.Color.Transparent;
            this.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.btn_Close.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_Close.Image = global::P2CC2.My.Resources.Resources.win10_white_Delete_64px;
            this.btn_Close.ImageActive = null;
            this.btn_Close.Location = new Point(413, 18);
            this.btn_Close.Name = "btn_Close";
            this.btn_Close.Size = new Size(30, 30);
            this.btn_Close.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            this.btn_Close.TabIndex = 15;
            this.btn_Close.TabStop = false;
            this.btn_Close.Zoom = 8;
            // 
            // btn_Search
            // 
            this.btn_Search.BackColor = System.Drawing.Color.LimeGreen;
            this.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_Search.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.btn_Search.FlatAppearance.BorderSize = 3;
            this.btn_Search.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            this.btn_Search.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen;
            this.btn_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btn_Search.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btn_Search.ForeColor = System.Drawing.Color.White;
            this.btn_Search.Location = new Point(235, 227);
            this.btn_Search.Name = "btn_Search";
            this.btn_Search.Size = new Size(118, 36);
            this.btn_Search.TabIndex = 16;
            this.btn_Search.Text = "Search";
            this.btn_Search.UseVisualStyleBackColor = false;
            // 
            // btn_FeaturedHelp
            // 
            this.btn_FeaturedHelp.BackColor = System.Drawing.Color.Transparent;
            this.btn_FeaturedHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.btn_FeaturedHelp.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_FeaturedHelp.Image = global::P2CC2.My.Resources.Resources.win10_white_Help_64px;
            this.btn_FeaturedHelp.ImageActive = null;
            this.btn_FeaturedHelp.Location = new Point(359, 130);
            this.btn_FeaturedHelp.Name = "btn_FeaturedHelp";
            this.btn_FeaturedHelp.Size = new Size(30, 30);
            this.btn_FeaturedHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            this.btn_FeaturedHelp.TabIndex = 17;
            this.btn_FeaturedHelp.TabStop = false;
            this.btn_FeaturedHelp.Zoom = 8;
            // 
            // btn_HallOfFameHelp
            // 
            this.btn_HallOfFameHelp.BackColor = System.Drawing.Color.Transparent;
            this.btn_HallOfFameHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.btn_HallOfFameHelp.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_HallOfFameHelp.Image = global::P2CC2.My.Resources.Resources.win10_white_Help_64px;
            this.btn_HallOfFameHelp.ImageActive = null;
            this.btn_HallOfFameHelp.Location = new Point(359, 185);
            this.btn_HallOfFameHelp.Name = "btn_HallOfFameHelp";
            this.btn_HallOfFameHelp.Size = new Size(30, 30);
            this.btn_HallOfFameHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            this.btn_HallOfFameHelp.TabIndex = 18;
            this.btn_HallOfFameHelp.TabStop = false;
            this.btn_HallOfFameHelp.Zoom = 8;
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.BackColor = System.Drawing.Color.Transparent;
            this.Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label3.ForeColor = System.Drawing.Color.White;
            this.Label3.Location = new Point(63, 77);
            this.Label3.Name = "Label3";
            this.Label3.Size = new Size(338, 20);
            this.Label3.TabIndex = 19;
            this.Label3.Text = "The easiest way to play and share caves online";
            // 
            // CaveNet_MainMenu
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.DimGray;
            this.BackgroundImage = global::P2CC2.My.Resources.Resources.OptionsScreenBorder;
            this.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.ClientSize = new Size(464, 353);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.btn_HallOfFameHelp);
            this.Controls.Add(this.btn_FeaturedHelp);
            this.Controls.Add(this.btn_Search);
            this.Controls.Add(this.btn_Close);
            this.Controls.Add(this.btn_All);
            this.Controls.Add(this.btn_Verified);
            this.Controls.Add(this.btn_Featured);
            this.Controls.Add(this.btn_Upload);
            this.Controls.Add(this.Label1);
            this.DoubleBuffered = true;
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Name = "CaveNet_MainMenu";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Cave Net";
            this.TransparencyKey = System.Drawing.Color.DimGray;
            ((System.ComponentModel.ISupportInitialize)this.btn_Close).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.btn_FeaturedHelp).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.btn_HallOfFameHelp).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        /// <summary>
        /// The label properties hold no handlers; Synchronized makes each setter lock on the form
        /// instance, as in every property here.
        /// </summary>
        internal virtual Label Label1
        {
            get
            {
                return _Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        /// <summary>
        /// Shows "Upload your own cave"; its Click goes to btn_Upload_Click.
        /// </summary>
        internal virtual Button btn_Upload
        {
            get
            {
                return _btn_Upload;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The same method-group delegate is used to unsubscribe and to subscribe, so
                // removal matches the handler that was added earlier.
                EventHandler handler = btn_Upload_Click;
                // Detaching from the old control stops a replaced button from still firing this
                // form's handler, and it prevents a double subscription if the same control is
                // assigned again.
                if (_btn_Upload != null)
                {
                    _btn_Upload.Click -= handler;
                }

                _btn_Upload = value;
                // Assigning null leaves the field empty with no handler attached.
                if (_btn_Upload != null)
                {
                    _btn_Upload.Click += handler;
                }
            }
        }

        /// <summary>
        /// The field name differs from the caption: this button shows "Hall of Fame" and opens the
        /// verified plus featured list.
        /// </summary>
        internal virtual Button btn_Featured
        {
            get
            {
                return _btn_Featured;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = btn_Featured_Click;
                if (_btn_Featured != null)
                {
                    _btn_Featured.Click -= handler;
                }

                _btn_Featured = value;
                if (_btn_Featured != null)
                {
                    _btn_Featured.Click += handler;
                }
            }
        }

        /// <summary>
        /// Shows "Featured Caves" and opens the list filtered to verified caves only.
        /// </summary>
        internal virtual Button btn_Verified
        {
            get
            {
                return _btn_Verified;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = btn_Verified_Click;
                if (_btn_Verified != null)
                {
                    _btn_Verified.Click -= handler;
                }

                _btn_Verified = value;
                if (_btn_Verified != null)
                {
                    _btn_Verified.Click += handler;
                }
            }
        }

        /// <summary>
        /// Shows "All Caves" and opens the list with both the verified and featured filters
        /// cleared.
        /// </summary>
        internal virtual Button btn_All
        {
            get
            {
                return _btn_All;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = btn_All_Click;
                if (_btn_All != null)
                {
                    _btn_All.Click -= handler;
                }

                _btn_All = value;
                if (_btn_All != null)
                {
                    _btn_All.Click += handler;
                }
            }
        }

        /// <summary>
        /// The image button in the top-right corner; its click returns to MainMenu and closes this
        /// form.
        /// </summary>
        internal virtual BunifuImageButton btn_Close
        {
            get
            {
                return _btn_Close;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = btn_Close_Click;
                if (_btn_Close != null)
                {
                    _btn_Close.Click -= handler;
                }

                _btn_Close = value;
                if (_btn_Close != null)
                {
                    _btn_Close.Click += handler;
                }
            }
        }

        /// <summary>
        /// Opens the search dialog modally.
        /// </summary>
        internal virtual Button btn_Search
        {
            get
            {
                return _btn_Search;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = btn_Search_Click;
                if (_btn_Search != null)
                {
                    _btn_Search.Click -= handler;
                }

                _btn_Search = value;
                if (_btn_Search != null)
                {
                    _btn_Search.Click += handler;
                }
            }
        }

        /// <summary>
        /// Help icon beside the "Featured Caves" button.
        /// </summary>
        internal virtual BunifuImageButton btn_FeaturedHelp
        {
            get
            {
                return _btn_FeaturedHelp;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = btn_FeaturedHelp_Click;
                if (_btn_FeaturedHelp != null)
                {
                    _btn_FeaturedHelp.Click -= handler;
                }

                _btn_FeaturedHelp = value;
                if (_btn_FeaturedHelp != null)
                {
                    _btn_FeaturedHelp.Click += handler;
                }
            }
        }

        /// <summary>
        /// Help icon beside the "Hall of Fame" button.
        /// </summary>
        internal virtual BunifuImageButton btn_HallOfFameHelp
        {
            get
            {
                return _btn_HallOfFameHelp;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = btn_HallOfFameHelp_Click;
                if (_btn_HallOfFameHelp != null)
                {
                    _btn_HallOfFameHelp.Click -= handler;
                }

                _btn_HallOfFameHelp = value;
                if (_btn_HallOfFameHelp != null)
                {
                    _btn_HallOfFameHelp.Click += handler;
                }
            }
        }

        internal virtual Label Label3
        {
            get
            {
                return _Label3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label3 = value;
            }
        }

        /// <summary>
        /// These handlers are attached before the controls exist. Load and Closing fire only later,
        /// when the form is shown and when it closes.
        /// </summary>
        public CaveNet_MainMenu()
        {
            MouseDown += this.MoveForm_MouseDown;
            MouseMove += this.MoveForm_MouseMove;
            MouseUp += this.MoveForm_MouseUp;
            Load += this.CaveNet_MainMenu_Load;
            Closing += CaveNet_MainMenu_Closing;
            InitializeComponent();
        }

        /// <summary>
        /// True between a left-button press and its release on the form's own surface. Presses on
        /// child controls go to those controls, so they do not start a drag.
        /// </summary>
        public bool MoveForm;
        /// <summary>
        /// The grab point in client coordinates at the moment the press began.
        /// </summary>
        public Point MoveForm_MousePosition;

        public void MoveForm_MouseDown(object sender, MouseEventArgs e)
        {
            if (e.Button == MouseButtons.Left)
            {
                MoveForm = true;
                this.Cursor = Cursors.NoMove2D;
                MoveForm_MousePosition = e.Location;
            }
        }

        public void MoveForm_MouseMove(object sender, MouseEventArgs e)
        {
            if (MoveForm)
            {
                // The form moves by how far the cursor is from the grab point. With the grab at
                // (10,10) and the cursor at (15,12), Location shifts by (5,2), and the grab point
                // is then under the cursor again, so later deltas stay small.
                Location = Location + (Size)e.Location - (Size)MoveForm_MousePosition;
            }
        }

        public void MoveForm_MouseUp(object sender, MouseEventArgs e)
        {
            if (e.Button == MouseButtons.Left)
            {
                MoveForm = false;
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// MainMenu is shown here and again by the Closing handler, so it reappears whichever way
        /// this form closes.
        /// </summary>
        private void btn_Close_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.MainMenu.Show();
            Close();
        }

        /// <summary>
        /// Opens the upload web page through the shell while this menu stays open.
        /// </summary>
        private void btn_Upload_Click(object sender, EventArgs e)
        {
            Process.Start("https://docs.google.com/forms/d/e/UPLOAD_FORM_ID_PLACEHOLDER/viewform");
        }

        /// <summary>
        /// Clears the verified and featured filters and keeps both the challenge and story modes.
        /// The filters are set before Reload so that the reload uses them. The list form is
        /// enabled, reloaded and shown before this menu hides.
        /// </summary>
        private void btn_All_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ONLINE_CAVES.lbl_ViewType.Text = "All Caves";
            My.MyProject.Forms.ONLINE_CAVES.chk_Verified.Checked = false;
            My.MyProject.Forms.ONLINE_CAVES.chk_Featured.Checked = false;
            My.MyProject.Forms.ONLINE_CAVES.chk_ChallengeMode.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.chk_StoryMode.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.Enabled = true;
            My.MyProject.Forms.ONLINE_CAVES.Reload();
            My.MyProject.Forms.ONLINE_CAVES.Show();
            Hide();
        }

        /// <summary>
        /// Same sequence as All Caves, but with the verified filter on and the featured filter off.
        /// </summary>
        private void btn_Verified_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ONLINE_CAVES.lbl_ViewType.Text = "Featured Caves";
            My.MyProject.Forms.ONLINE_CAVES.chk_Verified.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.chk_Featured.Checked = false;
            My.MyProject.Forms.ONLINE_CAVES.chk_ChallengeMode.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.chk_StoryMode.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.Enabled = true;
            My.MyProject.Forms.ONLINE_CAVES.Reload();
            My.MyProject.Forms.ONLINE_CAVES.Show();
            Hide();
        }

        /// <summary>
        /// Both the verified and featured filters are on, so this is the narrowest of the three
        /// lists.
        /// </summary>
        private void btn_Featured_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ONLINE_CAVES.lbl_ViewType.Text = "Hall of Fame";
            My.MyProject.Forms.ONLINE_CAVES.chk_Verified.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.chk_Featured.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.chk_ChallengeMode.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.chk_StoryMode.Checked = true;
            My.MyProject.Forms.ONLINE_CAVES.Enabled = true;
            My.MyProject.Forms.ONLINE_CAVES.Reload();
            My.MyProject.Forms.ONLINE_CAVES.Show();
            Hide();
        }

        /// <summary>
        /// An OK-only message box that explains the Featured list.
        /// </summary>
        private void btn_FeaturedHelp_Click(object sender, EventArgs e)
        {
            Interaction.MsgBox("Caves that appear under the Featured list have all been verified by a Cave Net moderator.\r\n\r\nTo view all caves regardless of whether or not they have been verified, go to the \"All Caves\" list.", MsgBoxStyle.OkOnly);
        }

        /// <summary>
        /// An OK-only message box that explains the Hall of Fame.
        /// </summary>
        private void btn_HallOfFameHelp_Click(object sender, EventArgs e)
        {
            Interaction.MsgBox("Caves that appear under the Hall of Fame have been individually selected upon verification based on their (subjective) quality (really good caves).", MsgBoxStyle.OkOnly);
        }

        /// <summary>
        /// Fade-in: opacity starts at 0 and each timer tick adds 0.08. After 12 ticks it is 0.96;
        /// the 13th tick reaches 1.04, which passes the check, so the timer stops and opacity is
        /// set to exactly 1.
        /// </summary>
        private void CaveNet_MainMenu_Load(object sender, EventArgs e)
        {
            Opacity = 0d;
            var Timer1 = new Timer();
            Timer1.Interval = 1;
            Timer1.Start();
            // The handler is attached after Start, but ticks are delivered through the message
            // loop, which runs only after this Load handler returns.
            Timer1.Tick += delegate
            {
                // fade in animation
                Select();
                Opacity = Opacity + 0.08d;
                if (Opacity >= 1d)
                {
                    Timer1.Stop();
                    Opacity = 1d;
                    Enabled = true;
                }
            };
        }

        /// <summary>
        /// Runs on every close, including Alt+F4 and the close button, so the main menu always
        /// comes back.
        /// </summary>
        private void CaveNet_MainMenu_Closing(object sender, CancelEventArgs e)
        {
            My.MyProject.Forms.MainMenu.Show();
        }

        /// <summary>
        /// ShowDialog blocks here until the search dialog closes, and this menu stays visible
        /// underneath it.
        /// </summary>
        private void btn_Search_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.CaveNet_SearchMenu.ShowDialog();
        }
    }
}
