using System;
using System.Windows.Forms;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Diagnostics.CodeAnalysis;
using System.Drawing;
using Bunifu.Framework.UI;
using P2CC2.My;
using P2CC2.My.Resources;


using P2CC2;

namespace P2CC2
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Extras : System.Windows.Forms.Form
    {

        private System.ComponentModel.IContainer components;

        public Extras()
        {
            MouseDown += MoveForm_MouseDown;
            MouseMove += MoveForm_MouseMove;
            MouseUp += MoveForm_MouseUp;
            Load += Extras_Load;
            InitializeComponent();
        }

        [System.Diagnostics.DebuggerNonUserCode()]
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

        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Extras));
            this.btn_bug = new Bunifu.Framework.UI.BunifuFlatButton();
            this.btn_request = new Bunifu.Framework.UI.BunifuFlatButton();
            this.btn_suggestUpdateMsg = new Bunifu.Framework.UI.BunifuFlatButton();
            this.btn_suggestJimStreamBotResponse = new Bunifu.Framework.UI.BunifuFlatButton();
            this.BunifuElipse1 = new Bunifu.Framework.UI.BunifuElipse(this.components);
            this.btn_Close = new Bunifu.Framework.UI.BunifuImageButton();
            this.Label1 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)(this.btn_Close)).BeginInit();
            this.SuspendLayout();
            //
            //btn_bug
            //
            this.btn_bug.Activecolor = System.Drawing.Color.DarkRed;
            this.btn_bug.BackColor = System.Drawing.Color.DarkRed;
            this.btn_bug.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.btn_bug.BorderRadius = 7;
            this.btn_bug.ButtonText = "I found a bug";
            this.btn_bug.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_bug.DisabledColor = System.Drawing.Color.Gray;
            this.btn_bug.Iconcolor = System.Drawing.Color.Transparent;
            this.btn_bug.Iconimage = global::P2CC2.My.Resources.Resources.Withering_Blowhog_icon;
            this.btn_bug.Iconimage_right = null;
            this.btn_bug.Iconimage_right_Selected = null;
            this.btn_bug.Iconimage_Selected = null;
            this.btn_bug.IconMarginLeft = 0;
            this.btn_bug.IconMarginRight = 0;
            this.btn_bug.IconRightVisible = true;
            this.btn_bug.IconRightZoom = 0D;
            this.btn_bug.IconVisible = true;
            this.btn_bug.IconZoom = 90.0D;
            this.btn_bug.IsTab = false;
            this.btn_bug.Location = new System.Drawing.Point(19, 48);
            this.btn_bug.Name = "btn_bug";
            this.btn_bug.Normalcolor = System.Drawing.Color.DarkRed;
            this.btn_bug.OnHovercolor = System.Drawing.Color.Maroon;
            this.btn_bug.OnHoverTextColor = System.Drawing.Color.White;
            this.btn_bug.selected = false;
            this.btn_bug.Size = new System.Drawing.Size(190, 48);
            this.btn_bug.TabIndex = 0;
            this.btn_bug.Text = "I found a bug";
            this.btn_bug.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.btn_bug.Textcolor = System.Drawing.Color.White;
            this.btn_bug.TextFont = new System.Drawing.Font("Microsoft Sans Serif", 12.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)(0));
            //
            //btn_request
            //
            this.btn_request.Activecolor = System.Drawing.Color.Green;
            this.btn_request.BackColor = System.Drawing.Color.Green;
            this.btn_request.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.btn_request.BorderRadius = 7;
            this.btn_request.ButtonText = "I have a request";
            this.btn_request.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_request.DisabledColor = System.Drawing.Color.Gray;
            this.btn_request.Iconcolor = System.Drawing.Color.Transparent;
            this.btn_request.Iconimage = global::P2CC2.My.Resources.Resources.Honeywisp_icon;
            this.btn_request.Iconimage_right = null;
            this.btn_request.Iconimage_right_Selected = null;
            this.btn_request.Iconimage_Selected = null;
            this.btn_request.IconMarginLeft = 0;
            this.btn_request.IconMarginRight = 0;
            this.btn_request.IconRightVisible = true;
            this.btn_request.IconRightZoom = 0D;
            this.btn_request.IconVisible = true;
            this.btn_request.IconZoom = 90.0D;
            this.btn_request.IsTab = false;
            this.btn_request.Location = new System.Drawing.Point(215, 48);
            this.btn_request.Name = "btn_request";
            this.btn_request.Normalcolor = System.Drawing.Color.Green;
            this.btn_request.OnHovercolor = System.Drawing.Color.DarkGreen;
            this.btn_request.OnHoverTextColor = System.Drawing.Color.White;
            this.btn_request.selected = false;
            this.btn_request.Size = new System.Drawing.Size(205, 48);
            this.btn_request.TabIndex = 1;
            this.btn_request.Text = "I have a request";
            this.btn_request.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.btn_request.Textcolor = System.Drawing.Color.White;
            this.btn_request.TextFont = new System.Drawing.Font("Microsoft Sans Serif", 12.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)(0));
            //
            //btn_suggestUpdateMsg
            //
            this.btn_suggestUpdateMsg.Activecolor = System.Drawing.Color.LightSkyBlue;
            this.btn_suggestUpdateMsg.BackColor = System.Drawing.Color.LightSkyBlue;
            this.btn_suggestUpdateMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.btn_suggestUpdateMsg.BorderRadius = 7;
            this.btn_suggestUpdateMsg.ButtonText = "Suggest \"Checking for Updates\" messages";
            this.btn_suggestUpdateMsg.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_suggestUpdateMsg.DisabledColor = System.Drawing.Color.Gray;
            this.btn_suggestUpdateMsg.Iconcolor = System.Drawing.Color.Transparent;
            this.btn_suggestUpdateMsg.Iconimage = global::P2CC2.My.Resources.Resources.Empress_Bulblax_icon;
            this.btn_suggestUpdateMsg.Iconimage_right = null;
            this.btn_suggestUpdateMsg.Iconimage_right_Selected = null;
            this.btn_suggestUpdateMsg.Iconimage_Selected = null;
            this.btn_suggestUpdateMsg.IconMarginLeft = 5;
            this.btn_suggestUpdateMsg.IconMarginRight = 0;
            this.btn_suggestUpdateMsg.IconRightVisible = true;
            this.btn_suggestUpdateMsg.IconRightZoom = 0D;
            this.btn_suggestUpdateMsg.IconVisible = true;
            this.btn_suggestUpdateMsg.IconZoom = 50.0D;
            this.btn_suggestUpdateMsg.IsTab = false;
            this.btn_suggestUpdateMsg.Location = new System.Drawing.Point(19, 115);
            this.btn_suggestUpdateMsg.Name = "btn_suggestUpdateMsg";
            this.btn_suggestUpdateMsg.Normalcolor = System.Drawing.Color.LightSkyBlue;
            this.btn_suggestUpdateMsg.OnHovercolor = System.Drawing.Color.CadetBlue;
            this.btn_suggestUpdateMsg.OnHoverTextColor = System.Drawing.Color.White;
            this.btn_suggestUpdateMsg.selected = false;
            this.btn_suggestUpdateMsg.Size = new System.Drawing.Size(401, 31);
            this.btn_suggestUpdateMsg.TabIndex = 2;
            this.btn_suggestUpdateMsg.Text = "Suggest \"Checking for Updates\" messages";
            this.btn_suggestUpdateMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.btn_suggestUpdateMsg.Textcolor = System.Drawing.Color.White;
            this.btn_suggestUpdateMsg.TextFont = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)(0));
            //
            //btn_suggestJimStreamBotResponse
            //
            this.btn_suggestJimStreamBotResponse.Activecolor = System.Drawing.Color.LightSkyBlue;
            this.btn_suggestJimStreamBotResponse.BackColor = System.Drawing.Color.LightSkyBlue;
            this.btn_suggestJimStreamBotResponse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.btn_suggestJimStreamBotResponse.BorderRadius = 7;
            this.btn_suggestJimStreamBotResponse.ButtonText = "Suggest TalterenStream bot responses";
            this.btn_suggestJimStreamBotResponse.Cursor = System.Windows.Forms.Cursors.Hand;
            this.btn_suggestJimStreamBotResponse.DisabledColor = System.Drawing.Color.Gray;
            this.btn_suggestJimStreamBotResponse.Iconcolor = System.Drawing.Color.Transparent;
            this.btn_suggestJimStreamBotResponse.Iconimage = global::P2CC2.My.Resources.Resources.Creeping_Chrysanthemum_icon;
            this.btn_suggestJimStreamBotResponse.Iconimage_right = null;
            this.btn_suggestJimStreamBotResponse.Iconimage_right_Selected = null;
            this.btn_suggestJimStreamBotResponse.Iconimage_Selected = null;
            this.btn_suggestJimStreamBotResponse.IconMarginLeft = 5;
            this.btn_suggestJimStreamBotResponse.IconMarginRight = 0;
            this.btn_suggestJimStreamBotResponse.IconRightVisible = true;
            this.btn_suggestJimStreamBotResponse.IconRightZoom = 0D;
            this.btn_suggestJimStreamBotResponse.IconVisible = true;
            this.btn_suggestJimStreamBotResponse.IconZoom = 50.0D;
            this.btn_suggestJimStreamBotResponse.IsTab = false;
            this.btn_suggestJimStreamBotResponse.Location = new System.Drawing.Point(19, 152);
            this.btn_suggestJimStreamBotResponse.Name = "btn_suggestJimStreamBotResponse";
            this.btn_suggestJimStreamBotResponse.Normalcolor = System.Drawing.Color.LightSkyBlue;
            this.btn_suggestJimStreamBotResponse.OnHovercolor = System.Drawing.Color.CadetBlue;
            this.btn_suggestJimStreamBotResponse.OnHoverTextColor = System.Drawing.Color.White;
            this.btn_suggestJimStreamBotResponse.selected = false;
            this.btn_suggestJimStreamBotResponse.Size = new System.Drawing.Size(401, 31);
            this.btn_suggestJimStreamBotResponse.TabIndex = 3;
            this.btn_suggestJimStreamBotResponse.Text = "Suggest TalterenStream bot responses";
            this.btn_suggestJimStreamBotResponse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.btn_suggestJimStreamBotResponse.Textcolor = System.Drawing.Color.White;
            this.btn_suggestJimStreamBotResponse.TextFont = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)(0));
            //
            //BunifuElipse1
            //
            this.BunifuElipse1.ElipseRadius = 7;
            this.BunifuElipse1.TargetControl = this;
            //
            //btn_Close
            //
            this.btn_Close.BackColor = System.Drawing.Color.Transparent;
            this.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.btn_Close.Image = global::P2CC2.My.Resources.Resources.Close_Window_48px;
            this.btn_Close.ImageActive = null;
            this.btn_Close.Location = new System.Drawing.Point(395, 3);
            this.btn_Close.Name = "btn_Close";
            this.btn_Close.Size = new System.Drawing.Size(40, 40);
            this.btn_Close.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            this.btn_Close.TabIndex = 37;
            this.btn_Close.TabStop = false;
            this.btn_Close.Zoom = 8;
            //
            //Label1
            //
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (byte)(0));
            this.Label1.ForeColor = System.Drawing.Color.White;
            this.Label1.Location = new System.Drawing.Point(14, 12);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(73, 25);
            this.Label1.TabIndex = 38;
            this.Label1.Text = "Extras";
            //
            //Extras
            //
            this.AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 13.0F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.DimGray;
            this.ClientSize = new System.Drawing.Size(438, 201);
            this.ControlBox = false;
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.btn_Close);
            this.Controls.Add(this.btn_suggestJimStreamBotResponse);
            this.Controls.Add(this.btn_suggestUpdateMsg);
            this.Controls.Add(this.btn_request);
            this.Controls.Add(this.btn_bug);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "Extras";
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "Bugs, Requests, and Extras";
            ((System.ComponentModel.ISupportInitialize)(this.btn_Close)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BunifuFlatButton _btn_bug;

        internal virtual BunifuFlatButton btn_bug
        {
            get { return _btn_bug; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = btn_bug_Click;
                if (_btn_bug != null)
                {
                    _btn_bug.Click -= eventHandler;
                }

                _btn_bug = value;
                if (_btn_bug != null)
                {
                    _btn_bug.Click += eventHandler;
                }
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BunifuFlatButton _btn_request;

        internal virtual BunifuFlatButton btn_request
        {
            get { return _btn_request; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = btn_request_Click;
                if (_btn_request != null)
                {
                    _btn_request.Click -= eventHandler;
                }

                _btn_request = value;
                if (_btn_request != null)
                {
                    _btn_request.Click += eventHandler;
                }
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BunifuFlatButton _btn_suggestUpdateMsg;

        internal virtual BunifuFlatButton btn_suggestUpdateMsg
        {
            get { return _btn_suggestUpdateMsg; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = btn_suggestUpdateMsg_Click;
                if (_btn_suggestUpdateMsg != null)
                {
                    _btn_suggestUpdateMsg.Click -= eventHandler;
                }

                _btn_suggestUpdateMsg = value;
                if (_btn_suggestUpdateMsg != null)
                {
                    _btn_suggestUpdateMsg.Click += eventHandler;
                }
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BunifuFlatButton _btn_suggestJimStreamBotResponse;

        internal virtual BunifuFlatButton btn_suggestJimStreamBotResponse
        {
            get { return _btn_suggestJimStreamBotResponse; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = btn_suggestJimStreamBotResponse_Click;
                if (_btn_suggestJimStreamBotResponse != null)
                {
                    _btn_suggestJimStreamBotResponse.Click -= eventHandler;
                }

                _btn_suggestJimStreamBotResponse = value;
                if (_btn_suggestJimStreamBotResponse != null)
                {
                    _btn_suggestJimStreamBotResponse.Click += eventHandler;
                }
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BunifuElipse _BunifuElipse1;

        internal virtual BunifuElipse BunifuElipse1
        {
            get { return _BunifuElipse1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _BunifuElipse1 = value;
            }
        }

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private BunifuImageButton _btn_Close;

        internal virtual BunifuImageButton btn_Close
        {
            get { return _btn_Close; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = btn_Close_Click;
                if (_btn_Close != null)
                {
                    _btn_Close.Click -= eventHandler;
                }

                _btn_Close = value;
                if (_btn_Close != null)
                {
                    _btn_Close.Click += eventHandler;
                }
            }
        }

        public bool MoveForm;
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
                Location += (Size)(e.Location - (Size)MoveForm_MousePosition);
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

        [System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]
        private Label _Label1;

        internal virtual Label Label1
        {
            get { return _Label1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                MouseEventHandler mouseEventHandler = label_MouseDown;
                MouseEventHandler mouseEventHandler1 = label_MouseMove;
                MouseEventHandler mouseEventHandler2 = label_MouseUp;
                if (_Label1 != null)
                {
                    _Label1.MouseDown -= mouseEventHandler;
                    _Label1.MouseMove -= mouseEventHandler1;
                    _Label1.MouseUp -= mouseEventHandler2;
                }

                _Label1 = value;
                if (_Label1 != null)
                {
                    _Label1.MouseDown += mouseEventHandler;
                    _Label1.MouseMove += mouseEventHandler1;
                    _Label1.MouseUp += mouseEventHandler2;
                }
            }
        }

        public void label_MouseDown(object sender, MouseEventArgs e)
        {
            if (e.Button == MouseButtons.Left)
            {
                MoveForm = true;
                this.Cursor = Cursors.NoMove2D;
                MoveForm_MousePosition = e.Location;
            }
        }

        public void label_MouseMove(object sender, MouseEventArgs e)
        {
            if (MoveForm)
            {
                Location += (Size)(e.Location - (Size)MoveForm_MousePosition);
            }
        }

        public void label_MouseUp(object sender, MouseEventArgs e)
        {
            if (e.Button == MouseButtons.Left)
            {
                MoveForm = false;
                this.Cursor = Cursors.Default;
            }
        }
    }
}
