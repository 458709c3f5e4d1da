/*
 * Draws a round dial sized to the shorter side of the control, with eleven ticks over a 270 degree
 * scale, a dark red needle and hub, and the control's Text as a caption below the centre. The
 * needle is drawn at a fixed angle at the start of the scale, so nothing else in this class moves
 * it. All drawing happens in OnPaint. Resizing and changing Text both lead to a full repaint.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Prinelix.NeedleGauge
{
    /// <summary>
    /// A round dial with a needle, captioned with the control's Text.
    /// </summary>
    public class NeedleGauge : System.Windows.Forms.UserControl
    {
        /// <summary>
        /// Double buffering with AllPaintingInWmPaint and UserPaint lets OnPaint draw the whole
        /// face without flicker, and ResizeRedraw repaints the dial on every resize so it stays
        /// centred.
        /// </summary>
        public NeedleGauge()
        {
            this.Size = new Size(150, 150);
            this.SetStyle(ControlStyles.DoubleBuffer, true);
            this.SetStyle(ControlStyles.AllPaintingInWmPaint, true);
            this.SetStyle(ControlStyles.UserPaint, true);
            this.SetStyle(ControlStyles.ResizeRedraw, true);
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            // The caption is drawn only in OnPaint, so a new Text shows once the control is
            // invalidated.
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            g.SmoothingMode = SmoothingMode.AntiAlias;
            // Leaves a 2 px margin on each side; a 150 x 100 control gets a 96 px dial, and a
            // control 4 px or smaller in either direction draws nothing.
            int diameter = Math.Min(this.Width, this.Height) - 4;
            if (diameter <= 0)
                return;
            // Centres the dial along the longer side; for 150 x 100 the dial starts at x 27, y 2.
            Rectangle dial = new Rectangle((this.Width - diameter) / 2, (this.Height - diameter) / 2, diameter, diameter);
            PointF centre = new PointF(dial.X + diameter / 2f, dial.Y + diameter / 2f);
            float radius = diameter / 2f;

            g.FillEllipse(Brushes.White, dial);
            g.DrawEllipse(Pens.Black, dial);

            // Ticks every 27 degrees over the 270 degree scale, which opens at the bottom.
            for (int i = 0; i <= 10; i++)
            {
                // With y pointing down, 135 degrees is lower left and i = 10 gives 405, the same
                // as 45 degrees, lower right, which leaves the 90 degree gap at the bottom.
                double angle = (135 + i * 27) * Math.PI / 180;
                float cos = (float)Math.Cos(angle), sin = (float)Math.Sin(angle);
                g.DrawLine(Pens.Black, centre.X + cos * radius * 0.8f, centre.Y + sin * radius * 0.8f, centre.X + cos * radius * 0.95f, centre.Y + sin * radius * 0.95f);
            }

            // The needle rests at the start of the scale.
            double rest = 135 * Math.PI / 180;
            using (Pen needle = new Pen(Color.DarkRed, 2))
            {
                g.DrawLine(needle, centre, new PointF(centre.X + (float)Math.Cos(rest) * radius * 0.75f, centre.Y + (float)Math.Sin(rest) * radius * 0.75f));
            }
            g.FillEllipse(Brushes.DarkRed, centre.X - 3, centre.Y - 3, 6, 6);

            StringFormat format = new StringFormat();
            format.Alignment = StringAlignment.Center;
            // The caption box starts 0.35 radius below the centre, is 0.5 radius tall and is as
            // wide as the dial.
            g.DrawString(this.Text, this.Font, Brushes.Black, new RectangleF(dial.X, centre.Y + radius * 0.35f, diameter, radius * 0.5f), format);
            format.Dispose();
        }
    }
}
