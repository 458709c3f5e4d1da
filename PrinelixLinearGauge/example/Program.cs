using System;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using Prinelix.LinearGauge;

namespace LinearGaugeExample
{
    /// <summary>
    /// One window with a bar gauge and a needle gauge, both showing the value given on the command
    /// line (50 when none is given).
    /// </summary>
    public static class Program
    {
        [STAThread]
        public static void Main(string[] args)
        {
            float value = args.Length > 0 ? float.Parse(args[0], CultureInfo.InvariantCulture) : 50;

            LinearGauge bar = new LinearGauge();
            bar.HeaderText = "Bar";
            bar.FooterText = "Value " + value.ToString(CultureInfo.InvariantCulture);
            bar.Location = new Point(10, 10);
            bar.Value = value;

            LinearGauge needle = new LinearGauge();
            needle.Type = Types.Needle;
            needle.HeaderText = "Needle";
            needle.FooterText = bar.FooterText;
            needle.Location = new Point(10, 100);
            needle.Value = value;

            Form form = new Form();
            form.Text = "Prinelix LinearGauge example";
            form.ClientSize = new Size(420, 190);
            form.Controls.Add(bar);
            form.Controls.Add(needle);
            Application.Run(form);
        }
    }
}
