/*
 * Holds the settings for drawing text: colour, visibility, font and alignment. Each setter stores
 * its value without any check and raises the internal TextFormatChanged event with this object as
 * sender. One subscription therefore tracks changes to every text setting.
 */
using System;
using System.Drawing;
using System.ComponentModel;

namespace Prinelix.LinearGauge
{
    [TypeConverterAttribute(typeof(TextFormatConverter))]
    public class TextFormat
    {

        private Color m_Color = Color.Black;
        private Font m_Font;
        private bool m_Visible = true;
        private TextAlignments m_Alignment = TextAlignments.Center;
        internal event EventHandler TextFormatChanged;

        public TextFormat()
        {
            // Each instance gets its own new Font object, so separate TextFormat instances do not
            // start out sharing one font.
            m_Font = new Font("Microsoft Sans Serif", 8.25F);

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
                if (TextFormatChanged != null) { TextFormatChanged (this, new EventArgs ()); }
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
                if (TextFormatChanged != null) { TextFormatChanged (this, new EventArgs ()); }
            }
        }

        public Font Font
        {
            get
            {
                return m_Font;
            }
            set
            {
                // Stores the reference exactly as passed, null included; no copy of the font is
                // made here.
                m_Font = value;
                if (TextFormatChanged != null) { TextFormatChanged (this, new EventArgs ()); }
            }
        }

        public TextAlignments Alignment
        {
            get
            {
                return m_Alignment;
            }
            set
            {
                // Any TextAlignments value is accepted, and the event fires even if the alignment
                // is unchanged.
                m_Alignment = value;
                if (TextFormatChanged != null) { TextFormatChanged (this, new EventArgs ()); }
            }
        }
    }
}
