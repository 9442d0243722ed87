using Microsoft.VisualBasic.CompilerServices;
using P2CC2.My;
using P2CC2.My.Resources;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace P2CC2
{
	[DesignerGenerated]
	public class CaveNet_SearchMenu : Form
	{
		private IContainer components;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("btn_Close")]
		private Bunifu.Framework.UI.BunifuImageButton _btn_Close;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("btn_Search")]
		private Bunifu.Framework.UI.BunifuImageButton _btn_Search;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Label1")]
		private Label _Label1;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("cmb_SearchBy")]
		private ComboBox _cmb_SearchBy;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("txt_Search")]
		private TextBox _txt_Search;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Label2")]
		private Label _Label2;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chk_Verified")]
		private CheckBox _chk_Verified;

		public bool MoveForm;

		public Point MoveForm_MousePosition;

		public CaveNet_SearchMenu()
		{
			MouseDown += this.MoveForm_MouseDown;
			MouseMove += this.MoveForm_MouseMove;
			MouseUp += this.MoveForm_MouseUp;
			Load += this.CaveNet_SearchMenu_Load;
			this.InitializeComponent();
		}

		[DebuggerNonUserCode]
		protected override void Dispose(
			bool disposing)
		{
			try
			{
				if (disposing && this.components != null)
				{
					this.components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			ComponentResourceManager componentResourceManager = new ComponentResourceManager(typeof(CaveNet_SearchMenu));
			this.btn_Close = new Bunifu.Framework.UI.BunifuImageButton();
			this.btn_Search = new Bunifu.Framework.UI.BunifuImageButton();
			this.Label1 = new Label();
			this.cmb_SearchBy = new ComboBox();
			this.txt_Search = new TextBox();
			this.Label2 = new Label();
			this.chk_Verified = new CheckBox();
			((System.ComponentModel.ISupportInitialize)(this.btn_Close)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.btn_Search)).BeginInit();
			base.SuspendLayout();
			this.btn_Close.BackColor = Color.Transparent;
			this.btn_Close.BackgroundImageLayout = ImageLayout.None;
			this.btn_Close.Cursor = Cursors.Hand;
			this.btn_Close.Image = Resources.win10_white_Delete_64px;
			this.btn_Close.ImageActive = null;
			this.btn_Close.Location = new Point(424, 15);
			this.btn_Close.Name = "btn_Close";
			this.btn_Close.Size = new Size(30, 30);
			this.btn_Close.SizeMode = PictureBoxSizeMode.Zoom;
			this.btn_Close.TabIndex = 16;
			this.btn_Close.TabStop = false;
			this.btn_Close.Zoom = 8;
			this.btn_Search.BackColor = Color.Transparent;
			this.btn_Search.BackgroundImageLayout = ImageLayout.None;
			this.btn_Search.Cursor = Cursors.Hand;
			this.btn_Search.Image = Resources.win10_White_Search_64px;
			this.btn_Search.ImageActive = null;
			this.btn_Search.Location = new Point(413, 119);
			this.btn_Search.Name = "btn_Search";
			this.btn_Search.Size = new Size(30, 30);
			this.btn_Search.SizeMode = PictureBoxSizeMode.Zoom;
			this.btn_Search.TabIndex = 17;
			this.btn_Search.TabStop = false;
			this.btn_Search.Zoom = 8;
			this.Label1.AutoSize = true;
			this.Label1.BackColor = Color.Black;
			this.Label1.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.Label1.ForeColor = Color.White;
			this.Label1.Location = new Point(22, 86);
			this.Label1.Name = "Label1";
			this.Label1.Size = new Size(117, 20);
			this.Label1.TabIndex = 18;
			this.Label1.Text = "Search by cave";
			this.cmb_SearchBy.DropDownStyle = ComboBoxStyle.DropDownList;
			this.cmb_SearchBy.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.cmb_SearchBy.FormattingEnabled = true;
			this.cmb_SearchBy.Items.AddRange(new object[]
			{
				"name",
				"author",
				"ID"
			});
			this.cmb_SearchBy.Location = new Point(138, 85);
			this.cmb_SearchBy.Name = "cmb_SearchBy";
			this.cmb_SearchBy.Size = new Size(71, 24);
			this.cmb_SearchBy.TabIndex = 19;
			this.txt_Search.Font = new Font("Microsoft Sans Serif", 14.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.txt_Search.Location = new Point(26, 120);
			this.txt_Search.Name = "txt_Search";
			this.txt_Search.Size = new Size(381, 29);
			this.txt_Search.TabIndex = 20;
			this.Label2.AutoSize = true;
			this.Label2.BackColor = Color.Black;
			this.Label2.Font = new Font("Microsoft Sans Serif", 18f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.Label2.ForeColor = Color.White;
			this.Label2.Location = new Point(21, 20);
			this.Label2.Name = "Label2";
			this.Label2.Size = new Size(141, 29);
			this.Label2.TabIndex = 21;
			this.Label2.Text = "Find a Cave";
			this.chk_Verified.AutoSize = true;
			this.chk_Verified.BackColor = Color.Black;
			this.chk_Verified.Checked = true;
			this.chk_Verified.CheckState = CheckState.Checked;
			this.chk_Verified.Cursor = Cursors.Hand;
			this.chk_Verified.Font = new Font("Microsoft Sans Serif", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.chk_Verified.ForeColor = Color.White;
			this.chk_Verified.Location = new Point(238, 89);
			this.chk_Verified.Name = "chk_Verified";
			this.chk_Verified.Size = new Size(175, 20);
			this.chk_Verified.TabIndex = 22;
			this.chk_Verified.Text = "Only show verified caves";
			this.chk_Verified.UseVisualStyleBackColor = false;
			base.AutoScaleDimensions = new SizeF(6f, 13f);
			base.AutoScaleMode = AutoScaleMode.Font;
			this.BackColor = Color.DimGray;
			this.BackgroundImage = Resources.AboutScreenBorder;
			this.BackgroundImageLayout = ImageLayout.Stretch;
			base.ClientSize = new Size(471, 177);
			base.Controls.Add(this.chk_Verified);
			base.Controls.Add(this.Label2);
			base.Controls.Add(this.txt_Search);
			base.Controls.Add(this.cmb_SearchBy);
			base.Controls.Add(this.Label1);
			base.Controls.Add(this.btn_Search);
			base.Controls.Add(this.btn_Close);
			base.DoubleBuffered = true;
			base.FormBorderStyle = FormBorderStyle.None;
			base.Icon = (Icon)componentResourceManager.GetObject("$this.Icon");
			base.Name = "CaveNet_SearchMenu";
			base.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "Cave Net - Search";
			this.TransparencyKey = Color.DimGray;
			((System.ComponentModel.ISupportInitialize)(this.btn_Close)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.btn_Search)).EndInit();
			base.ResumeLayout(false);
			base.PerformLayout();
		}

		internal virtual Bunifu.Framework.UI.BunifuImageButton btn_Close
		{
			get
			{
				return this._btn_Close;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler handler = new EventHandler(btn_Close_Click);
				if (this._btn_Close != null)
				{
					this._btn_Close.Click -= handler;
				}
				this._btn_Close = value;
				if (this._btn_Close != null)
				{
					this._btn_Close.Click += handler;
				}
			}
		}

		internal virtual Bunifu.Framework.UI.BunifuImageButton btn_Search
		{
			get
			{
				return this._btn_Search;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler handler = new EventHandler(btn_Search_Click);
				if (this._btn_Search != null)
				{
					this._btn_Search.Click -= handler;
				}
				this._btn_Search = value;
				if (this._btn_Search != null)
				{
					this._btn_Search.Click += handler;
				}
			}
		}

		internal virtual Label Label1
		{
			get
			{
				return this._Label1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label1 = value;
			}
		}

		internal virtual ComboBox cmb_SearchBy
		{
			get
			{
				return this._cmb_SearchBy;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler selectedIndexChangedHandler = new EventHandler(cmb_SearchBy_SelectedIndexChanged);
				EventHandler dropDownClosedHandler = new EventHandler(cmb_SearchBy_DropDownClosed);
				if (this._cmb_SearchBy != null)
				{
					this._cmb_SearchBy.SelectedIndexChanged -= selectedIndexChangedHandler;
					this._cmb_SearchBy.DropDownClosed -= dropDownClosedHandler;
				}
				this._cmb_SearchBy = value;
				if (this._cmb_SearchBy != null)
				{
					this._cmb_SearchBy.SelectedIndexChanged += selectedIndexChangedHandler;
					this._cmb_SearchBy.DropDownClosed += dropDownClosedHandler;
				}
			}
		}

		internal virtual TextBox txt_Search
		{
			get
			{
				return this._txt_Search;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				KeyEventHandler keyDownHandler = new KeyEventHandler(txt_Search_KeyDown);
				EventHandler lostFocusHandler = new EventHandler(txt_Search_LostFocus);
				if (this._txt_Search != null)
				{
					this._txt_Search.KeyDown -= keyDownHandler;
					this._txt_Search.LostFocus -= lostFocusHandler;
				}
				this._txt_Search = value;
				if (this._txt_Search != null)
				{
					this._txt_Search.KeyDown += keyDownHandler;
					this._txt_Search.LostFocus += lostFocusHandler;
				}
			}
		}

		internal virtual Label Label2
		{
			get
			{
				return this._Label2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label2 = value;
			}
		}

		internal virtual CheckBox chk_Verified
		{
			get
			{
				return this._chk_Verified;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._chk_Verified = value;
			}
		}

		public void MoveForm_MouseDown(object sender, MouseEventArgs e)
		{
			if (e.Button == MouseButtons.Left)
			{
				this.MoveForm = true;
				this.Cursor = Cursors.NoMove2D;
				this.MoveForm_MousePosition = e.Location;
			}
		}

		public void MoveForm_MouseMove(object sender, MouseEventArgs e)
		{
			if (this.MoveForm)
			{
				this.Location = this.Location + (Size)e.Location - (Size)this.MoveForm_MousePosition;
			}
		}

		public void MoveForm_MouseUp(object sender, MouseEventArgs e)
		{
			if (e.Button == MouseButtons.Left)
			{
				this.MoveForm = false;
				this.Cursor = Cursors.Default;
			}
		}

		private void btn_Close_Click(object sender, EventArgs e)
		{
			this.Close();
		}

		private void CaveNet_SearchMenu_Load(object sender, EventArgs e)
		{
			if (this.cmb_SearchBy.SelectedIndex < 0)
			{
				this.cmb_SearchBy.SelectedIndex = 0;
			}
		}

		private void btn_Search_Click(object sender, EventArgs e)
		{
			this.Search();
		}

		public void Search()
		{
			if (this.txt_Search.Text != "")
			{
				this.Close();
				MyProject.Forms.ONLINE_CAVES.lbl_ViewType.Text = "Cave Search";
				if (this.chk_Verified.Checked)
				{
					MyProject.Forms.ONLINE_CAVES.chk_Verified.Checked = true;
				}
				else
				{
					MyProject.Forms.ONLINE_CAVES.chk_Verified.Checked = false;
				}
				MyProject.Forms.ONLINE_CAVES.SearchMode = true;
				MyProject.Forms.ONLINE_CAVES.chk_Featured.Checked = false;
				MyProject.Forms.ONLINE_CAVES.chk_ChallengeMode.Checked = true;
				MyProject.Forms.ONLINE_CAVES.chk_StoryMode.Checked = true;
				MyProject.Forms.ONLINE_CAVES.Enabled = true;
				MyProject.Forms.ONLINE_CAVES.Reload();
				MyProject.Forms.ONLINE_CAVES.Show();
			}
		}

		private void txt_Search_KeyDown(object sender, KeyEventArgs e)
		{
			if (e.KeyCode == Keys.Return)
			{
				this.Search();
			}
		}

		private void txt_Search_LostFocus(object sender, EventArgs e)
		{
			if (!this.cmb_SearchBy.Focused)
			{
				this.txt_Search.Select();
			}
		}

		private void cmb_SearchBy_SelectedIndexChanged(object sender, EventArgs e)
		{
			this.txt_Search.Select();
		}

		private void cmb_SearchBy_DropDownClosed(object sender, EventArgs e)
		{
			this.txt_Search.Select();
		}
	}
}
