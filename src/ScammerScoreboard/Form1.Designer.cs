namespace ScammerScoreboard
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : System.Windows.Forms.Form
    {
        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is object)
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
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            Label1 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Label3 = new System.Windows.Forms.Label();
            Button1 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            Button3 = new System.Windows.Forms.Button();
            Button4 = new System.Windows.Forms.Button();
            Button5 = new System.Windows.Forms.Button();
            Button6 = new System.Windows.Forms.Button();
            Button7 = new System.Windows.Forms.Button();
            Button8 = new System.Windows.Forms.Button();
            Button9 = new System.Windows.Forms.Button();
            Button10 = new System.Windows.Forms.Button();
            Button11 = new System.Windows.Forms.Button();
            Button12 = new System.Windows.Forms.Button();
            Button13 = new System.Windows.Forms.Button();
            Button14 = new System.Windows.Forms.Button();
            Label4 = new System.Windows.Forms.Label();
            Label5 = new System.Windows.Forms.Label();
            Label6 = new System.Windows.Forms.Label();
            Button15 = new System.Windows.Forms.Button();
            TextBox1 = new System.Windows.Forms.TextBox();
            LinkLabel1 = new System.Windows.Forms.LinkLabel();
            Button16 = new System.Windows.Forms.Button();
            Button17 = new System.Windows.Forms.Button();
            Label8 = new System.Windows.Forms.Label();
            Button18 = new System.Windows.Forms.Button();
            Label7 = new System.Windows.Forms.Label();
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.BackColor = System.Drawing.Color.Transparent;
            Label1.Font = new System.Drawing.Font("Segoe UI Semilight", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label1.ForeColor = System.Drawing.SystemColors.Control;
            Label1.Location = new System.Drawing.Point(12, 12);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(189, 25);
            Label1.TabIndex = 0;
            Label1.Text = "Scammer Scoreboard";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.BackColor = System.Drawing.Color.Transparent;
            Label2.Font = new System.Drawing.Font("Segoe UI Light", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label2.ForeColor = System.Drawing.SystemColors.Control;
            Label2.Location = new System.Drawing.Point(213, 20);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(26, 13);
            Label2.TabIndex = 1;
            Label2.Text = "V4.1";
            // 
            // Label3
            // 
            Label3.BackColor = System.Drawing.SystemColors.Control;
            Label3.Location = new System.Drawing.Point(12, 40);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(343, 2);
            Label3.TabIndex = 2;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button1.ForeColor = System.Drawing.SystemColors.Control;
            Button1.Location = new System.Drawing.Point(20, 54);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(75, 23);
            Button1.TabIndex = 3;
            Button1.Text = "Fake name";
            Button1.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button2.ForeColor = System.Drawing.SystemColors.Control;
            Button2.Location = new System.Drawing.Point(101, 54);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(75, 23);
            Button2.TabIndex = 4;
            Button2.Text = "Win + R";
            Button2.UseVisualStyleBackColor = false;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button3.ForeColor = System.Drawing.SystemColors.Control;
            Button3.Location = new System.Drawing.Point(45, 83);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(110, 23);
            Button3.TabIndex = 5;
            Button3.Text = "Scammer Language";
            Button3.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button4.ForeColor = System.Drawing.SystemColors.Control;
            Button4.Location = new System.Drawing.Point(20, 112);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(75, 23);
            Button4.TabIndex = 6;
            Button4.Text = "Tree";
            Button4.UseVisualStyleBackColor = false;
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button5.ForeColor = System.Drawing.SystemColors.Control;
            Button5.Location = new System.Drawing.Point(102, 112);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(75, 23);
            Button5.TabIndex = 7;
            Button5.Text = "Netstat";
            Button5.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button6.ForeColor = System.Drawing.SystemColors.Control;
            Button6.Location = new System.Drawing.Point(45, 142);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(110, 23);
            Button6.TabIndex = 8;
            Button6.Text = "Event Viewer";
            Button6.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            Button7.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button7.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button7.ForeColor = System.Drawing.SystemColors.Control;
            Button7.Location = new System.Drawing.Point(20, 171);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(75, 23);
            Button7.TabIndex = 9;
            Button7.Text = "IPconfig";
            Button7.UseVisualStyleBackColor = false;
            // 
            // Button8
            // 
            Button8.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button8.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button8.ForeColor = System.Drawing.SystemColors.Control;
            Button8.Location = new System.Drawing.Point(102, 171);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(75, 23);
            Button8.TabIndex = 10;
            Button8.Text = "MSconfig";
            Button8.UseVisualStyleBackColor = false;
            // 
            // Button9
            // 
            Button9.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button9.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button9.ForeColor = System.Drawing.SystemColors.Control;
            Button9.Location = new System.Drawing.Point(45, 201);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(110, 23);
            Button9.TabIndex = 11;
            Button9.Text = "Action Center";
            Button9.UseVisualStyleBackColor = false;
            // 
            // Button10
            // 
            Button10.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button10.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button10.ForeColor = System.Drawing.SystemColors.Control;
            Button10.Location = new System.Drawing.Point(20, 230);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(75, 23);
            Button10.TabIndex = 12;
            Button10.Text = "MSinfo32";
            Button10.UseVisualStyleBackColor = false;
            // 
            // Button11
            // 
            Button11.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button11.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button11.ForeColor = System.Drawing.SystemColors.Control;
            Button11.Location = new System.Drawing.Point(101, 230);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(75, 23);
            Button11.TabIndex = 13;
            Button11.Text = "Hackers";
            Button11.UseVisualStyleBackColor = false;
            // 
            // Button12
            // 
            Button12.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button12.ForeColor = System.Drawing.SystemColors.Control;
            Button12.Location = new System.Drawing.Point(45, 260);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(110, 23);
            Button12.TabIndex = 14;
            Button12.Text = "One Time Charge";
            Button12.UseVisualStyleBackColor = false;
            // 
            // Button13
            // 
            Button13.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button13.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button13.ForeColor = System.Drawing.SystemColors.Control;
            Button13.Location = new System.Drawing.Point(20, 289);
            Button13.Name = "Button13";
            Button13.Size = new System.Drawing.Size(75, 23);
            Button13.TabIndex = 15;
            Button13.Text = "Drivers";
            Button13.UseVisualStyleBackColor = false;
            // 
            // Button14
            // 
            Button14.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button14.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button14.ForeColor = System.Drawing.SystemColors.Control;
            Button14.Location = new System.Drawing.Point(102, 289);
            Button14.Name = "Button14";
            Button14.Size = new System.Drawing.Size(75, 23);
            Button14.TabIndex = 16;
            Button14.Text = "Insult";
            Button14.UseVisualStyleBackColor = false;
            // 
            // Label4
            // 
            Label4.BackColor = System.Drawing.SystemColors.Control;
            Label4.Location = new System.Drawing.Point(186, 46);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(2, 393);
            Label4.TabIndex = 17;
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.BackColor = System.Drawing.Color.Transparent;
            Label5.Font = new System.Drawing.Font("Segoe UI Semilight", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label5.ForeColor = System.Drawing.SystemColors.Control;
            Label5.Location = new System.Drawing.Point(203, 57);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(115, 20);
            Label5.TabIndex = 18;
            Label5.Text = "Scammer Score:";
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.BackColor = System.Drawing.Color.Transparent;
            Label6.Font = new System.Drawing.Font("Segoe UI Semilight", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label6.ForeColor = System.Drawing.SystemColors.Control;
            Label6.Location = new System.Drawing.Point(315, 57);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(17, 20);
            Label6.TabIndex = 19;
            Label6.Text = "0";
            Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Button15
            // 
            Button15.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button15.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button15.ForeColor = System.Drawing.SystemColors.Control;
            Button15.Location = new System.Drawing.Point(17, 416);
            Button15.Name = "Button15";
            Button15.Size = new System.Drawing.Size(159, 23);
            Button15.TabIndex = 20;
            Button15.Text = "Add Bonus Bullsh*t";
            Button15.UseVisualStyleBackColor = false;
            // 
            // TextBox1
            // 
            TextBox1.Font = new System.Drawing.Font("Segoe UI Semilight", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            TextBox1.Location = new System.Drawing.Point(17, 325);
            TextBox1.Multiline = true;
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new System.Drawing.Size(160, 85);
            TextBox1.TabIndex = 22;
            // 
            // LinkLabel1
            // 
            LinkLabel1.AutoSize = true;
            LinkLabel1.BackColor = System.Drawing.Color.Transparent;
            LinkLabel1.Font = new System.Drawing.Font("Segoe UI Semilight", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            LinkLabel1.LinkColor = System.Drawing.SystemColors.Control;
            LinkLabel1.Location = new System.Drawing.Point(300, 21);
            LinkLabel1.Name = "LinkLabel1";
            LinkLabel1.Size = new System.Drawing.Size(55, 13);
            LinkLabel1.TabIndex = 24;
            LinkLabel1.TabStop = true;
            LinkLabel1.Text = " © Prinodor";
            // 
            // Button16
            // 
            Button16.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button16.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button16.ForeColor = System.Drawing.SystemColors.Control;
            Button16.Location = new System.Drawing.Point(194, 416);
            Button16.Name = "Button16";
            Button16.Size = new System.Drawing.Size(75, 23);
            Button16.TabIndex = 25;
            Button16.Text = "Reset";
            Button16.UseVisualStyleBackColor = false;
            // 
            // Button17
            // 
            Button17.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button17.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button17.ForeColor = System.Drawing.SystemColors.Control;
            Button17.Location = new System.Drawing.Point(283, 416);
            Button17.Name = "Button17";
            Button17.Size = new System.Drawing.Size(75, 23);
            Button17.TabIndex = 26;
            Button17.Text = "About";
            Button17.UseVisualStyleBackColor = false;
            // 
            // Label8
            // 
            Label8.BackColor = System.Drawing.SystemColors.Control;
            Label8.Location = new System.Drawing.Point(12, 448);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(343, 2);
            Label8.TabIndex = 27;
            // 
            // Button18
            // 
            Button18.BackColor = System.Drawing.Color.FromArgb(64, 0, 64);
            Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button18.Font = new System.Drawing.Font("Segoe UI", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button18.ForeColor = System.Drawing.SystemColors.Control;
            Button18.Location = new System.Drawing.Point(194, 378);
            Button18.Name = "Button18";
            Button18.Size = new System.Drawing.Size(164, 23);
            Button18.TabIndex = 28;
            Button18.Text = "Scammer numbers";
            Button18.UseVisualStyleBackColor = false;
            // 
            // Label7
            // 
            Label7.BackColor = System.Drawing.SystemColors.Control;
            Label7.Location = new System.Drawing.Point(194, 369);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(164, 2);
            Label7.TabIndex = 29;
            // 
            // Form1
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.DarkSlateBlue;
            BackgroundImage = My.Resources.Resources.wwb1;
            ClientSize = new System.Drawing.Size(368, 459);
            Controls.Add(Label7);
            Controls.Add(Button18);
            Controls.Add(Label8);
            Controls.Add(Button17);
            Controls.Add(Button16);
            Controls.Add(LinkLabel1);
            Controls.Add(TextBox1);
            Controls.Add(Button15);
            Controls.Add(Label6);
            Controls.Add(Label5);
            Controls.Add(Label4);
            Controls.Add(Button14);
            Controls.Add(Button13);
            Controls.Add(Button12);
            Controls.Add(Button11);
            Controls.Add(Button10);
            Controls.Add(Button9);
            Controls.Add(Button8);
            Controls.Add(Button7);
            Controls.Add(Button6);
            Controls.Add(Button5);
            Controls.Add(Button4);
            Controls.Add(Button3);
            Controls.Add(Button2);
            Controls.Add(Button1);
            Controls.Add(Label3);
            Controls.Add(Label2);
            Controls.Add(Label1);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "Form1";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = " Scammer Scoreboard";
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual System.Windows.Forms.Label Label1 { get; set; }

        internal virtual System.Windows.Forms.Label Label2 { get; set; }

        internal virtual System.Windows.Forms.Label Label3 { get; set; }

        private System.Windows.Forms.Button _Button1;

        internal virtual System.Windows.Forms.Button Button1
        {
            get
            {
                return _Button1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button1_Click;
                if (_Button1 != null)
                {
                    _Button1.Click -= obj;
                }

                _Button1 = value;
                if (_Button1 != null)
                {
                    _Button1.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button2;

        internal virtual System.Windows.Forms.Button Button2
        {
            get
            {
                return _Button2;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button2_Click;
                if (_Button2 != null)
                {
                    _Button2.Click -= obj;
                }

                _Button2 = value;
                if (_Button2 != null)
                {
                    _Button2.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button3;

        internal virtual System.Windows.Forms.Button Button3
        {
            get
            {
                return _Button3;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button3_Click;
                if (_Button3 != null)
                {
                    _Button3.Click -= obj;
                }

                _Button3 = value;
                if (_Button3 != null)
                {
                    _Button3.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button4;

        internal virtual System.Windows.Forms.Button Button4
        {
            get
            {
                return _Button4;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button4_Click;
                if (_Button4 != null)
                {
                    _Button4.Click -= obj;
                }

                _Button4 = value;
                if (_Button4 != null)
                {
                    _Button4.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button5;

        internal virtual System.Windows.Forms.Button Button5
        {
            get
            {
                return _Button5;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button5_Click;
                if (_Button5 != null)
                {
                    _Button5.Click -= obj;
                }

                _Button5 = value;
                if (_Button5 != null)
                {
                    _Button5.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button6;

        internal virtual System.Windows.Forms.Button Button6
        {
            get
            {
                return _Button6;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button6_Click;
                if (_Button6 != null)
                {
                    _Button6.Click -= obj;
                }

                _Button6 = value;
                if (_Button6 != null)
                {
                    _Button6.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button7;

        internal virtual System.Windows.Forms.Button Button7
        {
            get
            {
                return _Button7;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button7_Click;
                if (_Button7 != null)
                {
                    _Button7.Click -= obj;
                }

                _Button7 = value;
                if (_Button7 != null)
                {
                    _Button7.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button8;

        internal virtual System.Windows.Forms.Button Button8
        {
            get
            {
                return _Button8;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button8_Click;
                if (_Button8 != null)
                {
                    _Button8.Click -= obj;
                }

                _Button8 = value;
                if (_Button8 != null)
                {
                    _Button8.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button9;

        internal virtual System.Windows.Forms.Button Button9
        {
            get
            {
                return _Button9;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button9_Click;
                if (_Button9 != null)
                {
                    _Button9.Click -= obj;
                }

                _Button9 = value;
                if (_Button9 != null)
                {
                    _Button9.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button10;

        internal virtual System.Windows.Forms.Button Button10
        {
            get
            {
                return _Button10;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button10_Click;
                if (_Button10 != null)
                {
                    _Button10.Click -= obj;
                }

                _Button10 = value;
                if (_Button10 != null)
                {
                    _Button10.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button11;

        internal virtual System.Windows.Forms.Button Button11
        {
            get
            {
                return _Button11;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button11_Click;
                if (_Button11 != null)
                {
                    _Button11.Click -= obj;
                }

                _Button11 = value;
                if (_Button11 != null)
                {
                    _Button11.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button12;

        internal virtual System.Windows.Forms.Button Button12
        {
            get
            {
                return _Button12;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button12_Click;
                if (_Button12 != null)
                {
                    _Button12.Click -= obj;
                }

                _Button12 = value;
                if (_Button12 != null)
                {
                    _Button12.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button13;

        internal virtual System.Windows.Forms.Button Button13
        {
            get
            {
                return _Button13;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button13_Click;
                if (_Button13 != null)
                {
                    _Button13.Click -= obj;
                }

                _Button13 = value;
                if (_Button13 != null)
                {
                    _Button13.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button14;

        internal virtual System.Windows.Forms.Button Button14
        {
            get
            {
                return _Button14;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button14_Click;
                if (_Button14 != null)
                {
                    _Button14.Click -= obj;
                }

                _Button14 = value;
                if (_Button14 != null)
                {
                    _Button14.Click += obj;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label4 { get; set; }

        internal virtual System.Windows.Forms.Label Label5 { get; set; }

        internal virtual System.Windows.Forms.Label Label6 { get; set; }

        private System.Windows.Forms.Button _Button15;

        internal virtual System.Windows.Forms.Button Button15
        {
            get
            {
                return _Button15;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button15_Click;
                if (_Button15 != null)
                {
                    _Button15.Click -= obj;
                }

                _Button15 = value;
                if (_Button15 != null)
                {
                    _Button15.Click += obj;
                }
            }
        }

        internal virtual System.Windows.Forms.TextBox TextBox1 { get; set; }
        private System.Windows.Forms.LinkLabel _LinkLabel1;

        internal virtual System.Windows.Forms.LinkLabel LinkLabel1
        {
            get
            {
                return _LinkLabel1;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.Windows.Forms.LinkLabelLinkClickedEventHandler obj = LinkLabel1_LinkClicked;
                if (_LinkLabel1 != null)
                {
                    _LinkLabel1.LinkClicked -= obj;
                }

                _LinkLabel1 = value;
                if (_LinkLabel1 != null)
                {
                    _LinkLabel1.LinkClicked += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button16;

        internal virtual System.Windows.Forms.Button Button16
        {
            get
            {
                return _Button16;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button16_Click;
                if (_Button16 != null)
                {
                    _Button16.Click -= obj;
                }

                _Button16 = value;
                if (_Button16 != null)
                {
                    _Button16.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button _Button17;

        internal virtual System.Windows.Forms.Button Button17
        {
            get
            {
                return _Button17;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button17_Click;
                if (_Button17 != null)
                {
                    _Button17.Click -= obj;
                }

                _Button17 = value;
                if (_Button17 != null)
                {
                    _Button17.Click += obj;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label8 { get; set; }
        private System.Windows.Forms.Button _Button18;

        internal virtual System.Windows.Forms.Button Button18
        {
            get
            {
                return _Button18;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler obj = Button18_Click;
                if (_Button18 != null)
                {
                    _Button18.Click -= obj;
                }

                _Button18 = value;
                if (_Button18 != null)
                {
                    _Button18.Click += obj;
                }
            }
        }

        internal virtual System.Windows.Forms.Label Label7 { get; set; }
    }
}
