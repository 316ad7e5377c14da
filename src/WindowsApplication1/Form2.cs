/*
 * A small window that shows a one-line label telling where to get scammer numbers. The constructor
 * builds it through InitializeComponent, Label1 wraps the _Label1 field, and Dispose frees the
 * components container before the base form.
 */
using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace WindowsApplication1
{
    [DesignerGenerated]
    public class Form2 : Form
    {
        private IContainer components;
        [AccessedThroughProperty("Label1")]
        private Label _Label1;
        [DebuggerNonUserCode]
        public Form2()
        {
            this.InitializeComponent();
        }

        /// <summary>
        /// Because components is never assigned here, the null check skips it; finally still lets
        /// the base form release its handle.
        /// </summary>
        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && (this.components != null))
                {
                    this.components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        /// <summary>
        /// The 260 by 40 client area fits the single auto-sized label at (12, 12).
        /// </summary>
        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            this.Label1 = new Label();
            base.SuspendLayout();
            this.Label1.AutoSize = true;
            this.Label1.Location = new Point(12, 12);
            this.Label1.Name = "Label1";
            this.Label1.TabIndex = 0;
            this.Label1.Text = "Get scammer numbers at www.scammer.info";
            base.AutoScaleDimensions = new SizeF(6f, 13f);
            this.AutoScaleMode = AutoScaleMode.Font;
            base.ClientSize = new Size(260, 40);
            base.Controls.Add(this.Label1);
            this.Name = "Form2";
            this.Text = "Get scammer numbers";
            base.ResumeLayout(false);
            base.PerformLayout();
        }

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
                this._Label1 = value;
            }
        }
    }
}
