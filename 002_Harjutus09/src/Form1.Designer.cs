namespace Harjutus09
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : System.Windows.Forms.Form
    {

        [System.Diagnostics.DebuggerNonUserCode()]
        public Form1()
        {
            Load += Form1_Load;

            // See kutse on vajalik Windows Vormide Disaineri jaoks.
            InitializeComponent();
        }

        //Vorm ülelaadib põhiklassi alistame antud vormi loetelu.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is object)
                    components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Nõutav Windows Vormide Disaineril
        private System.ComponentModel.IContainer components;

        //NB Järgnev protseduur on Windows Vormide Disaineril vajalik.
        //Seda on võimalik muuta Windows Vormide Designer'i abil.  
        //Ärge muutke seda kasutades koodiredaktorit.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            Label1 = new System.Windows.Forms.Label();
            TextBox1 = new System.Windows.Forms.TextBox();
            Button1 = new System.Windows.Forms.Button();
            Label2 = new System.Windows.Forms.Label();
            Label3 = new System.Windows.Forms.Label();
            Label4 = new System.Windows.Forms.Label();
            TextBox2 = new System.Windows.Forms.TextBox();
            Label5 = new System.Windows.Forms.Label();
            Button2 = new System.Windows.Forms.Button();
            Label6 = new System.Windows.Forms.Label();
            Label7 = new System.Windows.Forms.Label();
            Label8 = new System.Windows.Forms.Label();
            Label9 = new System.Windows.Forms.Label();
            Label10 = new System.Windows.Forms.Label();
            Label11 = new System.Windows.Forms.Label();
            TextBox3 = new System.Windows.Forms.TextBox();
            Label12 = new System.Windows.Forms.Label();
            TextBox4 = new System.Windows.Forms.TextBox();
            Label13 = new System.Windows.Forms.Label();
            TextBox5 = new System.Windows.Forms.TextBox();
            Label14 = new System.Windows.Forms.Label();
            TextBox6 = new System.Windows.Forms.TextBox();
            Label15 = new System.Windows.Forms.Label();
            Button3 = new System.Windows.Forms.Button();
            Label16 = new System.Windows.Forms.Label();
            Label17 = new System.Windows.Forms.Label();
            Timer1 = new System.Windows.Forms.Timer(components);
            TextBox7 = new System.Windows.Forms.TextBox();
            Label18 = new System.Windows.Forms.Label();
            Label19 = new System.Windows.Forms.Label();
            Label20 = new System.Windows.Forms.Label();
            Label21 = new System.Windows.Forms.Label();
            Label22 = new System.Windows.Forms.Label();
            Timer2 = new System.Windows.Forms.Timer(components);
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new System.Drawing.Point(12, 21);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(85, 18);
            Label1.TabIndex = 0;
            Label1.Text = "Sünnipäev";
            // 
            // TextBox1
            // 
            TextBox1.Location = new System.Drawing.Point(112, 17);
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new System.Drawing.Size(98, 24);
            TextBox1.TabIndex = 1;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.NavajoWhite;
            Button1.Location = new System.Drawing.Point(231, 12);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(85, 30);
            Button1.TabIndex = 2;
            Button1.Text = "Arvuta";
            Button1.UseVisualStyleBackColor = false;
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new System.Drawing.Point(334, 20);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(59, 18);
            Label2.TabIndex = 3;
            Label2.Text = "Vanus:";
            // 
            // Label3
            // 
            Label3.BackColor = System.Drawing.Color.YellowGreen;
            Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label3.Location = new System.Drawing.Point(411, 17);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(56, 24);
            Label3.TabIndex = 4;
            // 
            // Label4
            // 
            Label4.BackColor = System.Drawing.Color.YellowGreen;
            Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label4.Location = new System.Drawing.Point(15, 60);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(452, 24);
            Label4.TabIndex = 5;
            // 
            // TextBox2
            // 
            TextBox2.Location = new System.Drawing.Point(121, 98);
            TextBox2.Name = "TextBox2";
            TextBox2.Size = new System.Drawing.Size(230, 24);
            TextBox2.TabIndex = 7;
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.Location = new System.Drawing.Point(12, 104);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(103, 18);
            Label5.TabIndex = 6;
            Label5.Text = "Meiliaadress";
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.NavajoWhite;
            Button2.Location = new System.Drawing.Point(382, 95);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(85, 30);
            Button2.TabIndex = 8;
            Button2.Text = "Osad";
            Button2.UseVisualStyleBackColor = false;
            // 
            // Label6
            // 
            Label6.BackColor = System.Drawing.Color.YellowGreen;
            Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label6.Location = new System.Drawing.Point(89, 142);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(71, 24);
            Label6.TabIndex = 10;
            // 
            // Label7
            // 
            Label7.AutoSize = true;
            Label7.Location = new System.Drawing.Point(12, 145);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(78, 18);
            Label7.TabIndex = 9;
            Label7.Text = "Kasutaja:";
            // 
            // Label8
            // 
            Label8.BackColor = System.Drawing.Color.YellowGreen;
            Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label8.Location = new System.Drawing.Point(243, 142);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(126, 24);
            Label8.TabIndex = 12;
            // 
            // Label9
            // 
            Label9.AutoSize = true;
            Label9.Location = new System.Drawing.Point(166, 145);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(76, 18);
            Label9.TabIndex = 11;
            Label9.Text = "Domeen:";
            // 
            // Label10
            // 
            Label10.BackColor = System.Drawing.Color.YellowGreen;
            Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label10.Location = new System.Drawing.Point(431, 142);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(36, 24);
            Label10.TabIndex = 14;
            // 
            // Label11
            // 
            Label11.AutoSize = true;
            Label11.Location = new System.Drawing.Point(383, 145);
            Label11.Name = "Label11";
            Label11.Size = new System.Drawing.Size(42, 18);
            Label11.TabIndex = 13;
            Label11.Text = "Riik:";
            // 
            // TextBox3
            // 
            TextBox3.Location = new System.Drawing.Point(77, 187);
            TextBox3.Name = "TextBox3";
            TextBox3.Size = new System.Drawing.Size(83, 24);
            TextBox3.TabIndex = 16;
            // 
            // Label12
            // 
            Label12.AutoSize = true;
            Label12.Location = new System.Drawing.Point(12, 191);
            Label12.Name = "Label12";
            Label12.Size = new System.Drawing.Size(47, 18);
            Label12.TabIndex = 15;
            Label12.Text = "Hind:";
            // 
            // TextBox4
            // 
            TextBox4.Location = new System.Drawing.Point(264, 190);
            TextBox4.Name = "TextBox4";
            TextBox4.Size = new System.Drawing.Size(67, 24);
            TextBox4.TabIndex = 18;
            // 
            // Label13
            // 
            Label13.AutoSize = true;
            Label13.Location = new System.Drawing.Point(173, 190);
            Label13.Name = "Label13";
            Label13.Size = new System.Drawing.Size(74, 18);
            Label13.TabIndex = 17;
            Label13.Text = "Käsiraha";
            // 
            // TextBox5
            // 
            TextBox5.Location = new System.Drawing.Point(468, 191);
            TextBox5.Name = "TextBox5";
            TextBox5.Size = new System.Drawing.Size(40, 24);
            TextBox5.TabIndex = 20;
            TextBox5.Text = "11";
            // 
            // Label14
            // 
            Label14.AutoSize = true;
            Label14.Location = new System.Drawing.Point(346, 191);
            Label14.Name = "Label14";
            Label14.Size = new System.Drawing.Size(100, 18);
            Label14.TabIndex = 19;
            Label14.Text = "Maksete arv";
            // 
            // TextBox6
            // 
            TextBox6.Location = new System.Drawing.Point(121, 228);
            TextBox6.Name = "TextBox6";
            TextBox6.Size = new System.Drawing.Size(67, 24);
            TextBox6.TabIndex = 22;
            // 
            // Label15
            // 
            Label15.AutoSize = true;
            Label15.Location = new System.Drawing.Point(12, 228);
            Label15.Name = "Label15";
            Label15.Size = new System.Drawing.Size(99, 18);
            Label15.TabIndex = 21;
            Label15.Text = "Makse kuus";
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.NavajoWhite;
            Button3.Location = new System.Drawing.Point(218, 222);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(123, 30);
            Button3.TabIndex = 23;
            Button3.Text = "Aastaintress";
            Button3.UseVisualStyleBackColor = false;
            // 
            // Label16
            // 
            Label16.BackColor = System.Drawing.Color.YellowGreen;
            Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label16.Location = new System.Drawing.Point(349, 227);
            Label16.Name = "Label16";
            Label16.Size = new System.Drawing.Size(58, 24);
            Label16.TabIndex = 24;
            // 
            // Label17
            // 
            Label17.AutoSize = true;
            Label17.Location = new System.Drawing.Point(413, 226);
            Label17.Name = "Label17";
            Label17.Size = new System.Drawing.Size(22, 18);
            Label17.TabIndex = 25;
            Label17.Text = "%";
            // 
            // TextBox7
            // 
            TextBox7.Location = new System.Drawing.Point(133, 297);
            TextBox7.Name = "TextBox7";
            TextBox7.Size = new System.Drawing.Size(67, 24);
            TextBox7.TabIndex = 27;
            // 
            // Label18
            // 
            Label18.AutoSize = true;
            Label18.Location = new System.Drawing.Point(12, 300);
            Label18.Name = "Label18";
            Label18.Size = new System.Drawing.Size(106, 18);
            Label18.TabIndex = 26;
            Label18.Text = "Päike loojub:";
            // 
            // Label19
            // 
            Label19.BackColor = System.Drawing.Color.YellowGreen;
            Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label19.Location = new System.Drawing.Point(431, 345);
            Label19.Name = "Label19";
            Label19.Size = new System.Drawing.Size(61, 24);
            Label19.TabIndex = 28;
            // 
            // Label20
            // 
            Label20.BackColor = System.Drawing.Color.YellowGreen;
            Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label20.Location = new System.Drawing.Point(231, 345);
            Label20.Name = "Label20";
            Label20.Size = new System.Drawing.Size(44, 24);
            Label20.TabIndex = 29;
            // 
            // Label21
            // 
            Label21.BackColor = System.Drawing.Color.YellowGreen;
            Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label21.Location = new System.Drawing.Point(281, 345);
            Label21.Name = "Label21";
            Label21.Size = new System.Drawing.Size(44, 24);
            Label21.TabIndex = 30;
            // 
            // Label22
            // 
            Label22.BackColor = System.Drawing.Color.YellowGreen;
            Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label22.Location = new System.Drawing.Point(331, 345);
            Label22.Name = "Label22";
            Label22.Size = new System.Drawing.Size(44, 24);
            Label22.TabIndex = 31;
            // 
            // Timer2
            // 
            Timer2.Interval = 20;
            // 
            // Form1
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(10.0f, 18.0f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.SkyBlue;
            ClientSize = new System.Drawing.Size(529, 378);
            Controls.Add(Label22);
            Controls.Add(Label21);
            Controls.Add(Label20);
            Controls.Add(Label19);
            Controls.Add(TextBox7);
            Controls.Add(Label18);
            Controls.Add(Label17);
            Controls.Add(Label16);
            Controls.Add(Button3);
            Controls.Add(TextBox6);
            Controls.Add(Label15);
            Controls.Add(TextBox5);
            Controls.Add(Label14);
            Controls.Add(TextBox4);
            Controls.Add(Label13);
            Controls.Add(TextBox3);
            Controls.Add(Label12);
            Controls.Add(Label10);
            Controls.Add(Label11);
            Controls.Add(Label8);
            Controls.Add(Label9);
            Controls.Add(Label6);
            Controls.Add(Label7);
            Controls.Add(Button2);
            Controls.Add(TextBox2);
            Controls.Add(Label5);
            Controls.Add(Label4);
            Controls.Add(Label3);
            Controls.Add(Label2);
            Controls.Add(Button1);
            Controls.Add(TextBox1);
            Controls.Add(Label1);
            Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (byte)0);
            Margin = new System.Windows.Forms.Padding(5, 4, 5, 4);
            Name = "Form1";
            Text = "FUNKTSIOONID";
            ResumeLayout(false);
            PerformLayout();
        }

        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.TextBox TextBox1;

        private System.Windows.Forms.Button _Button1;

        internal System.Windows.Forms.Button Button1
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

        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.TextBox TextBox2;
        internal System.Windows.Forms.Label Label5;

        private System.Windows.Forms.Button _Button2;

        internal System.Windows.Forms.Button Button2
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

        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.Label Label10;
        internal System.Windows.Forms.Label Label11;
        internal System.Windows.Forms.TextBox TextBox3;
        internal System.Windows.Forms.Label Label12;
        internal System.Windows.Forms.TextBox TextBox4;
        internal System.Windows.Forms.Label Label13;
        internal System.Windows.Forms.TextBox TextBox5;
        internal System.Windows.Forms.Label Label14;
        internal System.Windows.Forms.TextBox TextBox6;
        internal System.Windows.Forms.Label Label15;

        private System.Windows.Forms.Button _Button3;

        internal System.Windows.Forms.Button Button3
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
                System.EventHandler value_Click = new System.EventHandler(Button3_Click);
                if (_Button3 != null)
                {
                    _Button3.Click -= value_Click;
                }

                _Button3 = value;
                if (_Button3 != null)
                {
                    _Button3.Click += value_Click;
                }
            }
        }

        internal System.Windows.Forms.Label Label16;
        internal System.Windows.Forms.Label Label17;
        private System.Windows.Forms.Timer _Timer1;

        internal System.Windows.Forms.Timer Timer1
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

        private System.Windows.Forms.TextBox _TextBox7;

        internal System.Windows.Forms.TextBox TextBox7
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
                System.EventHandler value_TextChanged = new System.EventHandler(TextBox7_TextChanged);
                if (_TextBox7 != null)
                {
                    _TextBox7.TextChanged -= value_TextChanged;
                }

                _TextBox7 = value;
                if (_TextBox7 != null)
                {
                    _TextBox7.TextChanged += value_TextChanged;
                }
            }
        }

        internal System.Windows.Forms.Label Label18;
        internal System.Windows.Forms.Label Label19;
        internal System.Windows.Forms.Label Label20;
        internal System.Windows.Forms.Label Label21;
        internal System.Windows.Forms.Label Label22;
        private System.Windows.Forms.Timer _Timer2;

        internal System.Windows.Forms.Timer Timer2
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
    }
}
