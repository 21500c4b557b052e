/*
 * A window runs a five-step task that appends a counter to the list once per second, either
 * directly on the UI thread or on a background thread, depending on the check box. Starting the
 * background task uses the delegate's BeginInvoke, and TaskComplete collects the result through
 * EndInvoke. Every list update goes through AddItem, which moves the call onto the UI thread when
 * needed.
 */
using System;
using System.Threading;
using GeniusHirai.ColorfulControls;

namespace EasyInvoke
{
	public class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Matches AddItem's signature so AddItem can call itself again through Invoke.
		/// </summary>
		delegate void AddItemDel(string s);
		delegate string DoTaskDel(int loops);

		[STAThread()]
		public static void Main()
		{
			System.Windows.Forms.Application.Run(new Form1());
		}

		public Form1()
		{
			InitializeComponent();
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
                if ((components != null))
                {
                    components.Dispose();
                }
			}
			base.Dispose(disposing);
		}

		internal virtual System.Windows.Forms.ListBox ListBox1
		{
			get
			{
				return _ListBox1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ListBox1 = value;
			}
		}

		internal virtual RichLabel RichLabel1
		{
			get
			{
				return _RichLabel1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_RichLabel1 = value;
			}
		}

		internal virtual OvalButton Button1
		{
			get
			{
				return _Button1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Unhooks Click from the old button before replacing it, so Button1_Click stays
				// attached only to the current button.
				if (_Button1 != null)
				{
					_Button1.Click -= Button1_Click;
				}
				_Button1 = value;
				if (_Button1 != null)
				{
					_Button1.Click += Button1_Click;
				}
			}
		}

		internal virtual BigCheckBox CheckBox1
		{
			get
			{
				return _CheckBox1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_CheckBox1 = value;
			}
		}


		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
            ListBox1 = new System.Windows.Forms.ListBox();
			RichLabel1 = new RichLabel();
			Button1 = new OvalButton();
			CheckBox1 = new BigCheckBox();
			SuspendLayout();
			//
			//ListBox1
			//
			ListBox1.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
			ListBox1.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
            ListBox1.Font = new System.Drawing.Font("MS UI Gothic", 36f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(128));
			ListBox1.ItemHeight = 48;
			ListBox1.Location = new System.Drawing.Point(16, 128);
			ListBox1.Name = "ListBox1";
			ListBox1.Size = new System.Drawing.Size(456, 388);
			ListBox1.TabIndex = 1;
			//
			//RichLabel1
			//
			RichLabel1.BackColor = System.Drawing.Color.Teal;
			RichLabel1.Dock = System.Windows.Forms.DockStyle.Top;
			RichLabel1.Font = new System.Drawing.Font("MS UI Gothic", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(128));
			RichLabel1.ForeColor = System.Drawing.Color.Aqua;
			RichLabel1.Location = new System.Drawing.Point(0, 0);
			RichLabel1.Name = "RichLabel1";
			RichLabel1.Size = new System.Drawing.Size(488, 112);
			RichLabel1.TabIndex = 2;
			RichLabel1.Text = "BeginInvoke Demo";
			//
			//Button1
			//
			Button1.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right;
			Button1.FaceColor = OvalButton.FaceColorConstant.FreshGreen;
			Button1.Font = new System.Drawing.Font("Arial", 24f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
			Button1.Location = new System.Drawing.Point(312, 16);
			Button1.Name = "Button1";
			Button1.Size = new System.Drawing.Size(160, 72);
			Button1.TabIndex = 3;
			Button1.Text = "START";
			//
			//CheckBox1
			//
            CheckBox1.BackColor = System.Drawing.Color.Teal;
			CheckBox1.Font = new System.Drawing.Font("MS UI Gothic", 24f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(128));
            CheckBox1.ForeColor = System.Drawing.Color.White;
			CheckBox1.Location = new System.Drawing.Point(56, 56);
			CheckBox1.Name = "CheckBox1";
			CheckBox1.Size = new System.Drawing.Size(256, 40);
			CheckBox1.TabIndex = 4;
			CheckBox1.Text = "非同期で実行";
			//
			//Form1
			//
            AutoScaleBaseSize = new System.Drawing.Size(5, 12);
			ClientSize = new System.Drawing.Size(488, 534);
            Controls.Add(CheckBox1);
			Controls.Add(Button1);
			Controls.Add(RichLabel1);
			Controls.Add(ListBox1);
			Name = "Form1";
			StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			Text = "非同期呼び出しデモ";
			ResumeLayout(false);
		}
		OvalButton _Button1;
		BigCheckBox _CheckBox1;
		RichLabel _RichLabel1;
		System.Windows.Forms.ListBox _ListBox1;

        System.ComponentModel.IContainer components;
		private void Button1_Click(object sender, System.EventArgs e)
		{
			System.Windows.Forms.Cursor busyCursor = new System.Windows.Forms.Cursor(GetType(), "busy_rl.cur");
			this.Cursor = busyCursor;
			Button1.FaceColor = OvalButton.FaceColorConstant.ClearRed;
			// Repaints at once, because in synchronous mode the UI thread is blocked until DoTask
			// returns.
			Button1.Refresh();
			ListBox1.Items.Clear();
			AddItem("---START---");
			if (! CheckBox1.Checked)
			{
				string s;
				s = DoTask(5);
				AddItem(s);
			}
			else
			{
				DoTaskDel dtd = new DoTaskDel(DoTask);
				// Passes dtd as the state so TaskComplete can reach the same delegate for
				// EndInvoke. The handler returns immediately, so the cursor and colour reset while
				// the task is still running.
				dtd.BeginInvoke(5, new AsyncCallback(TaskComplete), dtd);
			}
			this.Cursor = System.Windows.Forms.Cursors.Default;
			busyCursor.Dispose();
			Button1.FaceColor = OvalButton.FaceColorConstant.FreshGreen;
		}



		string DoTask(int loops)
		{
			int i;
			// With 5 loops this adds "1" through "5", one per second.
			for (i = 1; i <= loops; i++)
			{
				System.Threading.Thread.Sleep(1000);
				AddItem(i.ToString());
			}
			return "---FINISH---";
		}

		void AddItem(string s)
		{
			// On a worker thread, Invoke runs AddItem on the UI thread and waits until it
			// finishes.
			if (InvokeRequired)
			{
				AddItemDel aid = new AddItemDel(AddItem);
				try
				{
					this.Invoke(aid, new object[]{s});
				}
				catch (InvalidOperationException) when (IsDisposed)
				{
					// The form was closed while the task ran, so there is no list left to add to.
				}
			}
			else
			{
                // The thread id prefix shows which thread performed the add.
                ListBox1.Items.Add(AppDomain.GetCurrentThreadId().ToString() + " : " + s);
				ListBox1.Refresh();
			}
		}

		void TaskComplete(IAsyncResult ar)
		{
			DoTaskDel dtd = (DoTaskDel)(ar.AsyncState);
			// EndInvoke returns DoTask's string and rethrows any exception DoTask raised.
			string s = dtd.EndInvoke(ar);
			AddItem(s);
		}
	}

}
