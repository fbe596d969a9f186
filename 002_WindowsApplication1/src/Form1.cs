/*
 * Works as a two-number calculator: each arithmetic button parses both input boxes with
 * Conversion.Val, applies one operator to the two doubles and writes the result, via
 * Conversions.ToString, into the result box. New clears all three boxes, and Exit ends the program
 * through the Visual Basic runtime.
 */
using System;
using System.Diagnostics;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace WindowsApplication1
{
    public partial class Form1 : Form
    {
        [DebuggerNonUserCode()]
        public Form1()
        {
            InitializeComponent();
        }

        private void Butsum_Click(object sender, EventArgs e)
        {
            // Val reads only the leading numeric part of the text, so "12abc" counts as 12 and an
            // empty box as 0; for 12 and 3 the result box shows 15.
            Txtresult.Text = Conversions.ToString(Conversion.Val(Txtnum1.Text) + Conversion.Val(Txtnum2.Text));
        }

        private void Butpro_Click(object sender, EventArgs e)
        {
            Txtresult.Text = Conversions.ToString(Conversion.Val(Txtnum1.Text) * Conversion.Val(Txtnum2.Text));
        }

        private void Butdev_Click(object sender, EventArgs e)
        {
            Txtresult.Text = Conversions.ToString(Conversion.Val(Txtnum1.Text) / Conversion.Val(Txtnum2.Text));
        }

        private void Butmines_Click(object sender, EventArgs e)
        {
            Txtresult.Text = Conversions.ToString(Conversion.Val(Txtnum1.Text) - Conversion.Val(Txtnum2.Text));
        }

        private void Butnew_Click(object sender, EventArgs e)
        {
            Txtresult.Text = "";
            Txtnum1.Text = "";
            Txtnum2.Text = "";
        }

        private void Butend_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }
    }
}
