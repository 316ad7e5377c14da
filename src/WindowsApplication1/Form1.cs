/*
 * Builds a single window with a menu, two counters and a grid of labelled buttons, and keeps both
 * counters only as label text rather than in fields. Each control field sits behind a property
 * whose setter moves the Click or ItemClicked handler from the old control to the new one, so the
 * assignments in InitializeComponent are what connect every button to its handler. Button1 adds 1
 * to the number shown in Label2, and each of Button2 through Button27 adds 10 to the number shown
 * in Label4. Every counter handler reads the label text back with Conversion.Val, adds to it and
 * writes the sum as text again. The Help menu's two items open other forms non-modally through
 * My.MyProject.Forms.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Resources;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace WindowsApplication1
{
    /// <summary>
    /// A Form subclass whose counters live in Label2 and Label4. Those labels exist only after
    /// InitializeComponent has run, and every counter handler reads and writes them, so no handler
    /// may be called before the constructor finishes.
    /// </summary>
    [DesignerGenerated]
    public class Form1 : Form
    {
        /// <summary>
        /// Container that Dispose releases, and only when it is non-null.
        /// </summary>
        private IContainer components;
        /// <summary>
        /// Backing field for Button1. The rest of the class goes through the Button1 property,
        /// whose setter keeps the Click handler attached, and the attribute records that link
        /// between field and property.
        /// </summary>
        [AccessedThroughProperty("Button1")]
        private Button _Button1;
        /// <summary>
        /// Backing field for the menu strip. Its property wires ItemClicked rather than Click.
        /// </summary>
        [AccessedThroughProperty("MenuStrip1")]
        private MenuStrip _MenuStrip1;
        [AccessedThroughProperty("Label1")]
        private Label _Label1;
        [AccessedThroughProperty("Label2")]
        private Label _Label2;
        [AccessedThroughProperty("Button2")]
        private Button _Button2;
        [AccessedThroughProperty("Button3")]
        private Button _Button3;
        [AccessedThroughProperty("Button4")]
        private Button _Button4;
        [AccessedThroughProperty("Button5")]
        private Button _Button5;
        [AccessedThroughProperty("Button6")]
        private Button _Button6;
        [AccessedThroughProperty("Button7")]
        private Button _Button7;
        [AccessedThroughProperty("Button8")]
        private Button _Button8;
        [AccessedThroughProperty("Button9")]
        private Button _Button9;
        [AccessedThroughProperty("Button10")]
        private Button _Button10;
        [AccessedThroughProperty("Button11")]
        private Button _Button11;
        [AccessedThroughProperty("Button12")]
        private Button _Button12;
        [AccessedThroughProperty("Button13")]
        private Button _Button13;
        /// <summary>
        /// Backing field for the "Score:" caption. Its property attaches no event.
        /// </summary>
        [AccessedThroughProperty("Label3")]
        private Label _Label3;
        /// <summary>
        /// Backing field for the label that shows the score as text.
        /// </summary>
        [AccessedThroughProperty("Label4")]
        private Label _Label4;
        [AccessedThroughProperty("Button14")]
        private Button _Button14;
        [AccessedThroughProperty("Button15")]
        private Button _Button15;
        [AccessedThroughProperty("Button16")]
        private Button _Button16;
        /// <summary>
        /// Backing field for the multiline text box. Its property attaches no event.
        /// </summary>
        [AccessedThroughProperty("TextBox1")]
        private TextBox _TextBox1;
        [AccessedThroughProperty("Button17")]
        private Button _Button17;
        [AccessedThroughProperty("Button18")]
        private Button _Button18;
        [AccessedThroughProperty("Button19")]
        private Button _Button19;
        [AccessedThroughProperty("Button20")]
        private Button _Button20;
        [AccessedThroughProperty("Button21")]
        private Button _Button21;
        [AccessedThroughProperty("Button22")]
        private Button _Button22;
        [AccessedThroughProperty("Button23")]
        private Button _Button23;
        [AccessedThroughProperty("Button24")]
        private Button _Button24;
        [AccessedThroughProperty("Button25")]
        private Button _Button25;
        [AccessedThroughProperty("Button26")]
        private Button _Button26;
        [AccessedThroughProperty("Button27")]
        private Button _Button27;
        [AccessedThroughProperty("HelpToolStripMenuItem")]
        private ToolStripMenuItem _HelpToolStripMenuItem;
        /// <summary>
        /// Backing field for the "Get scammer numbers" menu item, whose click opens Form2.
        /// </summary>
        [AccessedThroughProperty("ScammerinfoToolStripMenuItem")]
        private ToolStripMenuItem _ScammerinfoToolStripMenuItem;
        /// <summary>
        /// Backing field for the "About..." menu item, whose click opens the About form.
        /// </summary>
        [AccessedThroughProperty("AboutToolStripMenuItem")]
        private ToolStripMenuItem _AboutToolStripMenuItem;
        /// <summary>
        /// Backing field for the separator between the two Help items. Its property attaches no
        /// event.
        /// </summary>
        [AccessedThroughProperty("ToolStripSeparator1")]
        private ToolStripSeparator _ToolStripSeparator1;
        /// <summary>
        /// Creates the form and its controls. Handlers become live only as InitializeComponent
        /// assigns each control property.
        /// </summary>
        [DebuggerNonUserCode]
        public Form1()
        {
            // Subscribing before InitializeComponent is harmless, because Load is raised later,
            // when the form is first shown.
            base.Load += new EventHandler(this.Form1_Load);
            // Assigning each control here runs the property setters, and that is where every Click
            // and ItemClicked handler gets attached.
            this.InitializeComponent();
        }

        /// <summary>
        /// Releases the component container and then the form itself.
        /// </summary>
        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // When disposing is false, managed objects such as the container are left alone,
                // and only the base class runs.
                if (disposing && (this.components != null))
                {
                    this.components.Dispose();
                }
            }
            finally
            {
                // Runs even if components.Dispose throws, so the form's own handle and child
                // controls are still released.
                base.Dispose(disposing);
            }
        }

        /// <summary>
        /// Creates every control and sets its position, size, text and tab order. All of this runs
        /// between SuspendLayout and ResumeLayout(false), so layout happens once at PerformLayout
        /// instead of after each change. The small buttons are 88x23 and stand in columns at x 204,
        /// 340, 476 and 612, with rows about 49 pixels apart (y 28, 77, 126, 175, 224). The client
        /// area is 717x406, and the 717-wide menu strip spans it. Controls are added from Button27
        /// down to Button1, and an earlier-added control lies above later ones in z-order.
        /// </summary>
        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            ComponentResourceManager manager = new ComponentResourceManager(typeof(Form1));
            this.Button1 = new Button();
            this.MenuStrip1 = new MenuStrip();
            this.HelpToolStripMenuItem = new ToolStripMenuItem();
            this.ScammerinfoToolStripMenuItem = new ToolStripMenuItem();
            this.ToolStripSeparator1 = new ToolStripSeparator();
            this.AboutToolStripMenuItem = new ToolStripMenuItem();
            this.Label1 = new Label();
            this.Label2 = new Label();
            this.Button2 = new Button();
            this.Button3 = new Button();
            this.Button4 = new Button();
            this.Button5 = new Button();
            this.Button6 = new Button();
            this.Button7 = new Button();
            this.Button8 = new Button();
            this.Button9 = new Button();
            this.Button10 = new Button();
            this.Button11 = new Button();
            this.Button12 = new Button();
            this.Button13 = new Button();
            this.Label3 = new Label();
            this.Label4 = new Label();
            this.Button14 = new Button();
            this.Button15 = new Button();
            this.Button16 = new Button();
            this.TextBox1 = new TextBox();
            this.Button17 = new Button();
            this.Button18 = new Button();
            this.Button19 = new Button();
            this.Button20 = new Button();
            this.Button21 = new Button();
            this.Button22 = new Button();
            this.Button23 = new Button();
            this.Button24 = new Button();
            this.Button25 = new Button();
            this.Button26 = new Button();
            this.Button27 = new Button();
            this.MenuStrip1.SuspendLayout();
            base.SuspendLayout();
            this.Button1.Font = new Font("Microsoft Sans Serif", 20f, FontStyle.Regular, GraphicsUnit.Point, 0xba);
            this.Button1.Location = new Point(12, 0xc9);
            this.Button1.Name = "Button1";
            this.Button1.Size = new Size(0xad, 0x2e);
            this.Button1.TabIndex = 0;
            this.Button1.Text = "Sir,";
            this.Button1.UseVisualStyleBackColor = true;
            this.MenuStrip1.BackgroundImageLayout = ImageLayout.Center;
            this.MenuStrip1.Items.AddRange(new ToolStripItem[] { this.HelpToolStripMenuItem });
            this.MenuStrip1.Location = new Point(0, 0);
            this.MenuStrip1.Margin = new Padding(1);
            this.MenuStrip1.Name = "MenuStrip1";
            this.MenuStrip1.RenderMode = ToolStripRenderMode.System;
            this.MenuStrip1.Size = new Size(0x2cd, 0x18);
            this.MenuStrip1.TabIndex = 3;
            this.MenuStrip1.Text = "MenuStrip1";
            this.HelpToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { this.ScammerinfoToolStripMenuItem, this.ToolStripSeparator1, this.AboutToolStripMenuItem });
            this.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem";
            this.HelpToolStripMenuItem.Size = new Size(0x2c, 20);
            this.HelpToolStripMenuItem.Text = "Help";
            this.ScammerinfoToolStripMenuItem.BackColor = SystemColors.ControlLightLight;
            this.ScammerinfoToolStripMenuItem.Name = "ScammerinfoToolStripMenuItem";
            this.ScammerinfoToolStripMenuItem.Size = new Size(0xc2, 0x16);
            this.ScammerinfoToolStripMenuItem.Text = "Get scammer numbers";
            this.ToolStripSeparator1.Name = "ToolStripSeparator1";
            this.ToolStripSeparator1.Size = new Size(0xbf, 6);
            this.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem";
            this.AboutToolStripMenuItem.Size = new Size(0xc2, 0x16);
            this.AboutToolStripMenuItem.Text = "About...";
            this.Label1.AutoSize = true;
            this.Label1.Font = new Font("Microsoft Sans Serif", 20f, FontStyle.Regular, GraphicsUnit.Point, 0xba);
            this.Label1.Location = new Point(20, 0x127);
            this.Label1.Name = "Label1";
            this.Label1.Size = new Size(0xb3, 0x1f);
            this.Label1.TabIndex = 4;
            this.Label1.Text = "\"Sir\" Counter:";
            this.Label2.AutoSize = true;
            this.Label2.Font = new Font("Microsoft Sans Serif", 30f, FontStyle.Regular, GraphicsUnit.Point, 0xba);
            this.Label2.Location = new Point(0x14c, 0x11c);
            this.Label2.Name = "Label2";
            this.Label2.Size = new Size(0x2a, 0x2e);
            this.Label2.TabIndex = 5;
            this.Label2.Text = "0";
            this.Button2.Location = new Point(340, 0x1c);
            this.Button2.Name = "Button2";
            this.Button2.Size = new Size(0x58, 0x17);
            this.Button2.TabIndex = 6;
            this.Button2.Text = "Win + R";
            this.Button2.UseVisualStyleBackColor = true;
            this.Button3.Location = new Point(340, 0x4d);
            this.Button3.Name = "Button3";
            this.Button3.Size = new Size(0x58, 0x17);
            this.Button3.TabIndex = 7;
            this.Button3.Text = "netstat";
            this.Button3.UseVisualStyleBackColor = true;
            this.Button4.Location = new Point(340, 0x7e);
            this.Button4.Name = "Button4";
            this.Button4.Size = new Size(0x58, 0x17);
            this.Button4.TabIndex = 8;
            this.Button4.Text = "One Time Fix";
            this.Button4.UseVisualStyleBackColor = true;
            this.Button5.Location = new Point(340, 0xaf);
            this.Button5.Name = "Button5";
            this.Button5.Size = new Size(0x58, 0x17);
            this.Button5.TabIndex = 9;
            this.Button5.Text = "msconfig";
            this.Button5.UseVisualStyleBackColor = true;
            this.Button6.Location = new Point(0x1dc, 0x1c);
            this.Button6.Name = "Button6";
            this.Button6.Size = new Size(0x58, 0x17);
            this.Button6.TabIndex = 10;
            this.Button6.Text = "TeamViewer";
            this.Button6.UseVisualStyleBackColor = true;
            this.Button7.Location = new Point(0x1dc, 0x4d);
            this.Button7.Name = "Button7";
            this.Button7.Size = new Size(0x58, 0x17);
            this.Button7.TabIndex = 11;
            this.Button7.Text = "Secure Servers";
            this.Button7.UseVisualStyleBackColor = true;
            this.Button8.Location = new Point(0x1dc, 0x7e);
            this.Button8.Name = "Button8";
            this.Button8.Size = new Size(0x58, 0x17);
            this.Button8.TabIndex = 12;
            this.Button8.Text = "ipconfig";
            this.Button8.UseVisualStyleBackColor = true;
            this.Button9.Location = new Point(0x1dc, 0xaf);
            this.Button9.Name = "Button9";
            this.Button9.Size = new Size(0x58, 0x17);
            this.Button9.TabIndex = 13;
            this.Button9.Text = "msinfo32";
            this.Button9.UseVisualStyleBackColor = true;
            this.Button10.Location = new Point(0x264, 0x1c);
            this.Button10.Name = "Button10";
            this.Button10.Size = new Size(0x58, 0x17);
            this.Button10.TabIndex = 14;
            this.Button10.Text = "tree";
            this.Button10.UseVisualStyleBackColor = true;
            this.Button11.Location = new Point(0x264, 0x4d);
            this.Button11.Name = "Button11";
            this.Button11.Size = new Size(0x58, 0x17);
            this.Button11.TabIndex = 15;
            this.Button11.Text = "Drivers";
            this.Button11.UseVisualStyleBackColor = true;
            this.Button12.Location = new Point(0x264, 0x7e);
            this.Button12.Name = "Button12";
            this.Button12.Size = new Size(0x58, 0x17);
            this.Button12.TabIndex = 16;
            this.Button12.Text = "eventvwr";
            this.Button12.UseVisualStyleBackColor = true;
            this.Button13.Location = new Point(0x264, 0xaf);
            this.Button13.Name = "Button13";
            this.Button13.Size = new Size(0x58, 0x17);
            this.Button13.TabIndex = 0x11;
            this.Button13.Text = "Insult";
            this.Button13.UseVisualStyleBackColor = true;
            this.Label3.AutoSize = true;
            this.Label3.Font = new Font("Microsoft Sans Serif", 30f, FontStyle.Regular, GraphicsUnit.Point, 0xba);
            this.Label3.Location = new Point(0x3e, 0x15c);
            this.Label3.Name = "Label3";
            this.Label3.Size = new Size(0x89, 0x2e);
            this.Label3.TabIndex = 0x12;
            this.Label3.Text = "Score:";
            this.Label4.AutoSize = true;
            this.Label4.Font = new Font("Microsoft Sans Serif", 30f, FontStyle.Regular, GraphicsUnit.Point, 0xba);
            this.Label4.Location = new Point(0x14c, 0x15c);
            this.Label4.Name = "Label4";
            this.Label4.Size = new Size(0x2a, 0x2e);
            this.Label4.TabIndex = 0x13;
            this.Label4.Text = "0";
            this.Button14.Location = new Point(340, 0xe0);
            this.Button14.Name = "Button14";
            this.Button14.Size = new Size(0x58, 0x17);
            this.Button14.TabIndex = 20;
            this.Button14.Text = "Firewall";
            this.Button14.UseVisualStyleBackColor = true;
            this.Button15.Location = new Point(0x1dc, 0xe0);
            this.Button15.Name = "Button15";
            this.Button15.Size = new Size(0x58, 0x17);
            this.Button15.TabIndex = 0x15;
            this.Button15.Text = "Protection";
            this.Button15.UseVisualStyleBackColor = true;
            this.Button16.Location = new Point(0x264, 0xe0);
            this.Button16.Name = "Button16";
            this.Button16.Size = new Size(0x58, 0x17);
            this.Button16.TabIndex = 0x16;
            this.Button16.Text = "Anti-Wirus";
            this.Button16.UseVisualStyleBackColor = true;
            this.TextBox1.Location = new Point(12, 0x1b);
            this.TextBox1.Multiline = true;
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.ScrollBars = ScrollBars.Vertical;
            this.TextBox1.Size = new Size(0xad, 0x79);
            this.TextBox1.TabIndex = 0x17;
            this.Button17.Location = new Point(12, 0x9b);
            this.Button17.Name = "Button17";
            this.Button17.Size = new Size(0xad, 0x17);
            this.Button17.TabIndex = 0x18;
            this.Button17.Text = "BONUS!";
            this.Button17.UseVisualStyleBackColor = true;
            this.Button18.Location = new Point(0xcc, 0x1c);
            this.Button18.Name = "Button18";
            this.Button18.Size = new Size(0x58, 0x17);
            this.Button18.TabIndex = 0x19;
            this.Button18.Text = "Fake Name";
            this.Button18.UseVisualStyleBackColor = true;
            this.Button19.Location = new Point(0xcc, 0x4d);
            this.Button19.Name = "Button19";
            this.Button19.Size = new Size(0x58, 0x17);
            this.Button19.TabIndex = 0x1a;
            this.Button19.Text = "Wirus";
            this.Button19.UseVisualStyleBackColor = true;
            this.Button20.Location = new Point(0xcc, 0x7d);
            this.Button20.Name = "Button20";
            this.Button20.Size = new Size(0x58, 0x17);
            this.Button20.TabIndex = 0x1b;
            this.Button20.Text = "Warranty";
            this.Button20.UseVisualStyleBackColor = true;
            this.Button21.Location = new Point(0xcc, 0xae);
            this.Button21.Name = "Button21";
            this.Button21.Size = new Size(0x58, 0x17);
            this.Button21.TabIndex = 0x1c;
            this.Button21.Text = "Scammer";
            this.Button21.UseVisualStyleBackColor = true;
            this.Button22.Location = new Point(0xcc, 0xe0);
            this.Button22.Name = "Button22";
            this.Button22.Size = new Size(0x58, 0x17);
            this.Button22.TabIndex = 0x1d;
            this.Button22.Text = "Hackers";
            this.Button22.UseVisualStyleBackColor = true;
            this.Button23.Location = new Point(0x1dc, 0x111);
            this.Button23.Name = "Button23";
            this.Button23.Size = new Size(0x58, 0x17);
            this.Button23.TabIndex = 30;
            this.Button23.Text = "Security";
            this.Button23.UseVisualStyleBackColor = true;
            this.Button24.Location = new Point(0x264, 0x111);
            this.Button24.Name = "Button24";
            this.Button24.Size = new Size(0x58, 0x17);
            this.Button24.TabIndex = 0x1f;
            this.Button24.Text = "Lifetime";
            this.Button24.UseVisualStyleBackColor = true;
            this.Button25.Location = new Point(0x1dc, 0x141);
            this.Button25.Name = "Button25";
            this.Button25.Size = new Size(0x58, 0x17);
            this.Button25.TabIndex = 0x20;
            this.Button25.Text = "Scan";
            this.Button25.UseVisualStyleBackColor = true;
            this.Button26.Location = new Point(0x264, 0x141);
            this.Button26.Name = "Button26";
            this.Button26.Size = new Size(0x58, 0x17);
            this.Button26.TabIndex = 0x21;
            this.Button26.Text = "Services";
            this.Button26.UseVisualStyleBackColor = true;
            this.Button27.Location = new Point(0x1dc, 0x172);
            this.Button27.Name = "Button27";
            this.Button27.Size = new Size(0xe0, 0x17);
            this.Button27.TabIndex = 0x22;
            this.Button27.Text = "Your IP Adress is Compromised";
            this.Button27.UseVisualStyleBackColor = true;
            base.AutoScaleDimensions = new SizeF(6f, 13f);
            this.AutoScaleMode = AutoScaleMode.Font;
            base.ClientSize = new Size(0x2cd, 0x196);
            base.Controls.Add(this.Button27);
            base.Controls.Add(this.Button26);
            base.Controls.Add(this.Button25);
            base.Controls.Add(this.Button24);
            base.Controls.Add(this.Button23);
            base.Controls.Add(this.Button22);
            base.Controls.Add(this.Button21);
            base.Controls.Add(this.Button20);
            base.Controls.Add(this.Button19);
            base.Controls.Add(this.Button18);
            base.Controls.Add(this.Button17);
            base.Controls.Add(this.TextBox1);
            base.Controls.Add(this.Button16);
            base.Controls.Add(this.Button15);
            base.Controls.Add(this.Button14);
            base.Controls.Add(this.Label4);
            base.Controls.Add(this.Label3);
            base.Controls.Add(this.Button13);
            base.Controls.Add(this.Button12);
            base.Controls.Add(this.Button11);
            base.Controls.Add(this.Button10);
            base.Controls.Add(this.Button9);
            base.Controls.Add(this.Button8);
            base.Controls.Add(this.Button7);
            base.Controls.Add(this.Button6);
            base.Controls.Add(this.Button5);
            base.Controls.Add(this.Button4);
            base.Controls.Add(this.Button3);
            base.Controls.Add(this.Button2);
            base.Controls.Add(this.Label2);
            base.Controls.Add(this.Label1);
            base.Controls.Add(this.MenuStrip1);
            base.Controls.Add(this.Button1);
            base.Icon = (Icon)manager.GetObject("$this.Icon");
            base.MainMenuStrip = this.MenuStrip1;
            this.Name = "Form1";
            this.Text = "Scammer Scoreboard";
            this.MenuStrip1.ResumeLayout(false);
            this.MenuStrip1.PerformLayout();
            base.ResumeLayout(false);
            base.PerformLayout();
        }

        /// <summary>
        /// Button1 adds one to the "Sir" counter. Its setter removes Button1_Click from the control
        /// being replaced and adds it to the new one. Replacing the button therefore never leaves
        /// the handler on the old control, and assigning the same button twice still leaves a
        /// single subscription.
        /// </summary>
        internal virtual Button Button1
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button1;
            }
            // Synchronized locks this form instance for the whole setter, so two assignments can't
            // interleave their detach and attach steps.
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A newly built delegate still removes the earlier subscription, because delegates
                // compare equal by target and method.
                EventHandler handler = new EventHandler(this.Button1_Click);
                // On the first assignment the field is still null, so there is nothing to detach.
                if (this._Button1 != null)
                {
                    this._Button1.Click -= handler;
                }
                this._Button1 = value;
                // Assigning null just clears the field and leaves the handler attached to no
                // control.
                if (this._Button1 != null)
                {
                    this._Button1.Click += handler;
                }
            }
        }

        /// <summary>
        /// Same detach-and-attach pattern as Button1, but on ItemClicked, which fires for any item
        /// on the strip itself.
        /// </summary>
        internal virtual MenuStrip MenuStrip1
        {
            [DebuggerNonUserCode]
            get
            {
                return this._MenuStrip1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                ToolStripItemClickedEventHandler handler = new ToolStripItemClickedEventHandler(this.MenuStrip1_ItemClicked);
                if (this._MenuStrip1 != null)
                {
                    this._MenuStrip1.ItemClicked -= handler;
                }
                this._MenuStrip1 = value;
                if (this._MenuStrip1 != null)
                {
                    this._MenuStrip1.ItemClicked += handler;
                }
            }
        }

        /// <summary>
        /// Click goes to Label1_Click, which is empty, so clicking the caption does nothing.
        /// </summary>
        internal virtual Label Label1
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Label1;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Label1_Click);
                if (this._Label1 != null)
                {
                    this._Label1.Click -= handler;
                }
                this._Label1 = value;
                if (this._Label1 != null)
                {
                    this._Label1.Click += handler;
                }
            }
        }

        /// <summary>
        /// Label2's Text is the "Sir" count and is the only place that value is stored.
        /// </summary>
        internal virtual Label Label2
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Label2;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Label2_Click);
                if (this._Label2 != null)
                {
                    this._Label2.Click -= handler;
                }
                this._Label2 = value;
                if (this._Label2 != null)
                {
                    this._Label2.Click += handler;
                }
            }
        }

        /// <summary>
        /// Same pattern as Button1, bound to Button2_Click. Button3 through Button27 below repeat
        /// it, each bound to its own handler, and each of those handlers adds 10 to the score.
        /// </summary>
        internal virtual Button Button2
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button2;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button2_Click);
                if (this._Button2 != null)
                {
                    this._Button2.Click -= handler;
                }
                this._Button2 = value;
                if (this._Button2 != null)
                {
                    this._Button2.Click += handler;
                }
            }
        }

        internal virtual Button Button3
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button3;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button3_Click);
                if (this._Button3 != null)
                {
                    this._Button3.Click -= handler;
                }
                this._Button3 = value;
                if (this._Button3 != null)
                {
                    this._Button3.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to Button4_Click, a 10-point score button like the rest of its column.
        /// </summary>
        internal virtual Button Button4
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button4;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button4_Click);
                if (this._Button4 != null)
                {
                    this._Button4.Click -= handler;
                }
                this._Button4 = value;
                if (this._Button4 != null)
                {
                    this._Button4.Click += handler;
                }
            }
        }

        internal virtual Button Button5
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button5;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button5_Click);
                if (this._Button5 != null)
                {
                    this._Button5.Click -= handler;
                }
                this._Button5 = value;
                if (this._Button5 != null)
                {
                    this._Button5.Click += handler;
                }
            }
        }

        internal virtual Button Button6
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button6;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button6_Click);
                if (this._Button6 != null)
                {
                    this._Button6.Click -= handler;
                }
                this._Button6 = value;
                if (this._Button6 != null)
                {
                    this._Button6.Click += handler;
                }
            }
        }

        internal virtual Button Button7
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button7;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button7_Click);
                if (this._Button7 != null)
                {
                    this._Button7.Click -= handler;
                }
                this._Button7 = value;
                if (this._Button7 != null)
                {
                    this._Button7.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to Button8_Click, a 10-point score button.
        /// </summary>
        internal virtual Button Button8
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button8;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button8_Click);
                if (this._Button8 != null)
                {
                    this._Button8.Click -= handler;
                }
                this._Button8 = value;
                if (this._Button8 != null)
                {
                    this._Button8.Click += handler;
                }
            }
        }

        internal virtual Button Button9
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button9;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button9_Click);
                if (this._Button9 != null)
                {
                    this._Button9.Click -= handler;
                }
                this._Button9 = value;
                if (this._Button9 != null)
                {
                    this._Button9.Click += handler;
                }
            }
        }

        internal virtual Button Button10
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button10;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button10_Click);
                if (this._Button10 != null)
                {
                    this._Button10.Click -= handler;
                }
                this._Button10 = value;
                if (this._Button10 != null)
                {
                    this._Button10.Click += handler;
                }
            }
        }

        internal virtual Button Button11
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button11;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button11_Click);
                if (this._Button11 != null)
                {
                    this._Button11.Click -= handler;
                }
                this._Button11 = value;
                if (this._Button11 != null)
                {
                    this._Button11.Click += handler;
                }
            }
        }

        internal virtual Button Button12
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button12;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button12_Click);
                if (this._Button12 != null)
                {
                    this._Button12.Click -= handler;
                }
                this._Button12 = value;
                if (this._Button12 != null)
                {
                    this._Button12.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to Button13_Click, which scores 10 like the other buttons.
        /// </summary>
        internal virtual Button Button13
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button13;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button13_Click);
                if (this._Button13 != null)
                {
                    this._Button13.Click -= handler;
                }
                this._Button13 = value;
                if (this._Button13 != null)
                {
                    this._Button13.Click += handler;
                }
            }
        }

        /// <summary>
        /// The setter only stores the field, because this caption takes no events.
        /// </summary>
        internal virtual Label Label3
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Label3;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label3 = value;
            }
        }

        /// <summary>
        /// Label4's Text is the score, and all 26 ten-point handlers read it and rewrite it.
        /// </summary>
        internal virtual Label Label4
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Label4;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Label4_Click);
                if (this._Label4 != null)
                {
                    this._Label4.Click -= handler;
                }
                this._Label4 = value;
                if (this._Label4 != null)
                {
                    this._Label4.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to Button14_Click, worth 10 points.
        /// </summary>
        internal virtual Button Button14
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button14;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button14_Click);
                if (this._Button14 != null)
                {
                    this._Button14.Click -= handler;
                }
                this._Button14 = value;
                if (this._Button14 != null)
                {
                    this._Button14.Click += handler;
                }
            }
        }

        internal virtual Button Button15
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button15;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button15_Click);
                if (this._Button15 != null)
                {
                    this._Button15.Click -= handler;
                }
                this._Button15 = value;
                if (this._Button15 != null)
                {
                    this._Button15.Click += handler;
                }
            }
        }

        internal virtual Button Button16
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button16;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button16_Click);
                if (this._Button16 != null)
                {
                    this._Button16.Click -= handler;
                }
                this._Button16 = value;
                if (this._Button16 != null)
                {
                    this._Button16.Click += handler;
                }
            }
        }

        /// <summary>
        /// The setter only stores the field. No event is wired to the text box.
        /// </summary>
        internal virtual TextBox TextBox1
        {
            [DebuggerNonUserCode]
            get
            {
                return this._TextBox1;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._TextBox1 = value;
            }
        }

        /// <summary>
        /// Bound to Button17_Click. Despite its "BONUS!" text, that handler adds the same 10 as
        /// every other score button.
        /// </summary>
        internal virtual Button Button17
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button17;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button17_Click);
                if (this._Button17 != null)
                {
                    this._Button17.Click -= handler;
                }
                this._Button17 = value;
                if (this._Button17 != null)
                {
                    this._Button17.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to Button18_Click, worth 10 points.
        /// </summary>
        internal virtual Button Button18
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button18;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button18_Click);
                if (this._Button18 != null)
                {
                    this._Button18.Click -= handler;
                }
                this._Button18 = value;
                if (this._Button18 != null)
                {
                    this._Button18.Click += handler;
                }
            }
        }

        internal virtual Button Button19
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button19;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button19_Click);
                if (this._Button19 != null)
                {
                    this._Button19.Click -= handler;
                }
                this._Button19 = value;
                if (this._Button19 != null)
                {
                    this._Button19.Click += handler;
                }
            }
        }

        internal virtual Button Button20
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button20;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button20_Click);
                if (this._Button20 != null)
                {
                    this._Button20.Click -= handler;
                }
                this._Button20 = value;
                if (this._Button20 != null)
                {
                    this._Button20.Click += handler;
                }
            }
        }

        internal virtual Button Button21
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button21;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button21_Click);
                if (this._Button21 != null)
                {
                    this._Button21.Click -= handler;
                }
                this._Button21 = value;
                if (this._Button21 != null)
                {
                    this._Button21.Click += handler;
                }
            }
        }

        internal virtual Button Button22
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button22;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button22_Click);
                if (this._Button22 != null)
                {
                    this._Button22.Click -= handler;
                }
                this._Button22 = value;
                if (this._Button22 != null)
                {
                    this._Button22.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to Button23_Click, worth 10 points.
        /// </summary>
        internal virtual Button Button23
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button23;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button23_Click);
                if (this._Button23 != null)
                {
                    this._Button23.Click -= handler;
                }
                this._Button23 = value;
                if (this._Button23 != null)
                {
                    this._Button23.Click += handler;
                }
            }
        }

        internal virtual Button Button24
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button24;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button24_Click);
                if (this._Button24 != null)
                {
                    this._Button24.Click -= handler;
                }
                this._Button24 = value;
                if (this._Button24 != null)
                {
                    this._Button24.Click += handler;
                }
            }
        }

        internal virtual Button Button25
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button25;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button25_Click);
                if (this._Button25 != null)
                {
                    this._Button25.Click -= handler;
                }
                this._Button25 = value;
                if (this._Button25 != null)
                {
                    this._Button25.Click += handler;
                }
            }
        }

        internal virtual Button Button26
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button26;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button26_Click);
                if (this._Button26 != null)
                {
                    this._Button26.Click -= handler;
                }
                this._Button26 = value;
                if (this._Button26 != null)
                {
                    this._Button26.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to Button27_Click. This is the one wide (224-pixel) button, and it scores the
        /// usual 10.
        /// </summary>
        internal virtual Button Button27
        {
            [DebuggerNonUserCode]
            get
            {
                return this._Button27;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.Button27_Click);
                if (this._Button27 != null)
                {
                    this._Button27.Click -= handler;
                }
                this._Button27 = value;
                if (this._Button27 != null)
                {
                    this._Button27.Click += handler;
                }
            }
        }

        /// <summary>
        /// Click goes to an empty handler. The drop-down opens on its own, and its items carry
        /// their own handlers.
        /// </summary>
        internal virtual ToolStripMenuItem HelpToolStripMenuItem
        {
            [DebuggerNonUserCode]
            get
            {
                return this._HelpToolStripMenuItem;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.HelpToolStripMenuItem_Click);
                if (this._HelpToolStripMenuItem != null)
                {
                    this._HelpToolStripMenuItem.Click -= handler;
                }
                this._HelpToolStripMenuItem = value;
                if (this._HelpToolStripMenuItem != null)
                {
                    this._HelpToolStripMenuItem.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to ScammerinfoToolStripMenuItem_Click, which shows Form2.
        /// </summary>
        internal virtual ToolStripMenuItem ScammerinfoToolStripMenuItem
        {
            [DebuggerNonUserCode]
            get
            {
                return this._ScammerinfoToolStripMenuItem;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.ScammerinfoToolStripMenuItem_Click);
                if (this._ScammerinfoToolStripMenuItem != null)
                {
                    this._ScammerinfoToolStripMenuItem.Click -= handler;
                }
                this._ScammerinfoToolStripMenuItem = value;
                if (this._ScammerinfoToolStripMenuItem != null)
                {
                    this._ScammerinfoToolStripMenuItem.Click += handler;
                }
            }
        }

        /// <summary>
        /// Bound to AboutToolStripMenuItem_Click, which shows the About form.
        /// </summary>
        internal virtual ToolStripMenuItem AboutToolStripMenuItem
        {
            [DebuggerNonUserCode]
            get
            {
                return this._AboutToolStripMenuItem;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.AboutToolStripMenuItem_Click);
                if (this._AboutToolStripMenuItem != null)
                {
                    this._AboutToolStripMenuItem.Click -= handler;
                }
                this._AboutToolStripMenuItem = value;
                if (this._AboutToolStripMenuItem != null)
                {
                    this._AboutToolStripMenuItem.Click += handler;
                }
            }
        }

        /// <summary>
        /// The setter only stores the field, because a separator raises no handled event.
        /// </summary>
        internal virtual ToolStripSeparator ToolStripSeparator1
        {
            [DebuggerNonUserCode]
            get
            {
                return this._ToolStripSeparator1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._ToolStripSeparator1 = value;
            }
        }

        /// <summary>
        /// Adds one to the "Sir" count. Conversion.Val reads the leading number of the label text,
        /// so "0" becomes 0.0, plus 1.0 gives 1.0, and Conversions.ToString writes "1", with no
        /// decimal point for a whole value. Text with no leading digits reads as 0, so the count
        /// would restart at 1.
        /// </summary>
        private void Button1_Click(object sender, EventArgs e)
        {
            this.Label2.Text = Conversions.ToString(Conversion.Val(this.Label2.Text) + 1.0);
        }

        private void ToolStripStatusLabel1_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Attached by the Label1 setter. It is empty, so clicking the caption has no effect.
        /// </summary>
        private void Label1_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Attached by the Label2 setter. It is empty, so clicking the count does not change it.
        /// </summary>
        private void Label2_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Empty, so both counters start from the "0" set in InitializeComponent.
        /// </summary>
        private void Form1_Load(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Adds 10 to the score. For example, "30" is read by Val as 30.0, plus 10.0 gives 40.0,
        /// and "40" is written back. Every handler for Button2 through Button27 has this same body,
        /// so all of them weigh the same.
        /// </summary>
        private void Button6_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        /// <summary>
        /// Attached by the Label4 setter. It is empty, so clicking the score does not change it.
        /// </summary>
        private void Label4_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Adds 10 to the score, like Button6_Click.
        /// </summary>
        private void Button22_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button18_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        /// <summary>
        /// Adds 10 to the score. Because the label is both the store and the display, any outside
        /// change to Label4.Text becomes the base for the next addition.
        /// </summary>
        private void Button2_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button10_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button19_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        /// <summary>
        /// Adds 10 to the score.
        /// </summary>
        private void Button3_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button7_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button11_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button20_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        /// <summary>
        /// Adds 10 to the score.
        /// </summary>
        private void Button4_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button8_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button12_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button21_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button5_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button9_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        /// <summary>
        /// Adds 10 to the score, like every other button in the grid.
        /// </summary>
        private void Button13_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button14_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button15_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button16_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        /// <summary>
        /// Adds 10 to the score.
        /// </summary>
        private void Button23_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button24_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button25_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void Button26_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        /// <summary>
        /// Adds 10 to the score from the wide bottom button.
        /// </summary>
        private void Button27_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        /// <summary>
        /// Adds 10 to the score, the same step as the other buttons, with no extra bonus.
        /// </summary>
        private void Button17_Click(object sender, EventArgs e)
        {
            this.Label4.Text = Conversions.ToString(Conversion.Val(this.Label4.Text) + 10.0);
        }

        private void WindowsToolStripMenuItem_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// My.MyProject.Forms.Form2 gives the project's default Form2 instance. Show is non-modal,
        /// so the scoreboard stays usable while it is open.
        /// </summary>
        private void ScammerinfoToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.Form2.Show();
        }

        /// <summary>
        /// Attached to the Help item itself. It is empty, because opening the drop-down needs no
        /// code.
        /// </summary>
        private void HelpToolStripMenuItem_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Raised for items clicked directly on the strip. It is empty, so the Help item relies on
        /// its own Click handler.
        /// </summary>
        private void MenuStrip1_ItemClicked(object sender, ToolStripItemClickedEventArgs e)
        {
        }

        /// <summary>
        /// Shows the default About instance non-modally, in the same way as the scammer-numbers
        /// item.
        /// </summary>
        private void AboutToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.About.Show();
        }
    }
}
