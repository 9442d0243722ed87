using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace P2CC2
{
    [DesignerGenerated()]
    public partial class FeedbackInput : System.Windows.Forms.Form
    {

        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FeedbackInput));
            this.BunifuElipse1 = new Bunifu.Framework.UI.BunifuElipse(this.components);
            this.Label1 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.txt_Name = new System.Windows.Forms.TextBox();
            this.lbl_NameChars = new System.Windows.Forms.Label();
            this.btn_Close = new Bunifu.Framework.UI.BunifuImageButton();
            this.lbl_FeedbackChars = new System.Windows.Forms.Label();
            this.txt_Feedback = new System.Windows.Forms.TextBox();
            this.lbl_FeedbackTitle = new System.Windows.Forms.Label();
            this.btn_Send = new Bunifu.Framework.UI.BunifuFlatButton();
            this.BackgroundWorker1 = new System.ComponentModel.BackgroundWorker();
            ((System.ComponentModel.ISupportInitialize)(this.btn_Close)).BeginInit();
            this.SuspendLayout();
            // 
            // BunifuElipse1
            // 
            this.BunifuElipse1.ElipseRadius = 5;
            this.BunifuElipse1.TargetControl = this;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label1.ForeColor = System.Drawing.Color.White;
            this.Label1.Location = new System.Drawing.Point(12, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(162, 25);
            this.Label1.TabIndex = 0;
            this.Label1.Text = "Feedback Form";
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label2.ForeColor = System.Drawing.Color.White;
            this.Label2.Location = new System.Drawing.Point(13, 57);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(320, 20);
            this.Label2.TabIndex = 1;
            this.Label2.Text = "Discord Tag (e.g. Player#0001) or Nickname";
            // 
            // txt_Name
            // 
            this.txt_Name.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txt_Name.Location = new System.Drawing.Point(17, 80);
            this.txt_Name.MaxLength = 50;
            this.txt_Name.Name = "txt_Name";
            this.txt_Name.Size = new System.Drawing.Size(320, 26);
            this.txt_Name.TabIndex = 2;
            // 
            // lbl_NameChars
            // 
            this.lbl_NameChars.AutoSize = true;
            this.lbl_NameChars.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbl_NameChars.ForeColor = System.Drawing.Color.White;
            this.lbl_NameChars.Location = new System.Drawing.Point(14, 109);
            this.lbl_NameChars.Name = "lbl_NameChars";
            this.lbl_NameChars.Size = new System.Drawing.Size(120, 13);
            this.lbl_NameChars.TabIndex = 3;
            this.lbl_NameChars.Text = "50 characters remaining";
            // 
            // btn_Close
            // 
            this.btn_Close.BackColor = Color.Transparent;
            this.btn_Close.BackgroundImageLayout = ImageLayout.None;
            this.btn_Close.Image = global::P2CC2.My.Resources.Resources.Close_Window_48px;
            this.btn_Close.ImageActive = null;
            this.btn_Close.Location = new System.Drawing.Point(440, 4);
            this.btn_Close.Name = "btn_Close";
            this.btn_Close.Size = new System.Drawing.Size(40, 40);
            this.btn_Close.SizeMode = PictureBoxSizeMode.Zoom;
            this.btn_Close.TabIndex = 38;
            this.btn_Close.TabStop = false;
            this.btn_Close.Zoom = 8;
            // 
            // lbl_FeedbackChars
            // 
            this.lbl_FeedbackChars.AutoSize = true;
            this.lbl_FeedbackChars.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbl_FeedbackChars.ForeColor = System.Drawing.Color.White;
            this.lbl_FeedbackChars.Location = new System.Drawing.Point(14, 335);
            this.lbl_FeedbackChars.Name = "lbl_FeedbackChars";
            this.lbl_FeedbackChars.Size = new System.Drawing.Size(126, 13);
            this.lbl_FeedbackChars.TabIndex = 41;
            this.lbl_FeedbackChars.Text = "300 characters remaining";
            // 
            // txt_Feedback
            // 
            this.txt_Feedback.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txt_Feedback.Location = new System.Drawing.Point(17, 159);
            this.txt_Feedback.MaxLength = 300;
            this.txt_Feedback.Multiline = true;
            this.txt_Feedback.Name = "txt_Feedback";
            this.txt_Feedback.Size = new System.Drawing.Size(452, 173);
            this.txt_Feedback.TabIndex = 40;
            // 
            // lbl_FeedbackTitle
            // 
            this.lbl_FeedbackTitle.AutoSize = true;
            this.lbl_FeedbackTitle.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lbl_FeedbackTitle.ForeColor = System.Drawing.Color.White;
            this.lbl_FeedbackTitle.Location = new System.Drawing.Point(13, 136);
            this.lbl_FeedbackTitle.Name = "lbl_FeedbackTitle";
            this.lbl_FeedbackTitle.Size = new System.Drawing.Size(389, 20);
            this.lbl_FeedbackTitle.TabIndex = 39;
            this.lbl_FeedbackTitle.Text = "If you\'re seeing this, you (ironically) encountered a bug";
            // 
            // btn_Send
            // 
            this.btn_Send.Activecolor = System.Drawing.Color.GreenYellow;
            this.btn_Send.BackColor = System.Drawing.Color.DarkGreen;
            this.btn_Send.BackgroundImageLayout = ImageLayout.Stretch;
            this.btn_Send.BorderRadius = 7;
            this.btn_Send.ButtonText = "Send";
            this.btn_Send.Cursor = Cursors.Hand;
            this.btn_Send.DisabledColor = Color.Gray;
            this.btn_Send.Enabled = false;
            this.btn_Send.Iconcolor = Color.Transparent;
            this.btn_Send.Iconimage = global::P2CC2.My.Resources.Resources.blaax;
            this.btn_Send.Iconimage_right = null;
            this.btn_Send.Iconimage_right_Selected = null;
            this.btn_Send.Iconimage_Selected = null;
            this.btn_Send.IconMarginLeft = 0;
            this.btn_Send.IconMarginRight = 0;
            this.btn_Send.IconRightVisible = true;
            this.btn_Send.IconRightZoom = 0.0d;
            this.btn_Send.IconVisible = true;
            this.btn_Send.IconZoom = 70.0d;
            this.btn_Send.IsTab = false;
            this.btn_Send.Location = new System.Drawing.Point(163, 359);
            this.btn_Send.Name = "btn_Send";
            this.btn_Send.Normalcolor = System.Drawing.Color.DarkGreen;
            this.btn_Send.OnHovercolor = Color.LightGreen;
            this.btn_Send.OnHoverTextColor = Color.White;
            this.btn_Send.selected = false;
            this.btn_Send.Size = new System.Drawing.Size(159, 34);
            this.btn_Send.TabIndex = 42;
            this.btn_Send.Text = "Send";
            this.btn_Send.TextAlign = ContentAlignment.MiddleCenter;
            this.btn_Send.Textcolor = System.Drawing.Color.White;
            this.btn_Send.TextFont = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            // 
            // FeedbackInput
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.OliveDrab;
            this.ClientSize = new System.Drawing.Size(485, 406);
            this.ControlBox = false;
            this.Controls.Add(this.btn_Send);
            this.Controls.Add(this.lbl_FeedbackChars);
            this.Controls.Add(this.txt_Feedback);
            this.Controls.Add(this.lbl_FeedbackTitle);
            this.Controls.Add(this.btn_Close);
            this.Controls.Add(this.lbl_NameChars);
            this.Controls.Add(this.txt_Name);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.Name = "FeedbackInput";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Provide Feedback";
            ((System.ComponentModel.ISupportInitialize)(this.btn_Close)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        internal virtual Bunifu.Framework.UI.BunifuElipse BunifuElipse1
        {
            get
            {
                return _BunifuElipse1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _BunifuElipse1 = value;
            }
        }

        internal virtual Label lbl_NameChars
        {
            get
            {
                return _lbl_NameChars;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lbl_NameChars = value;
            }
        }

        internal virtual TextBox txt_Name
        {
            get
            {
                return _txt_Name;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value_TextChanged = new EventHandler(txt_Name_TextChanged);
                if (_txt_Name != null)
                {
                    _txt_Name.TextChanged -= value_TextChanged;
                }

                _txt_Name = value;
                if (_txt_Name != null)
                {
                    _txt_Name.TextChanged += value_TextChanged;
                }
            }
        }

        internal virtual Label Label2
        {
            get
            {
                return _Label2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }

        internal virtual Label Label1
        {
            get
            {
                return _Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                MouseEventHandler value_MouseDown = new MouseEventHandler(label_MouseDown);
                MouseEventHandler value_MouseMove = new MouseEventHandler(label_MouseMove);
                MouseEventHandler value_MouseUp = new MouseEventHandler(label_MouseUp);
                if (_Label1 != null)
                {
                    _Label1.MouseDown -= value_MouseDown;
                    _Label1.MouseMove -= value_MouseMove;
                    _Label1.MouseUp -= value_MouseUp;
                }

                _Label1 = value;
                if (_Label1 != null)
                {
                    _Label1.MouseDown += value_MouseDown;
                    _Label1.MouseMove += value_MouseMove;
                    _Label1.MouseUp += value_MouseUp;
                }
            }
        }

        internal virtual Bunifu.Framework.UI.BunifuImageButton btn_Close
        {
            get
            {
                return _btn_Close;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value_Click = new EventHandler(btn_Close_Click);
                if (_btn_Close != null)
                {
                    _btn_Close.Click -= value_Click;
                }

                _btn_Close = value;
                if (_btn_Close != null)
                {
                    _btn_Close.Click += value_Click;
                }
            }
        }

        internal virtual Label lbl_FeedbackChars
        {
            get
            {
                return _lbl_FeedbackChars;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lbl_FeedbackChars = value;
            }
        }

        internal virtual TextBox txt_Feedback
        {
            get
            {
                return _txt_Feedback;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value_TextChanged = new EventHandler(txt_Feedback_TextChanged);
                if (_txt_Feedback != null)
                {
                    _txt_Feedback.TextChanged -= value_TextChanged;
                }

                _txt_Feedback = value;
                if (_txt_Feedback != null)
                {
                    _txt_Feedback.TextChanged += value_TextChanged;
                }
            }
        }

        internal virtual Label lbl_FeedbackTitle
        {
            get
            {
                return _lbl_FeedbackTitle;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lbl_FeedbackTitle = value;
            }
        }

        internal virtual Bunifu.Framework.UI.BunifuFlatButton btn_Send
        {
            get
            {
                return _btn_Send;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value_Click = new EventHandler(btn_Send_Click);
                if (_btn_Send != null)
                {
                    _btn_Send.Click -= value_Click;
                }

                _btn_Send = value;
                if (_btn_Send != null)
                {
                    _btn_Send.Click += value_Click;
                }
            }
        }

        internal virtual System.ComponentModel.BackgroundWorker BackgroundWorker1
        {
            get
            {
                return _BackgroundWorker1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                DoWorkEventHandler value_DoWork = new DoWorkEventHandler(BackgroundWorker1_DoWork);
                RunWorkerCompletedEventHandler value_RunWorkerCompleted = new RunWorkerCompletedEventHandler(BackgroundWorker1_RunWorkerCompleted);
                if (_BackgroundWorker1 != null)
                {
                    _BackgroundWorker1.DoWork -= value_DoWork;
                    _BackgroundWorker1.RunWorkerCompleted -= value_RunWorkerCompleted;
                }

                _BackgroundWorker1 = value;
                if (_BackgroundWorker1 != null)
                {
                    _BackgroundWorker1.DoWork += value_DoWork;
                    _BackgroundWorker1.RunWorkerCompleted += value_RunWorkerCompleted;
                }
            }
        }
        private System.Windows.Forms.Label _lbl_NameChars;

        private System.Windows.Forms.TextBox _txt_Name;

        private System.Windows.Forms.Label _Label2;

        private System.Windows.Forms.Label _Label1;

        private Bunifu.Framework.UI.BunifuElipse _BunifuElipse1;

        private Bunifu.Framework.UI.BunifuImageButton _btn_Close;

        private System.Windows.Forms.Label _lbl_FeedbackChars;

        private System.Windows.Forms.TextBox _txt_Feedback;

        private System.Windows.Forms.Label _lbl_FeedbackTitle;

        private Bunifu.Framework.UI.BunifuFlatButton _btn_Send;

        private System.ComponentModel.BackgroundWorker _BackgroundWorker1;
    }
}
