/*
 * Checks how LinearGauge stores Value, clamps or rejects out-of-range values and raises
 * ValueChanged, then checks how it renders. Rendering is checked by drawing a gauge into a bitmap
 * with Draw and asking HasBlue whether a pixel column inside the gauge area contains blue. The
 * expected columns are worked out from the default size and spacings described below.
 */
using System;
using System.Drawing;
using Prinelix.LinearGauge;
using Xunit;

namespace PrinelixLinearGauge.Tests
{
    public class LinearGaugeTests
    {
        // The default gauge is 400 x 72 with Spacings Left/Right 15 and Top 20, Bottom 30, so the
        // range 0..100 spans x 15..385 and the gauge area y 20..42. Major ticks (blue) stand at
        // 15, 89, 163, 237, 311 and 385; the columns looked at below avoid them.
        private static Bitmap Draw(LinearGauge gauge)
        {
            Bitmap bitmap = new Bitmap(gauge.Width, gauge.Height);
            gauge.DrawToBitmap(bitmap, new Rectangle(0, 0, gauge.Width, gauge.Height));
            return bitmap;
        }

        /// <summary>
        /// A pixel counts as blue when its blue channel beats both red and green by more than 50,
        /// so (0, 0, 255) matches and grey (128, 128, 128) does not. The scan stops at the first
        /// match.
        /// </summary>
        private static bool HasBlue(Bitmap bitmap, int x)
        {
            for (int y = 20; y < 42; y++)
            {
                Color c = bitmap.GetPixel(x, y);
                if (c.B > c.R + 50 && c.B > c.G + 50)
                    return true;
            }
            return false;
        }

        [Fact]
        public void ValueInRangeIsKeptAndRaisesValueChanged()
        {
            LinearGauge gauge = new LinearGauge();
            int raised = 0;
            gauge.ValueChanged += (s, e) => raised++;

            gauge.Value = 37.5f;

            Assert.Equal(37.5f, gauge.Value);
            // A single in-range assignment raises ValueChanged exactly once.
            Assert.Equal(1, raised);
        }

        [Fact]
        public void ValueOutOfRangeGoesToTheNearestBound()
        {
            LinearGauge gauge = new LinearGauge();
            gauge.MinValue = -50;
            gauge.MaxValue = 50;
            int raised = 0;
            gauge.ValueChanged += (s, e) => raised++;

            gauge.Value = 80;
            Assert.Equal(50f, gauge.Value);
            gauge.Value = -80;
            Assert.Equal(-50f, gauge.Value);
            // Clamping still counts as a change, so both assignments raise the event.
            Assert.Equal(2, raised);
        }

        [Fact]
        public void ThrowExceptionKeepsTheValueAndRaisesNothing()
        {
            LinearGauge gauge = new LinearGauge();
            gauge.ValueOutOfRangeBehavior = ValueOutOfRangeBehaviors.ThrowException;
            // Value is set before the handler is attached, so only the rejected assignment could
            // be counted.
            gauge.Value = 20;
            int raised = 0;
            gauge.ValueChanged += (s, e) => raised++;

            // Assert.Throws needs the exact type Exception, not a subclass.
            Assert.Throws<Exception>(() => gauge.Value = 101);

            Assert.Equal(20f, gauge.Value);
            Assert.Equal(0, raised);
        }

        [Fact]
        public void BarFillsUpToTheValueWhileNeedleStandsAtIt()
        {
            LinearGauge bar = new LinearGauge();
            bar.Value = 50;
            LinearGauge needle = new LinearGauge();
            needle.Type = Types.Needle;
            needle.Value = 50;

            using (Bitmap barImage = Draw(bar))
            using (Bitmap needleImage = Draw(needle))
            {
                // x 100 lies between the start and the value, x 200 at the value, x 250 past it.
                Assert.True(HasBlue(barImage, 100));
                Assert.False(HasBlue(barImage, 250));
                Assert.False(HasBlue(needleImage, 100));
                // On 0..100, Value 50 sits at x 15 + 0.5 * 370 = 200.
                Assert.True(HasBlue(needleImage, 200));
            }
        }

        [Fact]
        public void PositiveMinValueStartsBarAndNeedleAtTheLeftEdge()
        {
            // With the range 20..100, Value 50 stands at x 15 + 30 / 80 * 370 = 154 and the
            // major ticks at 15, 107, 200, 292 and 385.
            LinearGauge bar = new LinearGauge();
            bar.MinValue = 20;
            bar.Value = 50;
            LinearGauge needle = new LinearGauge();
            needle.Type = Types.Needle;
            needle.MinValue = 20;
            needle.Value = 50;

            using (Bitmap barImage = Draw(bar))
            using (Bitmap needleImage = Draw(needle))
            {
                // x 50 lies between the left edge and the value at 154 and avoids the ticks at 15
                // and 107, so blue there shows that the bar starts at the left edge.
                Assert.True(HasBlue(barImage, 50));
                Assert.False(HasBlue(barImage, 250));
                Assert.True(HasBlue(needleImage, 154));
            }
        }

        [Fact]
        public void WiderNeedleFormatDrawsAWiderNeedle()
        {
            LinearGauge needle = new LinearGauge();
            needle.Type = Types.Needle;
            needle.Value = 50;
            using (Bitmap narrow = Draw(needle))
            {
                // At the default width, the needle at x 200 does not reach x 212.
                Assert.False(HasBlue(narrow, 212));
            }

            // NeedleFormat is changed in place, and the next Draw picks this up. Width is the only
            // setting that differs between the two drawings.
            needle.NeedleFormat.Width = 30;

            using (Bitmap wide = Draw(needle))
            {
                Assert.True(HasBlue(wide, 212));
            }
        }
    }
}
