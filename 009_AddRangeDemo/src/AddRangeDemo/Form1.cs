/*
 * Times two ways of filling the list box with the names of the FormBorderStyle values, repeated as
 * many rounds as the up-down control shows: one Items.Add call per name, or one Items.AddRange
 * call per round. Each button clears the list, runs its loop and shows the elapsed
 * Environment.TickCount difference, so the two can be compared. The property setters move event
 * handlers onto each newly assigned control, so InitializeComponent's assignments connect the
 * clicks and selection. Picking a listed name applies that border style to the form.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Resources;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using GeniusHirai.ColorfulControls;

namespace AddRangeDemo
{
    public class Form1 : System.Windows.Forms.Form
    {
		/// <summary>
		/// Each field is read and written through the property named in its attribute.
		/// </summary>
		[AccessedThroughProperty("Button1")]
		private OvalButton _Button1;
		[AccessedThroughProperty("Button2")]
		private OvalButton _Button2;
		[AccessedThroughProperty("ListBox1")]
		private System.Windows.Forms.ListBox _ListBox1;
		[AccessedThroughProperty("Label1")]
		private System.Windows.Forms.Label _Label1;
		[AccessedThroughProperty("NumericUpDown1")]
		private System.Windows.Forms.NumericUpDown _NumericUpDown1;
		[AccessedThroughProperty("NumericLabel1")]
		private NumericLabel _NumericLabel1;
		[AccessedThroughProperty("RichLabel1")]
		private RichLabel _RichLabel1;

		//Form overrides dispose to clean up the component list.
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// The setter detaches the handler from the old list box before attaching it to the new
		/// one, so only the current control raises into this form, and null leaves none attached.
		/// </summary>
		internal virtual System.Windows.Forms.ListBox ListBox1 {
			get { return _ListBox1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_ListBox1 != null) {
					_ListBox1.SelectedIndexChanged -= ListBox1_SelectedIndexChanged;
				}
				_ListBox1 = value;
				if (_ListBox1 != null) {
					_ListBox1.SelectedIndexChanged += ListBox1_SelectedIndexChanged;
				}
			}
		}

		internal virtual System.Windows.Forms.Label Label1 {
			get { return _Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Label1 = value;
			}
		}

		internal virtual System.Windows.Forms.NumericUpDown NumericUpDown1 {
			get { return _NumericUpDown1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_NumericUpDown1 = value;
			}
		}

		internal virtual RichLabel RichLabel1 {
			get { return _RichLabel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_RichLabel1 = value;
			}
		}

		internal virtual NumericLabel NumericLabel1 {
			get { return _NumericLabel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_NumericLabel1 = value;
			}
		}

		internal virtual OvalButton Button1 {
			get { return _Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Button1 != null) {
					_Button1.Click -= Button1_Click;
				}
				_Button1 = value;
				if (_Button1 != null) {
					_Button1.Click += Button1_Click;
				}
			}
		}

		internal virtual OvalButton Button2 {
			get { return _Button2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Button2 != null) {
					_Button2.Click -= Button2_Click;
				}
				_Button2 = value;
				if (_Button2 != null) {
					_Button2.Click += Button2_Click;
				}
			}
		}

		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		//NOTE: The following procedure is required by the Windows Form Designer
		//It can be modified using the Windows Form Designer.  
		//Do not modify it using the code editor.
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(Form1));
			Button2 = new OvalButton();
			Button1 = new OvalButton();
			NumericUpDown1 = new System.Windows.Forms.NumericUpDown();
			Label1 = new System.Windows.Forms.Label();
			ListBox1 = new System.Windows.Forms.ListBox();
			RichLabel1 = new RichLabel();
			NumericLabel1 = new NumericLabel();
			((System.ComponentModel.ISupportInitialize)NumericUpDown1).BeginInit();
			this.SuspendLayout();
			//
			//Button2
			//
			this.Button2.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right;
			this.Button2.FaceColor = OvalButton.FaceColorConstant.DarkGray;
			this.Button2.Location = new System.Drawing.Point(128, 456);
			this.Button2.Name = "Button2";
			this.Button2.Size = new System.Drawing.Size(184, 56);
			this.Button2.TabIndex = 10;
			this.Button2.Text = "AddRange";
			//
			//Button1
			//
			this.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left;
			this.Button1.FaceColor = OvalButton.FaceColorConstant.DarkGray;
			this.Button1.Location = new System.Drawing.Point(16, 456);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(96, 56);
			this.Button1.TabIndex = 9;
			this.Button1.Text = "Add";
			//
			//NumericUpDown1
			//
			this.NumericUpDown1.Increment = new decimal(new int[] {
	1000,
	0,
	0,
	0
});
			this.NumericUpDown1.Location = new System.Drawing.Point(16, 112);
			this.NumericUpDown1.Maximum = new decimal(new int[] {
	100000,
	0,
	0,
	0
});
			this.NumericUpDown1.Name = "NumericUpDown1";
			this.NumericUpDown1.Size = new System.Drawing.Size(104, 39);
			this.NumericUpDown1.TabIndex = 7;
			this.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.NumericUpDown1.Value = new decimal(new int[] {
	2000,
	0,
	0,
	0
});
			//
			//Label1
			//
			this.Label1.AutoSize = true;
			this.Label1.BackColor = System.Drawing.Color.Transparent;
			this.Label1.Font = new System.Drawing.Font("MS UI Gothic", 18.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.Label1.Location = new System.Drawing.Point(8, 80);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(112, 27);
			this.Label1.TabIndex = 5;
			this.Label1.Text = "試行回数:";
			//
			//ListBox1
			//
			this.ListBox1.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
			this.ListBox1.Font = new System.Drawing.Font("MS UI Gothic", 24.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.ListBox1.ItemHeight = 33;
			this.ListBox1.Location = new System.Drawing.Point(8, 168);
			this.ListBox1.Name = "ListBox1";
			this.ListBox1.Size = new System.Drawing.Size(304, 268);
			this.ListBox1.TabIndex = 0;
			//
			//RichLabel1
			//
			this.RichLabel1.BackColor = System.Drawing.Color.FromArgb(((int)(192)), ((int)(192)), ((int)(255)));
			this.RichLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.RichLabel1.Dock = System.Windows.Forms.DockStyle.Top;
			this.RichLabel1.Font = new System.Drawing.Font("MS UI Gothic", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.RichLabel1.ForeColor = System.Drawing.Color.Blue;
			this.RichLabel1.Location = new System.Drawing.Point(0, 0);
			this.RichLabel1.Name = "RichLabel1";
			this.RichLabel1.Size = new System.Drawing.Size(320, 66);
			this.RichLabel1.TabIndex = 7;
			this.RichLabel1.Text = "Add vs. AddRange";
			this.RichLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			//
			//NumericLabel1
			//
			this.NumericLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right;
			this.NumericLabel1.BackColor = System.Drawing.Color.Black;
			this.NumericLabel1.ForeColor = System.Drawing.Color.Yellow;
			this.NumericLabel1.Location = new System.Drawing.Point(136, 80);
			this.NumericLabel1.Name = "NumericLabel1";
			this.NumericLabel1.Size = new System.Drawing.Size(172, 63);
			this.NumericLabel1.TabIndex = 8;
			this.NumericLabel1.Text = "NumericLabel1";
			this.NumericLabel1.UpperPoint = 5;
			this.NumericLabel1.ZoomMode = NumericLabel.ZoomModes.RevolvingHorizontal;
			//
			//Form1
			//
			this.AutoScaleBaseSize = new System.Drawing.Size(15, 32);
			this.BackgroundImage = (System.Drawing.Image)resources.GetObject("$this.BackgroundImage");
			this.ClientSize = new System.Drawing.Size(320, 526);
			this.Controls.Add(this.NumericLabel1);
			this.Controls.Add(this.RichLabel1);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.NumericUpDown1);
			this.Controls.Add(this.ListBox1);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Button1);
			this.Font = new System.Drawing.Font("MS UI Gothic", 24.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.Name = "Form1";
			this.Text = "アイテムの追加";
			((System.ComponentModel.ISupportInitialize)NumericUpDown1).EndInit();
			this.ResumeLayout(false);
		}

	[STAThread()]
	public static void Main()
	{
		Application.Run(new Form1());
	}

	public Form1()
	{
		//This call is required by the Windows Form Designer.
		InitializeComponent();
	}

	private void Button1_Click(object sender, System.EventArgs e)
	{
		// Convert.ToInt32 rounds the decimal. With the default 2000 rounds and seven
		// FormBorderStyle names, the list ends with 14000 items. With 0, the loop adds nothing.
		int Count = Convert.ToInt32(NumericUpDown1.Value);
		ListBox1.Items.Clear();

		// The start time is read after Clear, so clearing is not part of the measured time.
		int t1 = Environment.TickCount;
		int Counter = 1;
		while (Counter <= Count) {
			foreach (string item in Enum.GetNames(typeof(System.Windows.Forms.FormBorderStyle))) {
				ListBox1.Items.Add(item);
			}
			Counter = checked(Counter + 1);
		}
		// The difference is in milliseconds because that is the unit Environment.TickCount counts
		// in.
		NumericLabel1.Value = checked(Environment.TickCount - t1);
	}

	private void Button2_Click(object sender, System.EventArgs e)
	{
		int Count = Convert.ToInt32(NumericUpDown1.Value);
		ListBox1.Items.Clear();

		int t1 = Environment.TickCount;

		int Counter = 1;
		while (Counter <= Count) {
			// Passes the whole name array in one call each round, where Button1_Click makes one
			// Add call per name.
			ListBox1.Items.AddRange(Enum.GetNames(typeof(System.Windows.Forms.FormBorderStyle)));
			Counter = checked(Counter + 1);
		}
		NumericLabel1.Value = checked(Environment.TickCount - t1);
	}

	private void ListBox1_SelectedIndexChanged(object sender, System.EventArgs e)
	{
		// Items.Clear in the buttons can raise this event with no item selected.
		if (ListBox1.SelectedItem == null) {
			return;
		}
		// Every item is a name from Enum.GetNames, so Enum.Parse maps it back to its
		// FormBorderStyle value.
		this.FormBorderStyle = (System.Windows.Forms.FormBorderStyle)Enum.Parse(typeof(FormBorderStyle), Convert.ToString(ListBox1.SelectedItem));
	}
    }
}
