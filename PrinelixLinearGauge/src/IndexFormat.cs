/*
 * Holds the drawing settings for an index: interval, thickness, colour, length fraction,
 * alignment, z-order and visibility. The only constructor sets the first four from its arguments
 * as given and raises no event. After that, every property setter stores its value and raises the
 * internal IndexFormatChanged event with this object as sender. LengthPct and Thickness clamp
 * negative input to zero, while the other setters accept any value.
 */
using System;
using System.Drawing;
using System.ComponentModel;

namespace Prinelix.LinearGauge
{
    [TypeConverterAttribute(typeof(IndexFormatConverter))]
    public class IndexFormat
    {

        /// <summary>
        /// A fraction in which 1 means full length. The constructor takes it directly as a
        /// fraction, but the LengthPct property converts to and from whole percentages.
        /// </summary>
        internal float m_LengthPct = 1;
        private IndexAlignments m_Alignment = IndexAlignments.Center;
        private float m_Interval = 10;
        private bool m_Visible = true;
        private Color m_Color = Color.Black;
        private float m_Thickness = 1;
        /// <summary>
        /// Has no initializer, so it holds the zero value of ZOrders until the setter is used.
        /// </summary>
        private ZOrders m_ZOrder;

        internal event EventHandler IndexFormatChanged;

        /// <summary>
        /// LengthPct is a fraction here, e.g. 1 for full length, not the percentage that the
        /// LengthPct property takes. None of the arguments are range-checked.
        /// </summary>
        public IndexFormat(float Interval, float Thickness, Color Color, float LengthPct)
        {
            this.m_Interval = Interval;
            this.m_Thickness = Thickness;
            this.m_Color = Color;
            this.m_LengthPct = LengthPct;
        }

        /// <summary>
        /// DefaultValue 100 matches the field initializer of 1, but the constructor always
        /// overwrites that field with its own argument.
        /// </summary>
        [DescriptionAttribute("############")]
        [CategoryAttribute("#######")]
        [DefaultValueAttribute(100)]
        public int LengthPct
        {
            get
            {
                // Truncates toward zero when scaling back, so a stored 0.5 reads as 50.
                return (int)(m_LengthPct * 100f);
            }
            set
            {
                // Negative input becomes 0. There is no upper cap, unlike BarFormat.ThicknessPct,
                // so 150 stores 1.5.
                if (value >= 0) { m_LengthPct = value / 100f; }
                else { m_LengthPct = 0; }
                if (IndexFormatChanged != null) { IndexFormatChanged (this, new EventArgs ()); }
            }
        }

        public Color Color
        {
            get
            {
                return m_Color;
            }
            set
            {
                m_Color = value;
                if (IndexFormatChanged != null) { IndexFormatChanged (this, new EventArgs ()); }
            }
        }

        public bool Visible
        {
            get
            {
                return m_Visible;
            }
            set
            {
                m_Visible = value;
                if (IndexFormatChanged != null) { IndexFormatChanged (this, new EventArgs ()); }
            }
        }



        public IndexAlignments Alignment
        {
            get
            {
                return m_Alignment;
            }
            set
            {
                m_Alignment = value;
                if (IndexFormatChanged != null) { IndexFormatChanged (this, new EventArgs ()); }
            }
        }

        public ZOrders ZOrder
        {
            get
            {
                return m_ZOrder;
            }
            set
            {
                m_ZOrder = value;
                if (IndexFormatChanged != null) { IndexFormatChanged (this, new EventArgs ()); }
            }
        }

        public float Interval
        {
            get
            {
                return m_Interval;
            }
            set
            {
                // Stored as given, with no range check; only LengthPct and Thickness clamp their
                // input.
                m_Interval = value;
                if (IndexFormatChanged != null) { IndexFormatChanged (this, new EventArgs ()); }
            }
        }

        public float Thickness
        {
            get
            {
                return m_Thickness;
            }
            set
            {
                // A negative thickness is clamped to 0, e.g. -2 stores 0, and 0 itself is kept.
                if (value >= 0) { m_Thickness = value; }
                else { m_Thickness = 0; }
                if (IndexFormatChanged != null) { IndexFormatChanged (this, new EventArgs ()); }
            }
        }
    }
}
