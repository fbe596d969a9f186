using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace WindowsApplication1
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : Form
    {
        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components is not null)
            {
                components.Dispose();
            }

            base.Dispose(disposing);
        }

        // Required by the Windows Form Designer
        private IContainer components;

        [AccessedThroughProperty("Label1")]
        private Label _Label1;
        [AccessedThroughProperty("Label2")]
        private Label _Label2;
        [AccessedThroughProperty("Label3")]
        private Label _Label3;
        [AccessedThroughProperty("Txtnum1")]
        private TextBox _Txtnum1;
        [AccessedThroughProperty("Txtnum2")]
        private TextBox _Txtnum2;
        [AccessedThroughProperty("Txtresult")]
        private TextBox _Txtresult;
        [AccessedThroughProperty("Butsum")]
        private Button _Butsum;
        [AccessedThroughProperty("Butpro")]
        private Button _Butpro;
        [AccessedThroughProperty("Butdev")]
        private Button _Butdev;
        [AccessedThroughProperty("Butnew")]
        private Button _Butnew;
        [AccessedThroughProperty("Butend")]
        private Button _Butend;
        [AccessedThroughProperty("Butmines")]
        private Button _Butmines;

        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Label1 = new Label();
            Label2 = new Label();
            Label3 = new Label();
            Txtnum1 = new TextBox();
            Txtnum2 = new TextBox();
            Txtresult = new TextBox();
            Butsum = new Button();
            Butpro = new Button();
            Butdev = new Button();
            Butnew = new Button();
            Butend = new Button();
            Butmines = new Button();
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new Font("Arial", 12f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Label1.Location = new Point(241, 21);
            Label1.Name = "Label1";
            Label1.Size = new Size(63, 19);
            Label1.TabIndex = 0;
            Label1.Text = "العدد الأول";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new Font("Arial", 12f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Label2.Location = new Point(241, 59);
            Label2.Name = "Label2";
            Label2.Size = new Size(66, 19);
            Label2.TabIndex = 1;
            Label2.Text = "العدد الثاني";
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Font = new Font("Arial", 12f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Label3.Location = new Point(264, 108);
            Label3.Name = "Label3";
            Label3.Size = new Size(38, 19);
            Label3.TabIndex = 2;
            Label3.Text = "الناتج";
            // 
            // Txtnum1
            // 
            Txtnum1.Font = new Font("Arial", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Txtnum1.Location = new Point(51, 20);
            Txtnum1.Name = "Txtnum1";
            Txtnum1.Size = new Size(178, 22);
            Txtnum1.TabIndex = 3;
            Txtnum1.TextAlign = HorizontalAlignment.Center;
            // 
            // Txtnum2
            // 
            Txtnum2.Font = new Font("Arial", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Txtnum2.Location = new Point(51, 58);
            Txtnum2.Name = "Txtnum2";
            Txtnum2.Size = new Size(178, 22);
            Txtnum2.TabIndex = 4;
            Txtnum2.TextAlign = HorizontalAlignment.Center;
            // 
            // Txtresult
            // 
            Txtresult.Font = new Font("Arial", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Txtresult.Location = new Point(51, 107);
            Txtresult.Name = "Txtresult";
            Txtresult.Size = new Size(178, 22);
            Txtresult.TabIndex = 5;
            Txtresult.TextAlign = HorizontalAlignment.Center;
            // 
            // Butsum
            // 
            Butsum.Font = new Font("Tahoma", 10f);
            Butsum.Location = new Point(224, 154);
            Butsum.Name = "Butsum";
            Butsum.Size = new Size(56, 29);
            Butsum.TabIndex = 6;
            Butsum.Text = "جمع";
            Butsum.UseVisualStyleBackColor = true;
            // 
            // Butpro
            // 
            Butpro.Font = new Font("Tahoma", 10f);
            Butpro.Location = new Point(162, 154);
            Butpro.Name = "Butpro";
            Butpro.Size = new Size(56, 29);
            Butpro.TabIndex = 7;
            Butpro.Text = "ضرب";
            Butpro.UseVisualStyleBackColor = true;
            // 
            // Butdev
            // 
            Butdev.Font = new Font("Tahoma", 10f);
            Butdev.Location = new Point(100, 154);
            Butdev.Name = "Butdev";
            Butdev.Size = new Size(56, 29);
            Butdev.TabIndex = 8;
            Butdev.Text = "قسمة";
            Butdev.UseVisualStyleBackColor = true;
            // 
            // Butnew
            // 
            Butnew.Font = new Font("Tahoma", 10f);
            Butnew.Location = new Point(162, 189);
            Butnew.Name = "Butnew";
            Butnew.Size = new Size(56, 29);
            Butnew.TabIndex = 9;
            Butnew.Text = "جديد";
            Butnew.UseVisualStyleBackColor = true;
            // 
            // Butend
            // 
            Butend.Font = new Font("Tahoma", 10f);
            Butend.Location = new Point(100, 189);
            Butend.Name = "Butend";
            Butend.Size = new Size(56, 29);
            Butend.TabIndex = 10;
            Butend.Text = "خروج";
            Butend.UseVisualStyleBackColor = true;
            // 
            // Butmines
            // 
            Butmines.Font = new Font("Tahoma", 10f);
            Butmines.Location = new Point(38, 154);
            Butmines.Name = "Butmines";
            Butmines.Size = new Size(56, 29);
            Butmines.TabIndex = 11;
            Butmines.Text = "طرح";
            Butmines.UseVisualStyleBackColor = true;
            // 
            // Form1
            // 
            AutoScaleDimensions = new SizeF(6f, 13f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(322, 229);
            Controls.Add(Butmines);
            Controls.Add(Butend);
            Controls.Add(Butnew);
            Controls.Add(Butdev);
            Controls.Add(Butpro);
            Controls.Add(Butsum);
            Controls.Add(Txtresult);
            Controls.Add(Txtnum2);
            Controls.Add(Txtnum1);
            Controls.Add(Label3);
            Controls.Add(Label2);
            Controls.Add(Label1);
            Name = "Form1";
            Text = "ألة حاسبة";
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual Label Label1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Label1 = value;
            }
        }

        internal virtual Label Label2
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Label2 = value;
            }
        }

        internal virtual Label Label3
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Label3 = value;
            }
        }

        internal virtual TextBox Txtnum1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Txtnum1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Txtnum1 = value;
            }
        }

        internal virtual TextBox Txtnum2
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Txtnum2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Txtnum2 = value;
            }
        }

        internal virtual TextBox Txtresult
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Txtresult;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Txtresult = value;
            }
        }

        internal virtual Button Butsum
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Butsum;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Butsum != null)
                {
                    _Butsum.Click -= Butsum_Click;
                }

                _Butsum = value;
                if (_Butsum != null)
                {
                    _Butsum.Click += Butsum_Click;
                }
            }
        }

        internal virtual Button Butpro
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Butpro;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Butpro != null)
                {
                    _Butpro.Click -= Butpro_Click;
                }

                _Butpro = value;
                if (_Butpro != null)
                {
                    _Butpro.Click += Butpro_Click;
                }
            }
        }

        internal virtual Button Butdev
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Butdev;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Butdev != null)
                {
                    _Butdev.Click -= Butdev_Click;
                }

                _Butdev = value;
                if (_Butdev != null)
                {
                    _Butdev.Click += Butdev_Click;
                }
            }
        }

        internal virtual Button Butnew
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Butnew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Butnew != null)
                {
                    _Butnew.Click -= Butnew_Click;
                }

                _Butnew = value;
                if (_Butnew != null)
                {
                    _Butnew.Click += Butnew_Click;
                }
            }
        }

        internal virtual Button Butend
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Butend;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Butend != null)
                {
                    _Butend.Click -= Butend_Click;
                }

                _Butend = value;
                if (_Butend != null)
                {
                    _Butend.Click += Butend_Click;
                }
            }
        }

        internal virtual Button Butmines
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Butmines;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_Butmines != null)
                {
                    _Butmines.Click -= Butmines_Click;
                }

                _Butmines = value;
                if (_Butmines != null)
                {
                    _Butmines.Click += Butmines_Click;
                }
            }
        }
    }
}
