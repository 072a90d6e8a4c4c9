namespace Kaugope3
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : System.Windows.Forms.Form
    {

        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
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
        private System.Windows.Forms.TextBox _TextBox1;

        internal virtual System.Windows.Forms.TextBox TextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TextBox1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_TextChanged = new System.EventHandler(TextBox1_TextChanged);
                if (_TextBox1 != null)
                {
                    _TextBox1.TextChanged -= value_TextChanged;
                }

                _TextBox1 = value;
                if (_TextBox1 != null)
                {
                    _TextBox1.TextChanged += value_TextChanged;
                }
            }
        }

        private System.Windows.Forms.TextBox _TextBox2;

        internal virtual System.Windows.Forms.TextBox TextBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TextBox2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TextBox2 = value;
            }
        }

        private System.Windows.Forms.Label _Label1;

        internal virtual System.Windows.Forms.Label Label1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        private System.Windows.Forms.Label _Label2;

        internal virtual System.Windows.Forms.Label Label2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox3;

        internal virtual System.Windows.Forms.TextBox TextBox3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TextBox3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TextBox3 = value;
            }
        }

        private System.Windows.Forms.Button _Button1;

        internal virtual System.Windows.Forms.Button Button1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_Click = new System.EventHandler(Button1_Click);
                if (_Button1 != null)
                {
                    _Button1.Click -= value_Click;
                }

                _Button1 = value;
                if (_Button1 != null)
                {
                    _Button1.Click += value_Click;
                }
            }
        }

        private System.Windows.Forms.ComboBox _ComboBox1;

        internal virtual System.Windows.Forms.ComboBox ComboBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ComboBox1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ComboBox1 = value;
            }
        }

        private System.Windows.Forms.ComboBox _ComboBox2;

        internal virtual System.Windows.Forms.ComboBox ComboBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ComboBox2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ComboBox2 = value;
            }
        }

        private System.Windows.Forms.Label _Label3;

        internal virtual System.Windows.Forms.Label Label3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label3 = value;
            }
        }

        private System.Windows.Forms.Label _Label4;

        internal virtual System.Windows.Forms.Label Label4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label4 = value;
            }
        }

        private System.Windows.Forms.Button _Button2;

        internal virtual System.Windows.Forms.Button Button2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_Click = new System.EventHandler(Button2_Click);
                if (_Button2 != null)
                {
                    _Button2.Click -= value_Click;
                }

                _Button2 = value;
                if (_Button2 != null)
                {
                    _Button2.Click += value_Click;
                }
            }
        }

        private System.Windows.Forms.Label _Label5;

        internal virtual System.Windows.Forms.Label Label5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label5;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label5 = value;
            }
        }

        private System.Windows.Forms.Label _Label6;

        internal virtual System.Windows.Forms.Label Label6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label6;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label6 = value;
            }
        }

        private System.Windows.Forms.Label _Label7;

        internal virtual System.Windows.Forms.Label Label7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label7;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label7 = value;
            }
        }

        private System.Windows.Forms.Label _Label8;

        internal virtual System.Windows.Forms.Label Label8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label8;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label8 = value;
            }
        }

        private System.Windows.Forms.Timer _Timer1;

        internal virtual System.Windows.Forms.Timer Timer1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Timer1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_Tick = new System.EventHandler(Timer1_Tick);
                if (_Timer1 != null)
                {
                    _Timer1.Tick -= value_Tick;
                }

                _Timer1 = value;
                if (_Timer1 != null)
                {
                    _Timer1.Tick += value_Tick;
                }
            }
        }

        private System.Windows.Forms.Label _Label9;

        internal virtual System.Windows.Forms.Label Label9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label9;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label9 = value;
            }
        }

        private System.Windows.Forms.Timer _Timer2;

        internal virtual System.Windows.Forms.Timer Timer2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Timer2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_Tick = new System.EventHandler(Timer2_Tick);
                if (_Timer2 != null)
                {
                    _Timer2.Tick -= value_Tick;
                }

                _Timer2 = value;
                if (_Timer2 != null)
                {
                    _Timer2.Tick += value_Tick;
                }
            }
        }

        private System.Windows.Forms.NumericUpDown _NumericUpDown1;

        internal virtual System.Windows.Forms.NumericUpDown NumericUpDown1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _NumericUpDown1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _NumericUpDown1 = value;
            }
        }

        private System.Windows.Forms.Button _Button3;

        internal virtual System.Windows.Forms.Button Button3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Button3 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox4;

        internal virtual System.Windows.Forms.TextBox TextBox4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TextBox4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TextBox4 = value;
            }
        }

        private System.Windows.Forms.Button _Button4;

        internal virtual System.Windows.Forms.Button Button4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_Click = new System.EventHandler(Button4_Click_1);
                if (_Button4 != null)
                {
                    _Button4.Click -= value_Click;
                }

                _Button4 = value;
                if (_Button4 != null)
                {
                    _Button4.Click += value_Click;
                }
            }
        }

        private System.Windows.Forms.Button _Button5;

        internal virtual System.Windows.Forms.Button Button5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button5;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_Click = new System.EventHandler(Button5_Click);
                if (_Button5 != null)
                {
                    _Button5.Click -= value_Click;
                }

                _Button5 = value;
                if (_Button5 != null)
                {
                    _Button5.Click += value_Click;
                }
            }
        }

        private System.Windows.Forms.Label _Label10;

        internal virtual System.Windows.Forms.Label Label10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label10;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label10 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox5;

        internal virtual System.Windows.Forms.TextBox TextBox5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TextBox5;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TextBox5 = value;
            }
        }

        private System.Windows.Forms.Label _Label11;

        internal virtual System.Windows.Forms.Label Label11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label11;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label11 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox6;

        internal virtual System.Windows.Forms.TextBox TextBox6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TextBox6;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TextBox6 = value;
            }
        }

        private System.Windows.Forms.Label _Label12;

        internal virtual System.Windows.Forms.Label Label12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label12;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label12 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox7;

        internal virtual System.Windows.Forms.TextBox TextBox7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TextBox7;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TextBox7 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox8;

        internal virtual System.Windows.Forms.TextBox TextBox8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TextBox8;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_TextChanged = new System.EventHandler(TextBox8_TextChanged);
                if (_TextBox8 != null)
                {
                    _TextBox8.TextChanged -= value_TextChanged;
                }

                _TextBox8 = value;
                if (_TextBox8 != null)
                {
                    _TextBox8.TextChanged += value_TextChanged;
                }
            }
        }

        private System.Windows.Forms.Button _Button6;

        internal virtual System.Windows.Forms.Button Button6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button6;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler value_Click = new System.EventHandler(Button6_Click);
                if (_Button6 != null)
                {
                    _Button6.Click -= value_Click;
                }

                _Button6 = value;
                if (_Button6 != null)
                {
                    _Button6.Click += value_Click;
                }
            }
        }

        private System.Windows.Forms.HScrollBar _HScrollBar1;

        internal virtual System.Windows.Forms.HScrollBar HScrollBar1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _HScrollBar1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.Windows.Forms.ScrollEventHandler value_Scroll = new System.Windows.Forms.ScrollEventHandler(HScrollBar1_Scroll);
                if (_HScrollBar1 != null)
                {
                    _HScrollBar1.Scroll -= value_Scroll;
                }

                _HScrollBar1 = value;
                if (_HScrollBar1 != null)
                {
                    _HScrollBar1.Scroll += value_Scroll;
                }
            }
        }

        private System.Windows.Forms.HScrollBar _HScrollBar2;

        internal virtual System.Windows.Forms.HScrollBar HScrollBar2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _HScrollBar2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.Windows.Forms.ScrollEventHandler value_Scroll = new System.Windows.Forms.ScrollEventHandler(HScrollBar2_Scroll);
                if (_HScrollBar2 != null)
                {
                    _HScrollBar2.Scroll -= value_Scroll;
                }

                _HScrollBar2 = value;
                if (_HScrollBar2 != null)
                {
                    _HScrollBar2.Scroll += value_Scroll;
                }
            }
        }

        private System.Windows.Forms.HScrollBar _HScrollBar3;

        internal virtual System.Windows.Forms.HScrollBar HScrollBar3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _HScrollBar3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.Windows.Forms.ScrollEventHandler value_Scroll = new System.Windows.Forms.ScrollEventHandler(HScrollBar3_Scroll);
                if (_HScrollBar3 != null)
                {
                    _HScrollBar3.Scroll -= value_Scroll;
                }

                _HScrollBar3 = value;
                if (_HScrollBar3 != null)
                {
                    _HScrollBar3.Scroll += value_Scroll;
                }
            }
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.TextBox1 = new System.Windows.Forms.TextBox();
            this.TextBox2 = new System.Windows.Forms.TextBox();
            this.Label1 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.TextBox3 = new System.Windows.Forms.TextBox();
            this.Button1 = new System.Windows.Forms.Button();
            this.ComboBox1 = new System.Windows.Forms.ComboBox();
            this.ComboBox2 = new System.Windows.Forms.ComboBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.Label4 = new System.Windows.Forms.Label();
            this.Button2 = new System.Windows.Forms.Button();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label6 = new System.Windows.Forms.Label();
            this.Label7 = new System.Windows.Forms.Label();
            this.Label8 = new System.Windows.Forms.Label();
            this.Timer1 = new System.Windows.Forms.Timer(this.components);
            this.Label9 = new System.Windows.Forms.Label();
            this.Timer2 = new System.Windows.Forms.Timer(this.components);
            this.NumericUpDown1 = new System.Windows.Forms.NumericUpDown();
            this.Button3 = new System.Windows.Forms.Button();
            this.TextBox4 = new System.Windows.Forms.TextBox();
            this.Button4 = new System.Windows.Forms.Button();
            this.Button5 = new System.Windows.Forms.Button();
            this.Label10 = new System.Windows.Forms.Label();
            this.TextBox5 = new System.Windows.Forms.TextBox();
            this.Label11 = new System.Windows.Forms.Label();
            this.TextBox6 = new System.Windows.Forms.TextBox();
            this.Label12 = new System.Windows.Forms.Label();
            this.TextBox7 = new System.Windows.Forms.TextBox();
            this.TextBox8 = new System.Windows.Forms.TextBox();
            this.Button6 = new System.Windows.Forms.Button();
            this.HScrollBar1 = new System.Windows.Forms.HScrollBar();
            this.HScrollBar2 = new System.Windows.Forms.HScrollBar();
            this.HScrollBar3 = new System.Windows.Forms.HScrollBar();
            ((System.ComponentModel.ISupportInitialize)(this.NumericUpDown1)).BeginInit();
            this.SuspendLayout();
            // TextBox1
            this.TextBox1.Location = new System.Drawing.Point(37, 36);
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.Size = new System.Drawing.Size(101, 26);
            this.TextBox1.TabIndex = 0;
            // TextBox2
            this.TextBox2.Location = new System.Drawing.Point(230, 35);
            this.TextBox2.Name = "TextBox2";
            this.TextBox2.Size = new System.Drawing.Size(210, 26);
            this.TextBox2.TabIndex = 1;
            // Label1
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(153, 38);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(54, 20);
            this.Label1.TabIndex = 2;
            this.Label1.Text = "EEK=";
            // Label2
            this.Label2.AutoSize = true;
            this.Label2.Location = new System.Drawing.Point(39, 91);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(102, 20);
            this.Label2.TabIndex = 3;
            this.Label2.Text = "Eksami aeg";
            // TextBox3
            this.TextBox3.Location = new System.Drawing.Point(166, 88);
            this.TextBox3.Name = "TextBox3";
            this.TextBox3.Size = new System.Drawing.Size(141, 26);
            this.TextBox3.TabIndex = 4;
            // Button1
            this.Button1.Location = new System.Drawing.Point(342, 131);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(57, 27);
            this.Button1.TabIndex = 5;
            this.Button1.Text = "OK";
            this.Button1.UseVisualStyleBackColor = true;
            // ComboBox1
            this.ComboBox1.FormattingEnabled = true;
            this.ComboBox1.Location = new System.Drawing.Point(166, 130);
            this.ComboBox1.Name = "ComboBox1";
            this.ComboBox1.Size = new System.Drawing.Size(59, 28);
            this.ComboBox1.TabIndex = 6;
            // ComboBox2
            this.ComboBox2.FormattingEnabled = true;
            this.ComboBox2.Location = new System.Drawing.Point(244, 130);
            this.ComboBox2.Name = "ComboBox2";
            this.ComboBox2.Size = new System.Drawing.Size(62, 28);
            this.ComboBox2.TabIndex = 7;
            // Label3
            this.Label3.AutoSize = true;
            this.Label3.Location = new System.Drawing.Point(43, 133);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(54, 20);
            this.Label3.TabIndex = 8;
            this.Label3.Text = "Algus";
            // Label4
            this.Label4.AutoSize = true;
            this.Label4.Location = new System.Drawing.Point(26, 374);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(63, 20);
            this.Label4.TabIndex = 9;
            this.Label4.Text = "Label4";
            // Button2
            this.Button2.Location = new System.Drawing.Point(47, 176);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(76, 37);
            this.Button2.TabIndex = 10;
            this.Button2.Text = "Liida";
            this.Button2.UseVisualStyleBackColor = true;
            // Label5
            this.Label5.BackColor = System.Drawing.Color.Yellow;
            this.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label5.Location = new System.Drawing.Point(222, 372);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(55, 25);
            this.Label5.TabIndex = 11;
            this.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // Label6
            this.Label6.BackColor = System.Drawing.Color.Yellow;
            this.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label6.Location = new System.Drawing.Point(293, 372);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(55, 25);
            this.Label6.TabIndex = 12;
            this.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // Label7
            this.Label7.BackColor = System.Drawing.Color.Yellow;
            this.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label7.Location = new System.Drawing.Point(427, 372);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(55, 25);
            this.Label7.TabIndex = 14;
            this.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // Label8
            this.Label8.BackColor = System.Drawing.Color.Yellow;
            this.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label8.Location = new System.Drawing.Point(356, 372);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(55, 25);
            this.Label8.TabIndex = 13;
            this.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // Timer1
            this.Timer1.Enabled = true;
            this.Timer1.Interval = 1000;
            // Label9
            this.Label9.BackColor = System.Drawing.Color.Yellow;
            this.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label9.Location = new System.Drawing.Point(388, 421);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(87, 25);
            this.Label9.TabIndex = 15;
            this.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // Timer2
            this.Timer2.Enabled = true;
            this.Timer2.Interval = 1000;
            // NumericUpDown1
            this.NumericUpDown1.Location = new System.Drawing.Point(303, 421);
            this.NumericUpDown1.Maximum = new decimal(new int[] {
            10,
            0,
            0,
            0});
            this.NumericUpDown1.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.NumericUpDown1.Name = "NumericUpDown1";
            this.NumericUpDown1.Size = new System.Drawing.Size(67, 26);
            this.NumericUpDown1.TabIndex = 16;
            this.NumericUpDown1.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            // Button3
            this.Button3.Location = new System.Drawing.Point(0, 0);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(75, 23);
            this.Button3.TabIndex = 17;
            this.Button3.Text = "Button3";
            this.Button3.UseVisualStyleBackColor = true;
            // TextBox4
            this.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper;
            this.TextBox4.Location = new System.Drawing.Point(51, 236);
            this.TextBox4.Name = "TextBox4";
            this.TextBox4.Size = new System.Drawing.Size(136, 26);
            this.TextBox4.TabIndex = 18;
            // Button4
            this.Button4.Location = new System.Drawing.Point(212, 233);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(130, 28);
            this.Button4.TabIndex = 19;
            this.Button4.Text = "Funktsioon";
            this.Button4.UseVisualStyleBackColor = true;
            // Button5
            this.Button5.Location = new System.Drawing.Point(157, 179);
            this.Button5.Name = "Button5";
            this.Button5.Size = new System.Drawing.Size(131, 30);
            this.Button5.TabIndex = 20;
            this.Button5.Text = "JUHUARV";
            this.Button5.UseVisualStyleBackColor = true;
            // Label10
            this.Label10.AutoSize = true;
            this.Label10.Location = new System.Drawing.Point(53, 277);
            this.Label10.Name = "Label10";
            this.Label10.Size = new System.Drawing.Size(49, 20);
            this.Label10.TabIndex = 21;
            this.Label10.Text = "Laen";
            // TextBox5
            this.TextBox5.Location = new System.Drawing.Point(124, 274);
            this.TextBox5.Name = "TextBox5";
            this.TextBox5.Size = new System.Drawing.Size(112, 26);
            this.TextBox5.TabIndex = 22;
            // Label11
            this.Label11.AutoSize = true;
            this.Label11.Location = new System.Drawing.Point(53, 316);
            this.Label11.Name = "Label11";
            this.Label11.Size = new System.Drawing.Size(77, 20);
            this.Label11.TabIndex = 23;
            this.Label11.Text = "Protsent";
            // TextBox6
            this.TextBox6.Location = new System.Drawing.Point(157, 315);
            this.TextBox6.Name = "TextBox6";
            this.TextBox6.Size = new System.Drawing.Size(79, 26);
            this.TextBox6.TabIndex = 24;
            // Label12
            this.Label12.AutoSize = true;
            this.Label12.Location = new System.Drawing.Point(260, 276);
            this.Label12.Name = "Label12";
            this.Label12.Size = new System.Drawing.Size(66, 20);
            this.Label12.TabIndex = 25;
            this.Label12.Text = "Aastad";
            // TextBox7
            this.TextBox7.Location = new System.Drawing.Point(365, 277);
            this.TextBox7.Name = "TextBox7";
            this.TextBox7.Size = new System.Drawing.Size(74, 26);
            this.TextBox7.TabIndex = 26;
            // TextBox8
            this.TextBox8.Location = new System.Drawing.Point(365, 315);
            this.TextBox8.Name = "TextBox8";
            this.TextBox8.Size = new System.Drawing.Size(111, 26);
            this.TextBox8.TabIndex = 28;
            // Button6
            this.Button6.Location = new System.Drawing.Point(264, 312);
            this.Button6.Name = "Button6";
            this.Button6.Size = new System.Drawing.Size(83, 28);
            this.Button6.TabIndex = 29;
            this.Button6.Text = "Makse";
            this.Button6.UseVisualStyleBackColor = true;
            // HScrollBar1
            this.HScrollBar1.Location = new System.Drawing.Point(25, 412);
            this.HScrollBar1.Maximum = 255;
            this.HScrollBar1.Name = "HScrollBar1";
            this.HScrollBar1.Size = new System.Drawing.Size(141, 21);
            this.HScrollBar1.TabIndex = 30;
            // HScrollBar2
            this.HScrollBar2.Location = new System.Drawing.Point(25, 442);
            this.HScrollBar2.Maximum = 255;
            this.HScrollBar2.Name = "HScrollBar2";
            this.HScrollBar2.Size = new System.Drawing.Size(141, 21);
            this.HScrollBar2.TabIndex = 31;
            // HScrollBar3
            this.HScrollBar3.Location = new System.Drawing.Point(25, 473);
            this.HScrollBar3.Maximum = 255;
            this.HScrollBar3.Name = "HScrollBar3";
            this.HScrollBar3.Size = new System.Drawing.Size(141, 21);
            this.HScrollBar3.TabIndex = 32;
            // Form1
            this.AutoScaleDimensions = new System.Drawing.SizeF(10F, 20F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.White;
            this.ClientSize = new System.Drawing.Size(487, 518);
            this.Controls.Add(this.HScrollBar3);
            this.Controls.Add(this.HScrollBar2);
            this.Controls.Add(this.HScrollBar1);
            this.Controls.Add(this.Button6);
            this.Controls.Add(this.TextBox8);
            this.Controls.Add(this.TextBox7);
            this.Controls.Add(this.Label12);
            this.Controls.Add(this.TextBox6);
            this.Controls.Add(this.Label11);
            this.Controls.Add(this.TextBox5);
            this.Controls.Add(this.Label10);
            this.Controls.Add(this.Button5);
            this.Controls.Add(this.Button4);
            this.Controls.Add(this.TextBox4);
            this.Controls.Add(this.Button3);
            this.Controls.Add(this.NumericUpDown1);
            this.Controls.Add(this.Label9);
            this.Controls.Add(this.Label7);
            this.Controls.Add(this.Label8);
            this.Controls.Add(this.Label6);
            this.Controls.Add(this.Label5);
            this.Controls.Add(this.Button2);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.ComboBox2);
            this.Controls.Add(this.ComboBox1);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.TextBox3);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.TextBox2);
            this.Controls.Add(this.TextBox1);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Margin = new System.Windows.Forms.Padding(5);
            this.Name = "Form1";
            this.Text = "Form1";
            ((System.ComponentModel.ISupportInitialize)(this.NumericUpDown1)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
