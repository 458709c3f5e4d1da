/*
 * Holds four non-negative spacing values, one for each side, which start at 20 top, 30 bottom and
 * 15 left and right. Each setter clamps negative input to 0, so no side ever drops below zero. It
 * then raises the internal SpacingsChanged event with this object as sender, even when the value
 * is unchanged. One subscription therefore reports a change to any of the four sides.
 */
using System;
using System.ComponentModel;

namespace Prinelix.LinearGauge
{
    [TypeConverterAttribute(typeof(SpacingsConverter))]
    public class Spacings
    {
        private int m_Top = 20;
        private int m_Bottom = 30;
        private int m_Left = 15;
        private int m_Right = 15;
        internal event EventHandler SpacingsChanged;

        public Spacings()
        {}

        public int Top
        {
            get
            {
                return m_Top;
            }
            set
            {
                // Negative input is clamped rather than rejected, e.g. -8 stores 0; zero itself is
                // allowed.
                if (value >= 0)
                {
                    m_Top = value;
                }
                else
                {
                    m_Top = 0;
                }
                // Raised after the store, so a handler that reads Top gets the already clamped
                // value.
                if (SpacingsChanged != null)
                {
                    SpacingsChanged(this, new EventArgs());
                }
            }
        }

        public int Bottom
        {
            get
            {
                return m_Bottom;
            }
            set
            {
                // Same clamp as Top: -1 stores 0, and 12 stores 12.
                if (value >= 0)
                {
                    m_Bottom = value;
                }
                else
                {
                    m_Bottom = 0;
                }
                if (SpacingsChanged != null)
                {
                    SpacingsChanged(this, new EventArgs());
                }
            }
        }

        public int Left
        {
            get
            {
                return m_Left;
            }
            set
            {
                // Same zero floor as the other sides, so Left can never hold a negative value.
                if (value >= 0)
                {
                    m_Left = value;
                }
                else
                {
                    m_Left = 0;
                }
                if (SpacingsChanged != null)
                {
                    SpacingsChanged(this, new EventArgs());
                }
            }
        }

        public int Right
        {
            get
            {
                return m_Right;
            }
            set
            {
                // Clamped like the other three sides before the event is raised.
                if (value >= 0)
                {
                    m_Right = value;
                }
                else
                {
                    m_Right = 0;
                }
                if (SpacingsChanged != null)
                {
                    SpacingsChanged(this, new EventArgs());
                }
            }
        }
    }
}
