/*
 * Holds the settings for drawing a needle: colour, highlight colour, width, opacity, length,
 * alignment and shape. Each property setter stores its value, clamping width, opacity and length
 * to fixed ranges. It then raises the internal NeedleFormatChanged event, so code in the same
 * assembly that subscribes can react to any edit. The length is kept as a fraction but read and
 * written through an integer percent property.
 */
using System;
using System.Drawing;
using System.ComponentModel;

namespace Prinelix.LinearGauge
{
    /// <summary>
    /// Needle settings; every setter raises NeedleFormatChanged, including when the new value is
    /// clamped or unchanged.
    /// </summary>
    [TypeConverterAttribute(typeof(NeedleFormatConverter))]
    public class NeedleFormat
    {

        private Color m_Color = Color.DarkBlue;

        private Color m_HighlightColor = Color.White;

        private int m_Width = 8;

        private int m_Opacity = 192;

        /// <summary>
        /// Fraction of full length, not a percent; being internal, assembly code can set it
        /// directly, skipping the LengthPct clamping and the change event.
        /// </summary>
        internal float m_LengthPct = 0.8f;

        private NeedleAlignments m_Alignment = NeedleAlignments.Center;

        private NeedleShapes m_NeedleShape = NeedleShapes.Pointed;

        /// <summary>
        /// Internal, so only code in this assembly can subscribe; it is null with no subscribers,
        /// which is why each setter checks it before raising.
        /// </summary>
        internal event EventHandler NeedleFormatChanged;

        /// <summary>
        /// Empty on purpose in effect: all defaults come from the field initializers (dark blue,
        /// white highlight, width 8, opacity 192, length 0.8).
        /// </summary>
        public NeedleFormat()
        {


        }

        public NeedleAlignments Alignment
        {
            get
            {
                return m_Alignment;
            }
            set
            {
                // Stored without any check of the enum value before the event fires.
                m_Alignment = value;
                if (NeedleFormatChanged != null) { NeedleFormatChanged (this, new EventArgs ()); }
            }
        }

        public NeedleShapes Shape
        {
            get
            {
                return m_NeedleShape;
            }
            set
            {
                m_NeedleShape = value;
                if (NeedleFormatChanged != null) { NeedleFormatChanged (this, new EventArgs ()); }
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
                if (NeedleFormatChanged != null) { NeedleFormatChanged (this, new EventArgs ()); }
            }
        }

        public Color HighlightColor
        {
            get
            {
                return m_HighlightColor;
            }
            set
            {
                m_HighlightColor = value;
                if (NeedleFormatChanged != null) { NeedleFormatChanged (this, new EventArgs ()); }
            }
        }

        /// <summary>
        /// Clamped to the 0..255 alpha range: -1 stores 0, 400 stores 255.
        /// </summary>
        public int Opacity
        {
            get
            {
                return m_Opacity;
            }
            set
            {
                // The three branches cover every int, so exactly one assignment runs before the
                // event.
                if (value >= 0 && value <= 255)
                {
                    m_Opacity = value;
                }
                else if (value < 0)
                {
                    m_Opacity = 0;
                }
                else if (value > 255)
                {
                    m_Opacity = 255;
                }
                // Raised after the field is written, so a handler reading Opacity sees the clamped
                // value, not the one passed in.
                if (NeedleFormatChanged != null) { NeedleFormatChanged (this, new EventArgs ()); }
            }
        }

        /// <summary>
        /// Width never drops below 1 pixel, so 0 or a negative value stores 1.
        /// </summary>
        public int Width
        {
            get
            {
                return m_Width;
            }
            set
            {
                if (value >= 1) { m_Width = value; }
                else { m_Width = 1; }
                if (NeedleFormatChanged != null) { NeedleFormatChanged (this, new EventArgs ()); }
            }
        }

        /// <summary>
        /// The stored default is 0.8f, so the property reads 80, the value the attribute declares.
        /// </summary>
        [DefaultValueAttribute(80)]
        [DescriptionAttribute("############")]
        [CategoryAttribute("#######")]
        public int LengthPct
        {

            get
            {
                // The cast truncates toward zero, so any part of a percent below a whole number is
                // dropped on read.
                return (int)(m_LengthPct * 100f);
            }
            set
            {
                // Same clamping as the bar thickness: results lie in 0.01..1.0, so 0 gives 1
                // percent and 120 gives 100 percent.
                if (value > 0 && value <= 100)
                {
                    m_LengthPct = value / 100f;
                }
                else if (value <= 0)
                {
                    m_LengthPct = 0.01f;
                }
                else if (value > 100)
                {
                    m_LengthPct = 1.00f;
                }
                if (NeedleFormatChanged != null) { NeedleFormatChanged (this, new EventArgs ()); }
            }
        }

    }
}
