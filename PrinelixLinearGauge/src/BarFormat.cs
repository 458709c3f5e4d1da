/*
 * Holds the appearance settings for a bar: a main colour, a highlight colour, an opacity kept
 * within 0..255 and a thickness stored internally as a fraction. Each property setter stores its
 * value, clamping it where a range applies, and then raises the internal BarFormatChanged event
 * with this object as sender. Handlers therefore always see the new value already in place, and
 * the event fires even when the value did not change.
 */
using System;
using System.Drawing;
using System.ComponentModel;

namespace Prinelix.LinearGauge
{
    [TypeConverterAttribute(typeof(BarFormatConverter))]
    public class BarFormat
    {
        private Color m_Color = Color.FromArgb(0, 0, 192);        
        private Color m_HighlightColor = Color.FromArgb(255, 255, 255);       
        private int m_Opacity = 192;
        /// <summary>
        /// Stored as a fraction of 1, while the public ThicknessPct works in whole percentages;
        /// being internal, code in the same assembly can read the fraction without converting it.
        /// </summary>
        internal float m_ThicknessPct = 0.4f;

        internal event EventHandler BarFormatChanged;

        public BarFormat()
        {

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
                if (BarFormatChanged != null)
                {
                    BarFormatChanged(this, new EventArgs());
                }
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
                if (BarFormatChanged != null)
                {
                    BarFormatChanged(this, new EventArgs());
                }
            }
        }        

        public int Opacity
        {
            get
            {
                return m_Opacity;
            }
            set
            {
                // Out-of-range input is clamped, not rejected: 300 stores 255 and -5 stores 0.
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
                if (BarFormatChanged != null)
                {
                    BarFormatChanged(this, new EventArgs());
                }
            }
        }

        [DescriptionAttribute("############")]
        [DefaultValueAttribute(40)]
        [CategoryAttribute("#######")]
        public int ThicknessPct
        {
            get
            {
                // Scales back to a percentage and truncates toward zero, so the default 0.4 reads
                // as 40.
                return (int)(m_ThicknessPct * 100);
            }
            set
            {
                // Only 1..100 is stored as given, e.g. 40 becomes 0.4. Zero or less becomes 0.01,
                // so the fraction never reaches zero. Anything above 100 becomes 1.00, so 250
                // reads back as 100.
                if (value > 0 && value <= 100)
                {
                    m_ThicknessPct = value / 100f;
                }
                else if (value <= 0)
                {
                    m_ThicknessPct = 0.01f;
                }
                else if (value > 100)
                {
                    m_ThicknessPct = 1.00f;
                }
                if (BarFormatChanged != null)
                {
                    BarFormatChanged(this, new EventArgs());
                }
            }
        }
    }
}
