/*
 * A Windows Forms demo that times how long it takes to fill a list box with the names of every
 * property of Color whose type is Color, repeated a chosen number of times. The check box decides
 * whether the fill is wrapped in BeginUpdate/EndUpdate, and the elapsed milliseconds appear in the
 * numeric label. Main runs the form, and InitializeComponent assigns each control through its
 * property so that the setters attach the event handlers. The list box is owner-drawn: each item
 * shows a colour swatch followed by its name, and selecting an item tints the top label with that
 * colour.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace BeginUpdateDemo
{
    public class Form1 : System.Windows.Forms.Form
    {
        /// <summary>
        /// Each attribute links a backing field to the property of the given name; controls are
        /// assigned through those properties so that setters can rewire events.
        /// </summary>
        [AccessedThroughProperty("Label1")]
        private GeniusHirai.ColorfulControls.RichLabel _Label1;
        [AccessedThroughProperty("Label2")]
        private Label _Label2;
        [AccessedThroughProperty("ListBox1")]
        private ListBox _ListBox1;
        [AccessedThroughProperty("Button1")]
        private GeniusHirai.ColorfulControls.OvalButton _Button1;
        [AccessedThroughProperty("NumericLabel1")]
        private GeniusHirai.ColorfulControls.NumericLabel _NumericLabel1;
        [AccessedThroughProperty("CheckBox1")]
        private GeniusHirai.ColorfulControls.BigCheckBox _CheckBox1;
        [AccessedThroughProperty("NumericUpDown1")]
        private NumericUpDown _NumericUpDown1;
        private System.ComponentModel.IContainer components;

        //Form は DISPOSE をオーバーライドしてコンポーネント一覧に後始末を行います。
        protected override void Dispose(bool disposing)
        {
            // InitializeComponent never assigns components, so it stays null here and the check
            // keeps Dispose from throwing.
            if (disposing && components is not null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Windows Forms needs a single-threaded apartment on the UI thread.
        /// </summary>
        [STAThread]
        public static void Main()
        {
            System.Windows.Forms.Application.Run(new Form1());
        }

        public Form1()
        {
            InitializeComponent();
        }

        internal virtual GeniusHirai.ColorfulControls.NumericLabel NumericLabel1
        {
            get
            {
                return this._NumericLabel1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._NumericLabel1 = value;
            }
        }

        internal virtual GeniusHirai.ColorfulControls.BigCheckBox CheckBox1
        {
            get
            {
                return this._CheckBox1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._CheckBox1 = value;
            }
        }

        internal virtual NumericUpDown NumericUpDown1
        {
            get
            {
                return this._NumericUpDown1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._NumericUpDown1 = value;
            }
        }

        internal virtual GeniusHirai.ColorfulControls.OvalButton Button1
        {
            get
            {
                return this._Button1;
            }
            // The handler is detached from the old button before the new one is stored, so
            // replacing the button never leaves Click wired twice or on a stale control.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._Button1 is not null)
                {
                    this._Button1.Click -= Button1_Click;
                }
                this._Button1 = value;
                if (this._Button1 is not null)
                {
                    this._Button1.Click += Button1_Click;
                }
            }
        }

        internal virtual ListBox ListBox1
        {
            get
            {
                return this._ListBox1;
            }
            // The same detach-then-attach pattern is used for both list events; DrawItem fires
            // only because InitializeComponent sets DrawMode to OwnerDrawFixed.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (this._ListBox1 is not null)
                {
                    this._ListBox1.DrawItem -= ListBox_DrawItem;
                    this._ListBox1.SelectedIndexChanged -= ListBox1_SelectedIndexChanged;
                }
                this._ListBox1 = value;
                if (this._ListBox1 is not null)
                {
                    this._ListBox1.DrawItem += ListBox_DrawItem;
                    this._ListBox1.SelectedIndexChanged += ListBox1_SelectedIndexChanged;
                }
            }
        }

        internal virtual GeniusHirai.ColorfulControls.RichLabel Label1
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

        //メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
        //変更するには、Windows フォーム デザイナを使用してください。  
        //コード エディタでは変更しないでください。
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            var resources = new System.Resources.ResourceManager(typeof(Form1));
            Button1 = new GeniusHirai.ColorfulControls.OvalButton();
            ListBox1 = new ListBox();
            Label1 = new GeniusHirai.ColorfulControls.RichLabel();
            NumericLabel1 = new GeniusHirai.ColorfulControls.NumericLabel();
            CheckBox1 = new GeniusHirai.ColorfulControls.BigCheckBox();
            NumericUpDown1 = new NumericUpDown();
            Label2 = new Label();
            NumericUpDown1.BeginInit();
            SuspendLayout();
            // 
            // Button1
            // 
            Button1.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            Button1.FaceColor = GeniusHirai.ColorfulControls.OvalButton.FaceColorConstant.Blue;
            Button1.Location = new Point(240, 520);
            Button1.Name = "Button1";
            Button1.Size = new Size(80, 64);
            Button1.TabIndex = 11;
            Button1.Text = "Add";
            // 
            // ListBox1
            // 
            ListBox1.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            ListBox1.DrawMode = DrawMode.OwnerDrawFixed;
            ListBox1.Font = new Font("MS UI Gothic", 27.75f, FontStyle.Regular, GraphicsUnit.Point, Convert.ToByte(128));
            ListBox1.ItemHeight = 42;
            ListBox1.Location = new Point(16, 168);
            ListBox1.Name = "ListBox1";
            ListBox1.Size = new Size(304, 340);
            ListBox1.TabIndex = 0;
            // 
            // Label1
            // 
            Label1.BackColor = Color.FromArgb(192, 192, 255);
            Label1.BorderStyle = BorderStyle.Fixed3D;
            Label1.Dock = DockStyle.Top;
            Label1.Font = new Font("MS UI Gothic", 27.75f, FontStyle.Regular, GraphicsUnit.Point, Convert.ToByte(128));
            Label1.ForeColor = Color.Blue;
            Label1.Location = new Point(0, 0);
            Label1.Name = "Label1";
            Label1.Size = new Size(336, 66);
            Label1.TabIndex = 7;
            Label1.Text = "BeginUpdate";
            Label1.TextAlign = ContentAlignment.MiddleCenter;
            // 
            // NumericLabel1
            // 
            NumericLabel1.Anchor = AnchorStyles.Top | AnchorStyles.Right;
            NumericLabel1.BackColor = Color.Black;
            NumericLabel1.ForeColor = Color.Yellow;
            NumericLabel1.Location = new Point(152, 80);
            NumericLabel1.Name = "NumericLabel1";
            NumericLabel1.Size = new Size(172, 63);
            NumericLabel1.TabIndex = 8;
            NumericLabel1.Text = "NumericLabel1";
            NumericLabel1.UpperPoint = 5;
            NumericLabel1.ZoomMode = GeniusHirai.ColorfulControls.NumericLabel.ZoomModes.NumericUpDown;
            // 
            // CheckBox1
            // 
            CheckBox1.Anchor = AnchorStyles.Bottom | AnchorStyles.Left;
            CheckBox1.BackColor = Color.Transparent;
            CheckBox1.Font = new Font("MS UI Gothic", 24f, FontStyle.Regular, GraphicsUnit.Point, Convert.ToByte(128));
            CheckBox1.Location = new Point(16, 536);
            CheckBox1.Name = "CheckBox1";
            CheckBox1.Size = new Size(216, 32);
            CheckBox1.TabIndex = 8;
            CheckBox1.Text = "BeginUpdate";
            // 
            // NumericUpDown1
            // 
            NumericUpDown1.Font = new Font("MS UI Gothic", 24f, FontStyle.Regular, GraphicsUnit.Point, Convert.ToByte(128));
            NumericUpDown1.Increment = new decimal(new int[] { 1000, 0, 0, 0 });
            NumericUpDown1.Location = new Point(16, 112);
            NumericUpDown1.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            NumericUpDown1.Name = "NumericUpDown1";
            NumericUpDown1.TabIndex = 7;
            NumericUpDown1.TextAlign = HorizontalAlignment.Right;
            NumericUpDown1.Value = new decimal(new int[] { 100, 0, 0, 0 });
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.BackColor = Color.Transparent;
            Label2.Font = new Font("MS UI Gothic", 18f, FontStyle.Regular, GraphicsUnit.Point, Convert.ToByte(128));
            Label2.Location = new Point(8, 80);
            Label2.Name = "Label2";
            Label2.Size = new Size(112, 27);
            Label2.TabIndex = 5;
            Label2.Text = "試行回数:";
            // 
            // Form1
            // 
            AutoScaleBaseSize = new Size(15, 32);
            BackgroundImage = (Image)resources.GetObject("$this.BackgroundImage");
            ClientSize = new Size(336, 598);
            Controls.Add(NumericLabel1);
            Controls.Add(Label1);
            Controls.Add(Label2);
            Controls.Add(CheckBox1);
            Controls.Add(NumericUpDown1);
            Controls.Add(ListBox1);
            Controls.Add(Button1);
            Font = new Font("MS UI Gothic", 24f, FontStyle.Regular, GraphicsUnit.Point, Convert.ToByte(128));
            Name = "Form1";
            Text = "アイテムの追加";
            NumericUpDown1.EndInit();
            ResumeLayout(false);
        }

        private void ListBox1_SelectedIndexChanged(object sender, EventArgs e)
        {
            // The selected item's text is read as a colour name, matching the names Button1_Click
            // adds.
            Label1.BackColor = Color.FromName(Conversions.ToString(this.ListBox1.SelectedItem));
        }

        private void ListBox_DrawItem(object sender, DrawItemEventArgs e)
        {
            // Returns when the list is empty, so Items[e.Index] is never read with no items
            // present.
            if (ListBox1.Items.Count == 0)
                return;
            Brush itemBrush;
            // The selected row gets white text over the highlight background; all other rows get
            // black text.
            if ((e.State & DrawItemState.Selected) == DrawItemState.Selected)
            {
                itemBrush = Brushes.White;
            }
            else
            {
                itemBrush = Brushes.Black;
            }
            e.DrawBackground();
            // The swatch is a square inset 5 px from the item's corner with side Height-10; with
            // ItemHeight 42 it is 32×32 at (X+5, Y+5).
            Rectangle r = new Rectangle(e.Bounds.X + 5, e.Bounds.Y + 5, e.Bounds.Height - 10, e.Bounds.Height - 10);
            Brush b = null;
            try
            {
                // Items are read as strings when no DataSource is bound and as Color values when
                // one is; this form only adds strings.
                if (ListBox1.DataSource is null)
                //テキストの場合
                {
                    b = new SolidBrush(Color.FromName(Conversions.ToString(ListBox1.Items[e.Index])));
                }
                else
                //Colorの場合
                {
                    b = new SolidBrush((Color)ListBox1.Items[e.Index]);
                }
                e.Graphics.DrawRectangle(Pens.Black, r);
                e.Graphics.FillRectangle(b, r);
                // Text starts 5 px right of the swatch: 5 + 32 + 5 puts it at X+42 for a 42 px
                // row.
                if (!ListBox1.Items[e.Index].GetType().Equals(typeof(Color)))
                //テキストの場合
                {
                    e.Graphics.DrawString(Conversions.ToString(ListBox1.Items[e.Index]), ListBox1.Font, itemBrush, r.Left + r.Width + 5, e.Bounds.Y);
                }
                else
                //Colorの場合
                {
                    e.Graphics.DrawString(((Color)ListBox1.Items[e.Index]).Name, ListBox1.Font, itemBrush, r.Left + r.Width + 5, e.Bounds.Y);
                }
                e.DrawFocusRectangle();
            }
            finally
            {
                // The brush is created anew for each item, and finally disposes it even if drawing
                // throws.
                if (b != null)
                    b.Dispose();
            }
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            {
                // The trial count comes from the up-down control, limited to 0–100000 by the
                // designer settings.
                int 試験回数 = Convert.ToInt32(NumericUpDown1.Value);
                // The list is cleared before the start time is read, so the cost of clearing is
                // not part of the measurement.
                ListBox1.Items.Clear();
                int start = System.Environment.TickCount;
                //BeginUpdateメソッドの呼び出し
                if (CheckBox1.Checked)
                    ListBox1.BeginUpdate();
                //試行回数分ループ処理を繰り返す
                for (int i = 1; i <= 試験回数; i++)
                {
                    // Reflection runs again on every trial, and each trial adds the same set of
                    // names, so the item count grows by one set per trial.
                    var propInfos = typeof(Color).GetProperties();
                    for (int i1 = 0; i1 < propInfos.Length; i1++)
                    {
                        var propInfo = propInfos[i1];
                        if (propInfo.PropertyType.Equals(typeof(Color)))
                            ListBox1.Items.Add(propInfo.Name);
                    }
                }
                // EndUpdate runs under the same check as BeginUpdate, so the two calls always come
                // in pairs.
                if (CheckBox1.Checked)
                    ListBox1.EndUpdate();
                // Elapsed time is the difference between millisecond tick counts; for example,
                // start 5000 and end 5320 shows 320.
                NumericLabel1.Value = System.Environment.TickCount - start;
            }

        }
    }
}
