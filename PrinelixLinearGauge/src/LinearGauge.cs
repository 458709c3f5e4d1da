/*
 * Draws a horizontal gauge as a Windows Forms user control that shows one float value between a
 * minimum and a maximum, either as a bar or as a needle. Appearance settings live in nested format
 * objects, and every one of their change events goes to OnPaintRequired, which rebuilds the cached
 * needle geometry and repaints. The Value setter clamps or rejects out-of-range input, invalidates
 * only the area around the old and new positions, then raises ValueChanged. LinearGauge_Paint
 * redraws the whole control in layers from the current fields. CalculateNeedleRect has to run
 * after any change to size, range, value, spacing or needle format so the cached paths match what
 * gets painted.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Diagnostics;
using System.Resources;

namespace Prinelix.LinearGauge
{
	/// <summary>
	/// User control that paints all of its content itself in LinearGauge_Paint; the constructor
	/// turns on user painting and double buffering.
	/// </summary>
	[ToolboxBitmap(typeof(LinearGauge))]
	public class LinearGauge : System.Windows.Forms.UserControl
	{
		/// <summary>
		/// Raised at the end of every successful Value set, including one that was clamped or left
		/// the value unchanged; not raised when the setter throws, nor when MinValue or MaxValue
		/// change.
		/// </summary>
		public event System.EventHandler ValueChanged;
		/// <summary>
		/// Disposed in Dispose when it is not null.
		/// </summary>
		private System.ComponentModel.Container components;

		private BorderStyle m_BorderStyle = BorderStyle.Fixed3D;
		private Color m_BackShadingColor = Color.Silver;
		/// <summary>
		/// Has no initializer, so it starts at the enum's zero value.
		/// </summary>
		private BackShadingOrigins m_BackShadingOrigin;
		private BackShadingOrigins m_GaugeBackShadingOrigin = BackShadingOrigins.Bottom;
		private Color m_GaugeBackShadingColor = Color.Gray;
		private Color m_GaugeBackColor = Color.White;
		/// <summary>
		/// Every position in the control divides by m_Max - m_Min, so the range has to be nonzero
		/// for the drawing coordinates to be finite.
		/// </summary>
		private float m_Min = 0;
		private float m_Max = 100;
		/// <summary>
		/// Kept between m_Min and m_Max by the Value setter; the MinValue and MaxValue setters only
		/// store their bound and redraw.
		/// </summary>
		private float m_Value = 0;
		private string m_HeaderText = "HeaderText";
		private string m_FooterText = "FooterText";
		private IndexFormat m_MajorIndexFormat;
		private IndexFormat m_MinorIndexFormat;
		private IndexFormat m_ZeroIndexFormat;
		private TextFormat m_HeaderTextFormat;
		private TextFormat m_FooterTextFormat;
		private TextFormat m_IndexNumbersTextFormat;
		private Spacings m_Spacings;
		private BarFormat m_BarFormat;
		private Types m_Type = Types.Bar;
		private NeedleFormat m_NeedleFormat;
		private ValueOutOfRangeBehaviors m_ValueOutOfRangeBehavior = ValueOutOfRangeBehaviors.SetToNearestValidValue;
		private bool UnlicensedDialogShown = false;
		/// <summary>
		/// Integer bounds of the needle, rebuilt by CalculateNeedleRect and used as the bounds of
		/// the needle's gradient brush while painting.
		/// </summary>
		private Rectangle needlerect;
		/// <summary>
		/// Needle outline in control coordinates, filled and then stroked by LinearGauge_Paint.
		/// </summary>
		private GraphicsPath needlepath;
		/// <summary>
		/// Needle outline grown by about 3 pixels on each side; it is used only to build the
		/// regions the Value setter invalidates, so the anti-aliased edge and the 1-pixel outline
		/// are repainted as well.
		/// </summary>
		private GraphicsPath expandedneedlepath;
		private Size AlternateSize;

		public LinearGauge()
		{
			// Runs first so the control already has its 400 by 72 size when the needle is first
			// calculated below.
			InitializeComponent();

			BackColor = SystemColors.Window;
			
			// Each format object is created and its change event is wired to OnPaintRequired, so
			// setting a nested property in code or the designer recalculates the needle and
			// repaints without the control polling for changes.
			m_MajorIndexFormat = new IndexFormat(20, 2, Color.FromArgb(0, 0, 192), 0.8f);
			m_MajorIndexFormat.IndexFormatChanged += new EventHandler(OnPaintRequired);
			m_MinorIndexFormat = new IndexFormat(5, 1, Color.Black, 0.50f);
			m_MinorIndexFormat.IndexFormatChanged += new EventHandler(OnPaintRequired);
			m_ZeroIndexFormat = new IndexFormat(5, 3, Color.FromArgb(0, 0, 192), 1);
			m_ZeroIndexFormat.IndexFormatChanged += new EventHandler(OnPaintRequired);
			m_HeaderTextFormat = new TextFormat();
			m_HeaderTextFormat.TextFormatChanged += new EventHandler(OnPaintRequired);
			m_FooterTextFormat = new TextFormat();
			m_FooterTextFormat.TextFormatChanged += new EventHandler(OnPaintRequired);
			m_IndexNumbersTextFormat = new TextFormat();
			m_IndexNumbersTextFormat.TextFormatChanged += new EventHandler(OnPaintRequired);
			m_BarFormat = new BarFormat();
			m_BarFormat.BarFormatChanged += new EventHandler(OnPaintRequired);
			m_NeedleFormat = new NeedleFormat();
			m_NeedleFormat.NeedleFormatChanged += new EventHandler(OnPaintRequired);
			m_Spacings = new Spacings();
			m_Spacings.SpacingsChanged += new EventHandler(OnPaintRequired);
			// Both paths must exist before CalculateNeedleRect, which resets and refills them
			// rather than creating new ones.
			needlepath = new GraphicsPath();
			expandedneedlepath = new GraphicsPath();
			AlternateSize = new Size(this.Width, this.Height);

			// Needs m_Spacings and m_NeedleFormat, so it can only run after they are created
			// above.
			CalculateNeedleRect();

			// Double buffering together with painting everything in WM_PAINT and user painting
			// lets each repaint draw to an off-screen buffer without a separate background erase,
			// which avoids flicker when Value changes often.
			this.SetStyle(ControlStyles.DoubleBuffer, true);
			this.SetStyle(ControlStyles.AllPaintingInWmPaint, true); 
			this.SetStyle(ControlStyles.UserPaint, true);
		}


		/// <summary>
		/// Standard disposal: managed components only when disposing is true, then the base
		/// control.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if(components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		/// <summary>
		/// The Size is set before Resize is subscribed, so this first size change does not reach
		/// OnPaintRequired while the spacing and needle objects are still null.
		/// </summary>
		private void InitializeComponent()
		{
			// LinearGauge
			this.Name = "LinearGauge";
			this.Size = new System.Drawing.Size(400, 72);
			this.Resize+=new EventHandler(OnPaintRequired);
			this.Load += new EventHandler(LinearGauge_Load);
			this.Paint+=new System.Windows.Forms.PaintEventHandler(LinearGauge_Paint);
		}

		[Category("Behavior"),DefaultValue(ValueOutOfRangeBehaviors.SetToNearestValidValue),Description("Action taken if the Value property is set to a value less than MinValue or more than MaxValue")]
		public ValueOutOfRangeBehaviors ValueOutOfRangeBehavior
		{
			get
			{
				return m_ValueOutOfRangeBehavior;
			}
			set
			{
				m_ValueOutOfRangeBehavior = value;
			}
		}

		/// <summary>
		/// Switching between bar and needle rebuilds the needle paths first, since a needle painted
		/// after this uses the cached geometry.
		/// </summary>
		[Category("Appearance"),DefaultValue(Types.Bar),Description("Specifies whether the control displays the value as a bar or needle")]
		public Types Type
		{
			get
			{
				return m_Type;
			}
			set
			{
				m_Type = value;
				CalculateNeedleRect();
				Invalidate();
			}
		}

		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains various properties specifying the format of the needle")]
		public NeedleFormat NeedleFormat
		{
			get 
			{
				return m_NeedleFormat;
			}
		}

		/// <summary>
		/// Text changes affect only the header, so a plain repaint is enough and the needle is not
		/// recalculated.
		/// </summary>
		[Category("Appearance"),DefaultValue("HeaderText"),Description("The text appearing at the top of the control")]
		public string HeaderText
		{
			set
			{
				m_HeaderText = value;
				Invalidate();
			}
			get
			{
				return m_HeaderText;
			}
		}

		[Category("Appearance"),DefaultValue("FooterText"),Description("The text appearing at the bottom of the control")]
		public string FooterText
		{
			set
			{
				m_FooterText = value;
				Invalidate();
			}
			get
			{
				return m_FooterText;
			}
		}

		/// <summary>
		/// Used as the gradient's shading color; the other end of the gradient is BackColor.
		/// </summary>
		[Category("Appearance"),Description("Color of background shading")]
		public Color BackShadingColor
		{
			get
			{
				return m_BackShadingColor;
			}
			set
			{
				m_BackShadingColor = value;
				Invalidate();
			}
		}

		[Category("Appearance"),Description("Color of background shading of the gauge")]
		public Color GaugeBackShadingColor
		{
			get
			{
				return this.m_GaugeBackShadingColor;
			}
			set
			{
				m_GaugeBackShadingColor = value;
				Invalidate();
			}
		}

		[Category("Appearance"),Description("Color of the back of the gauge")]
		public Color GaugeBackColor
		{
			get
			{
				return m_GaugeBackColor;
			}
			set
			{
				m_GaugeBackColor = value;
				Invalidate();
			}
		}

		[Category("Appearance"),DefaultValue(BackShadingOrigins.Bottom),Description("The origin of the gauge's background shading")]
		public BackShadingOrigins GaugeBackShadingOrigin
		{
			get
			{
				return m_GaugeBackShadingOrigin;
			}
			set
			{
				m_GaugeBackShadingOrigin = value;
				Invalidate();
			}
		}

		/// <summary>
		/// Ignored while BackgroundImage is set, because the image then replaces the shaded
		/// background.
		/// </summary>
		[Category("Appearance"),DefaultValue(BackShadingOrigins.TopLeft),Description("The origin of the control's background shading")]
		public BackShadingOrigins BackShadingOrigin
		{
			get
			{
				return m_BackShadingOrigin;
			}
			set
			{
				m_BackShadingOrigin = value;
				Invalidate();
			}
		}

		[Category("Content"),DefaultValue(0f),Description("The value displayed by the control")]
		public float Value
		{
			get
			{
				return m_Value;
			}
			// The new value is accepted inside the closed range; outside it, the setter either
			// throws before changing anything or snaps to the nearer bound. A NaN fails every
			// comparison, so under the clamping behavior it leaves m_Value as it was.
			set
			{
				// Saved so the repaint can cover both the old and the new position.
				float PrevValue = m_Value;
				if (value >= m_Min && value <= m_Max)
				{
					m_Value = value;
				}
				else if (m_ValueOutOfRangeBehavior == ValueOutOfRangeBehaviors.ThrowException)
				{
					// Thrown before m_Value changes and before ValueChanged is raised, so a
					// rejected value leaves the control as it was.
					throw(new Exception("Value property must be between MinValue and MaxValue"));
				}
				else if (value < m_Min)
				{
					m_Value = m_Min;
				}
				else if (value >  m_Max)
				{
					m_Value = m_Max;
				}
				
				// For the bar, only the horizontal strip between the old and new values is
				// invalidated, padded by 3 pixels. For example, with range 0 to 100, a 380-pixel
				// gauge and left spacing L, going from 20 to 50 gives a start of L+76, a width of
				// 114, and so a rectangle from L+73 that is 120 wide.
				if (m_Type == Types.Bar)
				{
					// Offset from the left edge of the smaller of the two values as if MinValue
					// were 0; Adjustment below corrects this for the real minimum.
					float XPosValue = System.Math.Min(m_Value, PrevValue) / (m_Max - m_Min) * (this.Width - this.Spacings.Left - this.Spacings.Right) + this.Spacings.Left;
					// Top of the bar, centered vertically in the gauge area; the same formula
					// LinearGauge_Paint uses.
					float YPosValue = m_Spacings.Top + (this.Height - m_Spacings.Top - this.Spacings.Bottom) / 2 - (this.Height - m_Spacings.Top - this.Spacings.Bottom) * m_BarFormat.m_ThicknessPct / 2;
					float Width = (this.Width - this.Spacings.Left - this.Spacings.Right) * (Math.Abs(m_Value - PrevValue) / (m_Max - m_Min));
					float Height = (this.Height - m_Spacings.Top - this.Spacings.Bottom) * m_BarFormat.m_ThicknessPct;
					// Moves the strip right by the distance of the zero point from the left edge
					// when MinValue is negative, and left when it is positive. With MinValue 0 it
					// adds nothing.
					float Adjustment = -m_Min / (m_Max - m_Min) * (this.Width - this.Spacings.Left - this.Spacings.Right);
					Rectangle Rect = new Rectangle((int)(XPosValue - 3f + Adjustment), (int)YPosValue - 3, (int)Width + 6, (int)Height + 6);
					Invalidate(Rect);
				}
				else
				{
					// The old needle region has to be invalidated before CalculateNeedleRect
					// overwrites expandedneedlepath, and the new one after it, so the old needle
					// is erased and the new one drawn. Each Region is disposed right away because
					// Invalidate only needs it for the call.
					Region NeedleRegion = new Region(expandedneedlepath);
					this.Invalidate(NeedleRegion);
					NeedleRegion.Dispose();
					CalculateNeedleRect();
					NeedleRegion = new Region(expandedneedlepath);
					this.Invalidate(NeedleRegion);
					NeedleRegion.Dispose();
				}

				if (ValueChanged != null)
					ValueChanged(this, new System.EventArgs());
			}
		}

		/// <summary>
		/// Changing the range moves both the needle and the scale, so the needle is recalculated
		/// before the full repaint.
		/// </summary>
		[Category("Content"),DefaultValue(0f),Description("The minimum value which can be displayed by the control")]
		public float MinValue
		{
			get
			{
				return m_Min;
			}
			set
			{
				m_Min = value;
				CalculateNeedleRect();
				Invalidate();
			}
		}

		[Category("Content"),DefaultValue(100f),Description("The maximum value which can be displayed by the control")]
		public float MaxValue
		{
			get
			{
				return m_Max;
			}
			set
			{
				m_Max = value;
				CalculateNeedleRect();
				Invalidate();
			}
		}

		[Category("Appearance"),DefaultValue(BorderStyle.Fixed3D),Description("Style of the control's border")]
		public BorderStyle BorderStyle
		{
			get
			{
				return m_BorderStyle;
			}
			// Repaints only when the style actually changes.
			set
			{
				if(value!=m_BorderStyle){
					m_BorderStyle=value;
					Invalidate();
				}
			}		
		}

		/// <summary>
		/// Get-only, with content serialization, so the designer writes the nested properties
		/// rather than replacing the object; the same applies to the other format properties below.
		/// </summary>
		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains a set of properties specifying the appearance of the control's header text")]
		public TextFormat HeaderTextFormat
		{
			get 
			{
				return m_HeaderTextFormat;
			}
		}

		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains a set of properties specifying the appearance of the control's footer text")]
		public TextFormat FooterTextFormat
		{
			get 
			{
				return m_FooterTextFormat;
			}
		}

		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains a set of properties specifying the appearance of the control's index numbers")]
		public TextFormat IndexNumbersTextFormat
		{
			get 
			{
				return m_IndexNumbersTextFormat;
			}
		}


		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains a set of properties specifying the appearance of the control's major indexes")]
		public IndexFormat MajorIndexFormat
		{
			get 
			{
				return m_MajorIndexFormat;
			}
		}

		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains a set of properties specifying the appearance of the control's minor indexes")]
		public IndexFormat MinorIndexFormat
		{
			get 
			{
				return m_MinorIndexFormat;
			}
		}

		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains a set of properties specifying the appearance of the index at the control's zero point")]
		public IndexFormat ZeroIndexFormat
		{
			get 
			{
				return m_ZeroIndexFormat;
			}
		}

		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains a set of values specifying the spacing around the four sides of the control")]
		public Spacings Spacings
		{
			get 
			{
				return m_Spacings;
			}
		}

		[Category("Appearance"),DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content),Description("Contains a set of properties specifying the appearance of the bar")]
		public BarFormat BarFormat
		{
			get 
			{
				return m_BarFormat;
			}
		}

		/// <summary>
		/// Builds the needle's bounding rectangle, its outline and the enlarged outline from the
		/// current size, spacings, range, value and needle format. It must run whenever any of
		/// these change; the Value, Type, MinValue and MaxValue setters and OnPaintRequired call
		/// it.
		/// </summary>
		private void CalculateNeedleRect()
		{
			float GraphWidth = this.Width - this.Spacings.Left - this.Spacings.Right;
			float GraphHeight = this.Height - m_Spacings.Top - this.Spacings.Bottom;
			// Pixel distance from the gauge's left edge to the zero point, negative when MinValue
			// is positive. For example, with MinValue -50, MaxValue 50 and a gauge width of 380,
			// it is 50 / 100 * 380 = 190.
			float Adjustment = -m_Min / (m_Max - m_Min) * (this.Width - this.Spacings.Left - this.Spacings.Right);
			RectangleF GraphRect = new RectangleF(m_Spacings.Left, m_Spacings.Top, GraphWidth, GraphHeight);
			// Horizontal offset of the needle's left edge, with the needle centered on the value.
			// With range 0 to 100, a 380-pixel gauge, a needle 10 wide and a value of 25, this is
			// 25/100*380 + left - 5, so 90 pixels past the left spacing.
			float XPos = m_Value / (m_Max - m_Min) * GraphRect.Width + GraphRect.Left - m_NeedleFormat.Width / 2 + Adjustment;
			// The needle's length is a fraction of the gauge height taken from the needle format.
			float Length = GraphHeight * m_NeedleFormat.m_LengthPct;
			
			// Far hangs the needle from the top edge, Center centers it vertically, and any other
			// alignment stands it on the bottom edge.
			if (m_NeedleFormat.Alignment == NeedleAlignments.Far)
			{
				needlerect.X = (int)XPos;
				needlerect.Y = (int)GraphRect.Top;
				needlerect.Width = m_NeedleFormat.Width;
				needlerect.Height = (int)Length;
			}
			else if (m_NeedleFormat.Alignment == NeedleAlignments.Center)
			{
				needlerect.X = (int)XPos;
				needlerect.Y = (int)(GraphRect.Top + GraphRect.Height / 2 - Length / 2);
				needlerect.Width = m_NeedleFormat.Width;
				needlerect.Height = (int)Length;
			}
			else
			{
				needlerect.X = (int)XPos;
				needlerect.Y = (int)(GraphRect.Top + GraphRect.Height - Length);
				needlerect.Width = m_NeedleFormat.Width;
				needlerect.Height = (int)Length;
			}

			// Both paths are reused, so they are cleared before the new figure is added.
			needlepath.Reset();
			expandedneedlepath.Reset();

			// Plain needles are rectangles traced as three sides, with CloseFigure adding the
			// fourth. The expanded path traces the same outline pushed out by 3 pixels.
			if (m_NeedleFormat.Shape == NeedleShapes.Plain)
			{
				if (m_NeedleFormat.Alignment == NeedleAlignments.Far)
				{
					needlepath.AddLine(XPos, GraphRect.Top, XPos + m_NeedleFormat.Width, GraphRect.Top);
					needlepath.AddLine(XPos + m_NeedleFormat.Width, GraphRect.Top, XPos + m_NeedleFormat.Width, Length + GraphRect.Top);
					needlepath.AddLine(XPos + m_NeedleFormat.Width, Length + GraphRect.Top, XPos, Length + GraphRect.Top);

					expandedneedlepath.AddLine(XPos - 3, GraphRect.Top - 3, XPos + m_NeedleFormat.Width + 3, GraphRect.Top - 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width + 3, GraphRect.Top - 3, XPos + m_NeedleFormat.Width + 3, Length + GraphRect.Top + 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width + 3, Length + GraphRect.Top + 3, XPos - 1, Length + GraphRect.Top + 3);
				}
				else if (m_NeedleFormat.Alignment == NeedleAlignments.Center)
				{
					needlepath.AddLine(XPos, GraphRect.Top + GraphRect.Height / 2 - Length / 2, XPos + m_NeedleFormat.Width, GraphRect.Top + GraphRect.Height / 2 - Length / 2);
					needlepath.AddLine(XPos + m_NeedleFormat.Width, GraphRect.Top + GraphRect.Height / 2 - Length / 2, XPos + m_NeedleFormat.Width, GraphRect.Top + GraphRect.Height / 2 + Length / 2);
					needlepath.AddLine(XPos + m_NeedleFormat.Width, GraphRect.Top + GraphRect.Height / 2 + Length / 2, XPos, GraphRect.Top + GraphRect.Height / 2 + Length / 2);

					expandedneedlepath.AddLine(XPos - 3, GraphRect.Top + GraphRect.Height / 2 - Length / 2 - 3, XPos + m_NeedleFormat.Width + 3, GraphRect.Top + GraphRect.Height / 2 - Length / 2 - 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width + 3, GraphRect.Top + GraphRect.Height / 2 - Length / 2 - 3, XPos + m_NeedleFormat.Width + 3, GraphRect.Top + GraphRect.Height / 2 +  Length / 2 + 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width + 3, GraphRect.Top + GraphRect.Height / 2 +  Length / 2 + 3, XPos - 3, GraphRect.Top + GraphRect.Height / 2 + Length / 2 + 3);
				}
				else if (m_NeedleFormat.Alignment == NeedleAlignments.Near)
				{
					// Near starts at the bottom edge and goes up, across and back down, so the
					// closing side lies along the bottom.
					needlepath.AddLine(XPos, GraphRect.Bottom, XPos, GraphRect.Bottom - Length);
					needlepath.AddLine(XPos, GraphRect.Bottom - Length, XPos + m_NeedleFormat.Width, GraphRect.Bottom - Length);
					needlepath.AddLine(XPos + m_NeedleFormat.Width, GraphRect.Bottom - Length, XPos + m_NeedleFormat.Width, GraphRect.Bottom);

					expandedneedlepath.AddLine(XPos - 3, GraphRect.Bottom + 3, XPos - 3, GraphRect.Bottom - Length - 3);
					expandedneedlepath.AddLine(XPos - 3, GraphRect.Bottom - Length - 3, XPos + m_NeedleFormat.Width + 3, GraphRect.Bottom - Length - 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width + 3, GraphRect.Bottom - Length - 1, XPos + m_NeedleFormat.Width + 3, GraphRect.Bottom + 3);
				}
			}
			else if (m_NeedleFormat.Shape == NeedleShapes.Pointed)
			{
				// Pointed needles are triangles: Far points down from the top edge and Near points
				// up from the bottom edge, each with its tip at the needle's center line.
				if (m_NeedleFormat.Alignment == NeedleAlignments.Far)
				{
					needlepath.AddLine(XPos, GraphRect.Top, XPos + m_NeedleFormat.Width / 2, GraphRect.Top + Length);
					needlepath.AddLine(XPos + m_NeedleFormat.Width / 2, GraphRect.Top + Length, XPos + m_NeedleFormat.Width, GraphRect.Top);

					expandedneedlepath.AddLine(XPos - 3, GraphRect.Top - 3, XPos + m_NeedleFormat.Width / 2, GraphRect.Top + Length + 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width / 2, GraphRect.Top + Length + 3, XPos + m_NeedleFormat.Width + 3, GraphRect.Top - 1);
				}
				else if (m_NeedleFormat.Alignment == NeedleAlignments.Center)
				{
					// The centered pointed needle is traced corner to corner across its diagonal,
					// so the closed figure is two triangles meeting at the middle of the gauge
					// height. The expanded path walks around that hourglass outline 3 pixels out.
					needlepath.AddLine(XPos, GraphRect.Top + GraphRect.Height / 2 - Length / 2, XPos + m_NeedleFormat.Width, GraphRect.Top + GraphRect.Height / 2 - Length / 2);
					needlepath.AddLine(XPos + m_NeedleFormat.Width, GraphRect.Top + GraphRect.Height / 2 - Length / 2, XPos, GraphRect.Top + GraphRect.Height / 2 + Length / 2);
					needlepath.AddLine(XPos, GraphRect.Top + GraphRect.Height / 2 + Length / 2, XPos + m_NeedleFormat.Width, GraphRect.Top + GraphRect.Height / 2 + Length / 2);

					expandedneedlepath.AddLine(XPos - 3, GraphRect.Top + GraphRect.Height / 2 - Length / 2 - 3, XPos + m_NeedleFormat.Width + 3, GraphRect.Top + GraphRect.Height / 2 - Length / 2 - 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width + 3, GraphRect.Top + GraphRect.Height / 2 - Length / 2 - 3, XPos + m_NeedleFormat.Width / 2 + 3, GraphRect.Top + GraphRect.Height / 2 + 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width / 2 + 3, GraphRect.Top + GraphRect.Height / 2 + 3, XPos + m_NeedleFormat.Width + 3, GraphRect.Top + GraphRect.Height / 2 + Length / 2 + 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width + 3, GraphRect.Top + GraphRect.Height / 2 + Length / 2 + 3, XPos - 3, GraphRect.Top + GraphRect.Height / 2 + Length / 2 + 3);
					expandedneedlepath.AddLine(XPos - 3, GraphRect.Top + GraphRect.Height / 2 + Length / 2 + 3, XPos + m_NeedleFormat.Width / 2 - 3, GraphRect.Top + GraphRect.Height / 2 - 3);
				}
				else if (m_NeedleFormat.Alignment == NeedleAlignments.Near)
				{
					needlepath.AddLine(XPos, GraphRect.Bottom, XPos + m_NeedleFormat.Width / 2, GraphRect.Bottom - Length);
					needlepath.AddLine(XPos + m_NeedleFormat.Width / 2, GraphRect.Bottom - Length, XPos + m_NeedleFormat.Width, GraphRect.Bottom);
					
					expandedneedlepath.AddLine(XPos - 3, GraphRect.Bottom + 3, XPos + m_NeedleFormat.Width / 2, GraphRect.Bottom - Length - 3);
					expandedneedlepath.AddLine(XPos + m_NeedleFormat.Width / 2, GraphRect.Bottom - Length - 3, XPos + m_NeedleFormat.Width + 3, GraphRect.Bottom + 3);
				}
			}
			// Closing both figures joins the last point back to the first.
			needlepath.CloseFigure();
			expandedneedlepath.CloseFigure();
		}

		/// <summary>
		/// Paints in fixed layers: control background, gauge area with its frame, ticks set to
		/// Under, then the bar or needle, ticks set to Over, index numbers, header, footer and
		/// finally the border. Each layer covers the ones before it, and ZOrder only decides
		/// whether a set of ticks is drawn before or after the bar or needle.
		/// </summary>
		private void LinearGauge_Paint(object sender, PaintEventArgs e)
		{
			Graphics g = e.Graphics;
			// One pen is reused for every outline and tick by changing its color and width, and it
			// is disposed at the end.
			Pen DrawingPen = new Pen(Color.Black);
			g.SmoothingMode = SmoothingMode.HighQuality;

			// A background image replaces the shaded background entirely and is laid out according
			// to BackgroundImageLayout.
			if (BackgroundImage != null)
			{
				switch (this.BackgroundImageLayout)
				{
					case ImageLayout.Tile:
						TextureBrush BackgroundBrush = new TextureBrush(this.BackgroundImage);
						g.FillRectangle(BackgroundBrush, this.ClientRectangle);
						BackgroundBrush.Dispose();
						break;
					case ImageLayout.None:
						g.DrawImage(this.BackgroundImage, 0, 0, this.BackgroundImage.Width, this.BackgroundImage.Height);
						break;
					case ImageLayout.Stretch:
						g.DrawImage(this.BackgroundImage, 0, 0, this.Width, this.Height);
						break;
					case ImageLayout.Center:
						// Centers the image at its own size using integer division, so odd
						// differences round toward the top-left.
						g.DrawImage(this.BackgroundImage, this.Width / 2 - this.BackgroundImage.Width / 2, this.Height / 2 - this.BackgroundImage.Height / 2, this.BackgroundImage.Width, this.BackgroundImage.Height);
						break;
					case ImageLayout.Zoom:
						float NewWidth = 0;
						float NewHeight = 0;
						int XPos = 0;
						int YPos = 0;
						// Fits the whole image inside the control and centers it on the other
						// axis. For example, a 200 by 100 image (ratio 0.5) in a 400 by 72 control
						// (ratio 0.18) takes the second branch: height 72, width 144, drawn from x
						// 128.
						float ImageRatio = (float)this.BackgroundImage.Height / this.BackgroundImage.Width;
						float ControlRatio = (float)this.Height / this.Width;
						if (ImageRatio < ControlRatio)
						{
							NewWidth = this.Width;
							NewHeight = NewWidth * ImageRatio;
							XPos = 0;
							YPos = (int)(this.Height / 2 - NewHeight / 2);
						}
						else
						{
							NewHeight = this.Height;
							NewWidth = NewHeight / ImageRatio;
							XPos = (int)(this.Width / 2 - NewWidth / 2);
							YPos = 0;
						}
						g.DrawImage(this.BackgroundImage, XPos, YPos, NewWidth, NewHeight);
						break;
				}
			}
			else
			{
				// Corner and Center origins use a path gradient over the client rectangle, with
				// the shading color at the chosen point fading out to BackColor at the rectangle's
				// edge.
				if (m_BackShadingOrigin == BackShadingOrigins.TopLeft || m_BackShadingOrigin == BackShadingOrigins.TopRight || m_BackShadingOrigin == BackShadingOrigins.BottomLeft || m_BackShadingOrigin == BackShadingOrigins.BottomRight || m_BackShadingOrigin == BackShadingOrigins.Center)
				{
					Color[] surroundColors = { this.BackColor };
					GraphicsPath BackPath = new GraphicsPath();
					BackPath.AddRectangle(this.ClientRectangle);
					PathGradientBrush BackBrush = new PathGradientBrush(BackPath);
					BackBrush.CenterColor = m_BackShadingColor;
					BackBrush.SurroundColors = surroundColors;
					if (m_BackShadingOrigin == BackShadingOrigins.TopLeft)
					{
						BackBrush.CenterPoint = new PointF(0, 0);
					}
					else if (m_BackShadingOrigin == BackShadingOrigins.TopRight)
					{
						BackBrush.CenterPoint = new PointF(this.Width, 0);
					}
					else if (m_BackShadingOrigin == BackShadingOrigins.BottomRight)
					{
						BackBrush.CenterPoint = new PointF(this.Width, this.Height);
					}
					else if (m_BackShadingOrigin == BackShadingOrigins.BottomLeft)
					{
						BackBrush.CenterPoint = new PointF(0, this.Height);
					}
					else if (m_BackShadingOrigin == BackShadingOrigins.Center)
					{
						BackBrush.CenterPoint = new PointF(this.Width / 2, this.Height / 2);
					}

					g.FillRectangle(BackBrush, this.ClientRectangle);

					BackBrush.Dispose();
					BackPath.Dispose();
				}
				else
				{
					// Side origins use a linear gradient; the angle points the gradient toward the
					// named side, so the shading color sits on that side. For example, 270 degrees
					// puts BackColor at the bottom and the shading color at the top.
					LinearGradientBrush BackBrush = null;
					if (m_BackShadingOrigin == BackShadingOrigins.Top)
					{
						BackBrush = new LinearGradientBrush(this.ClientRectangle, this.BackColor, m_BackShadingColor, 270f);
					}
					else if (m_BackShadingOrigin == BackShadingOrigins.Right)
					{
						BackBrush = new LinearGradientBrush(this.ClientRectangle, this.BackColor, m_BackShadingColor, 0f);
					}
					else if (m_BackShadingOrigin == BackShadingOrigins.Bottom)
					{
						BackBrush = new LinearGradientBrush(this.ClientRectangle, this.BackColor, m_BackShadingColor, 90f);
					}
					else if (m_BackShadingOrigin == BackShadingOrigins.Left)
					{
						BackBrush = new LinearGradientBrush(this.ClientRectangle, this.BackColor, m_BackShadingColor, 180f);
					}

					g.FillRectangle(BackBrush, this.ClientRectangle);

					BackBrush.Dispose();
				}
			}

			// Gauge area is the control minus the four spacings; all later geometry is measured
			// from this rectangle.
			float GraphWidth = this.Width - m_Spacings.Left - m_Spacings.Right;
			float GraphHeight = this.Height - m_Spacings.Top - m_Spacings.Bottom;
			RectangleF GraphRect = new RectangleF(m_Spacings.Left, m_Spacings.Top, GraphWidth, GraphHeight);
			
			// The gradient is built over the whole client rectangle but only the gauge area is
			// filled, so the gauge shows the matching part of a control-wide gradient, with corner
			// points at the control's corners.
			if (m_GaugeBackShadingOrigin == BackShadingOrigins.TopLeft || m_GaugeBackShadingOrigin == BackShadingOrigins.TopRight || m_GaugeBackShadingOrigin == BackShadingOrigins.BottomLeft || m_GaugeBackShadingOrigin == BackShadingOrigins.BottomRight || m_GaugeBackShadingOrigin == BackShadingOrigins.Center)
			{
				Color[] surroundColors = { m_GaugeBackColor };
				GraphicsPath BackPath = new GraphicsPath();
				BackPath.AddRectangle(this.ClientRectangle);
				PathGradientBrush BackBrush = new PathGradientBrush(BackPath);
				BackBrush.CenterColor = m_GaugeBackShadingColor;
				BackBrush.SurroundColors = surroundColors;
				if (m_GaugeBackShadingOrigin == BackShadingOrigins.TopLeft)
				{
					BackBrush.CenterPoint = new PointF(0, 0);
				}
				else if (m_GaugeBackShadingOrigin == BackShadingOrigins.TopRight)
				{
					BackBrush.CenterPoint = new PointF(this.Width, 0);
				}
				else if (m_GaugeBackShadingOrigin == BackShadingOrigins.BottomRight)
				{
					BackBrush.CenterPoint = new PointF(this.Width, this.Height);
				}
				else if (m_GaugeBackShadingOrigin == BackShadingOrigins.BottomLeft)
				{
					BackBrush.CenterPoint = new PointF(0, this.Height);
				}
				else if (m_GaugeBackShadingOrigin == BackShadingOrigins.Center)
				{
					BackBrush.CenterPoint = new PointF(this.Width / 2, this.Height / 2);
				}

				g.FillRectangle(BackBrush, GraphRect);
				BackBrush.Dispose();
				BackPath.Dispose();
			}
			else
			{
				LinearGradientBrush BackBrush = null;
				if (m_GaugeBackShadingOrigin == BackShadingOrigins.Top)
				{
					BackBrush = new LinearGradientBrush(this.ClientRectangle, m_GaugeBackColor, m_GaugeBackShadingColor, 270f);
				}
				else if (m_GaugeBackShadingOrigin == BackShadingOrigins.Right)
				{
					BackBrush = new LinearGradientBrush(this.ClientRectangle, m_GaugeBackColor, m_GaugeBackShadingColor, 0f);
				}
				else if (m_GaugeBackShadingOrigin == BackShadingOrigins.Bottom)
				{
					BackBrush = new LinearGradientBrush(this.ClientRectangle, m_GaugeBackColor, m_GaugeBackShadingColor, 90f);
				}
				else if (m_GaugeBackShadingOrigin == BackShadingOrigins.Left)
				{
					BackBrush = new LinearGradientBrush(this.ClientRectangle, m_GaugeBackColor, m_GaugeBackShadingColor, 180f);
				}

				g.FillRectangle(BackBrush, GraphRect);
				BackBrush.Dispose();
			}

			DrawingPen.Color = m_GaugeBackShadingColor;
			DrawingPen.Width = 1;
			// One-pixel frame around the gauge area, drawn in the gauge shading color.
			g.DrawRectangle(DrawingPen, GraphRect.X, GraphRect.Y, GraphRect.Width, GraphRect.Height);

			// Ticks are drawn from the left edge at every Interval until the value passes
			// MaxValue, moving the same pixel step each time. With range 0 to 100, an interval of
			// 5 and a 380-pixel gauge, that is 21 ticks 19 pixels apart. Interval must be positive
			// for the loop to end.
			if (m_MinorIndexFormat.Visible && m_MinorIndexFormat.ZOrder == ZOrders.Under)
			{
				float PosInterval = m_MinorIndexFormat.Interval / (m_Max - m_Min) * GraphRect.Width;
				float XPos = GraphRect.Left;
				float YPos = GraphRect.Top;
				float Length = GraphRect.Height * m_MinorIndexFormat.m_LengthPct;
				DrawingPen.Color = m_MinorIndexFormat.Color;
				DrawingPen.Width = m_MinorIndexFormat.Thickness;
				for (float i = m_Min; i <= m_Max; i += m_MinorIndexFormat.Interval)
				{
					// Far ticks hang from the top edge, Near ticks rise from the bottom edge and
					// Center ticks are centered; the length is a fraction of the gauge height.
					if (m_MinorIndexFormat.Alignment == IndexAlignments.Far)
					{
						g.DrawLine(DrawingPen, XPos, YPos, XPos, YPos + Length);
					}
					else if (m_MinorIndexFormat.Alignment == IndexAlignments.Near)
					{
						g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height - Length, XPos, YPos + GraphRect.Height);
					}
					else if (m_MinorIndexFormat.Alignment == IndexAlignments.Center)
					{
						g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height / 2 - Length / 2, XPos, YPos + GraphRect.Height / 2 + Length / 2);
					}

					XPos += PosInterval;
				}
			}
			
			if (m_MajorIndexFormat.Visible && m_MajorIndexFormat.ZOrder == ZOrders.Under)
			{
				float PosInterval = m_MajorIndexFormat.Interval / (m_Max - m_Min) * GraphRect.Width;
				float XPos = GraphRect.Left;
				float YPos = GraphRect.Top;
				float Length = GraphRect.Height * m_MajorIndexFormat.m_LengthPct;
				DrawingPen.Color = m_MajorIndexFormat.Color;
				DrawingPen.Width = m_MajorIndexFormat.Thickness;
				for (float i = m_Min; i <= m_Max; i += m_MajorIndexFormat.Interval)
				{
					if (m_MajorIndexFormat.Alignment == IndexAlignments.Far)
					{
						g.DrawLine(DrawingPen, XPos, YPos, XPos, YPos + Length);
					}
					else if (m_MajorIndexFormat.Alignment == IndexAlignments.Near)
					{
						g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height - Length, XPos, YPos + GraphRect.Height);
					}
					else if (m_MajorIndexFormat.Alignment == IndexAlignments.Center)
					{
						g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height / 2 - Length / 2, XPos, YPos + GraphRect.Height / 2 + Length / 2);
					}

					XPos += PosInterval;
				}
			 }

			// The zero tick is drawn only when the range includes negative values, at the pixel
			// offset of zero from the left edge; for -50 to 50 in 380 pixels, that is 190.
			if (m_Min < 0 && m_ZeroIndexFormat.Visible && m_ZeroIndexFormat.ZOrder == ZOrders.Under)
			{
				float XPos = System.Math.Abs(m_Min) / (m_Max - m_Min) * GraphRect.Width + GraphRect.Left;
				float YPos = GraphRect.Top;
				float Length = GraphRect.Height * m_ZeroIndexFormat.m_LengthPct;
				DrawingPen.Color = m_ZeroIndexFormat.Color;
				DrawingPen.Width = m_ZeroIndexFormat.Thickness;
				if (m_ZeroIndexFormat.Alignment == IndexAlignments.Far)
				{
					g.DrawLine(DrawingPen, XPos, YPos, XPos, YPos + Length);
				}
				else if (m_ZeroIndexFormat.Alignment == IndexAlignments.Near)
				{
					g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height - Length, XPos, YPos + GraphRect.Height);
				}
				else if (m_ZeroIndexFormat.Alignment == IndexAlignments.Center)
				{
					g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height / 2 - Length / 2, XPos, YPos + GraphRect.Height / 2 + Length / 2);
				}
			}


			if (m_Type == Types.Bar)
			{
				// The bar grows from the zero point, or from the left edge when MinValue is 0 or
				// more. A negative value extends it to the left of zero.
				float Adjustment = System.Math.Max(-m_Min, 0) / (m_Max - m_Min) * GraphRect.Width;
				// The bar's length is the distance from its start (zero, or MinValue when that is
				// positive) to the value. For example, with -50 to 50 in 380 pixels and a value of
				// -20, Adjustment is 190 and Width is 76. The bar is then moved left below and
				// spans 114 to 190 from the left spacing.
				float Width = System.Math.Abs(m_Value - System.Math.Max(m_Min, 0)) / (m_Max - m_Min) * GraphRect.Width;
				float Height = GraphHeight * m_BarFormat.m_ThicknessPct;
				// Vertically centered bar whose thickness is a fraction of the gauge height.
				float YPos = m_Spacings.Top + GraphRect.Height / 2 - Height / 2; 
				float XPos = m_Spacings.Left + Adjustment;

				if (m_Value < 0)
				{
					XPos = XPos - Width;
				}

				// A zero-width bar, for a value at the start point, is skipped rather than drawn
				// with an empty gradient rectangle.
				if (Width > 0)
				{
					RectangleF BarRect = new RectangleF(XPos, YPos, Width, Height);
					Brush BarBrush;
					// The gradient runs downward from the highlight color to the main color, and
					// both colors take the format's Opacity as their alpha.
					BarBrush = new LinearGradientBrush(BarRect, Color.FromArgb(m_BarFormat.Opacity, m_BarFormat.HighlightColor.R, m_BarFormat.HighlightColor.G, m_BarFormat.HighlightColor.B), Color.FromArgb(m_BarFormat.Opacity, m_BarFormat.Color.R, m_BarFormat.Color.G, m_BarFormat.Color.B), 90f);
					g.FillRectangle(BarBrush, BarRect);
					BarBrush.Dispose();
				}
			}
			else
			{
				Brush NeedleBrush = null;
				Color HighlightColor, MainColor;
			
				HighlightColor = Color.FromArgb(m_NeedleFormat.Opacity, m_NeedleFormat.HighlightColor.R, m_NeedleFormat.HighlightColor.G, m_NeedleFormat.HighlightColor.B);
				MainColor = Color.FromArgb(m_NeedleFormat.Opacity, m_NeedleFormat.Color.R, m_NeedleFormat.Color.G, m_NeedleFormat.Color.B);
				// The gradient runs across the needle's width, using needlerect as its bounds.
				NeedleBrush = new LinearGradientBrush(needlerect, HighlightColor, MainColor, 0f);
				ColorBlend cb = new ColorBlend();

				if (m_NeedleFormat.Shape == NeedleShapes.Pointed)
				{
					// Pointed needles get a sharp break at the middle, main-to-highlight on each
					// half, so the two faces of the point shade differently. Plain needles shade
					// from main to a highlight at 40 percent and back to main.
					cb.Colors = new Color[] {MainColor, HighlightColor, MainColor, HighlightColor};
					cb.Positions = new float[] { 0f, .5f, .5f, 1f };
				}
				else
				{
					cb.Colors = new Color[] {MainColor, HighlightColor, MainColor};
					cb.Positions = new float[] { 0f, .4f, 1f };
				}
				((LinearGradientBrush)NeedleBrush).InterpolationColors = cb;
				g.FillPath(NeedleBrush, needlepath);

				DrawingPen.Color = m_NeedleFormat.Color;
				DrawingPen.Width = 1f;
				// Outlined in the solid main color at full opacity, so the edge stays visible when
				// Opacity is low.
				g.DrawPath(DrawingPen, needlepath);
				NeedleBrush.Dispose();
			}

			if (m_MinorIndexFormat.Visible && m_MinorIndexFormat.ZOrder == ZOrders.Over)
			{
				float PosInterval = m_MinorIndexFormat.Interval / (m_Max - m_Min) * GraphRect.Width;
				float XPos = GraphRect.Left;
				float YPos = GraphRect.Top;
				float Length = GraphRect.Height * m_MinorIndexFormat.m_LengthPct;
				DrawingPen.Color = m_MinorIndexFormat.Color;
				DrawingPen.Width = m_MinorIndexFormat.Thickness;
				for (float i = m_Min; i <= m_Max; i += m_MinorIndexFormat.Interval)
				{
					if (m_MinorIndexFormat.Alignment == IndexAlignments.Far)
					{
						g.DrawLine(DrawingPen, XPos, YPos, XPos, YPos + Length);
					}
					else if (m_MinorIndexFormat.Alignment == IndexAlignments.Near)
					{
						g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height - Length, XPos, YPos + GraphRect.Height);
					}
					else if (m_MinorIndexFormat.Alignment == IndexAlignments.Center)
					{
						g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height / 2 - Length / 2, XPos, YPos + GraphRect.Height / 2 + Length / 2);
					}

					XPos += PosInterval;
				}
			}

			if (m_MajorIndexFormat.Visible && m_MajorIndexFormat.ZOrder == ZOrders.Over)
			{
				float PosInterval = m_MajorIndexFormat.Interval / (m_Max - m_Min) * GraphRect.Width;
				float XPos = GraphRect.Left;
				float YPos = GraphRect.Top;
				float Length = GraphRect.Height * m_MajorIndexFormat.m_LengthPct;
				DrawingPen.Color = m_MajorIndexFormat.Color;
				DrawingPen.Width = m_MajorIndexFormat.Thickness;
				for (float i = m_Min; i <= m_Max; i += m_MajorIndexFormat.Interval)
				{
					if (m_MajorIndexFormat.Alignment == IndexAlignments.Far)
					{
						g.DrawLine(DrawingPen, XPos, YPos, XPos, YPos + Length);
					}
					else if (m_MajorIndexFormat.Alignment == IndexAlignments.Near)
					{
						g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height - Length, XPos, YPos + GraphRect.Height);
					}
					else if (m_MajorIndexFormat.Alignment == IndexAlignments.Center)
					{
						g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height / 2 - Length / 2, XPos, YPos + GraphRect.Height / 2 + Length / 2);
					}

					XPos += PosInterval;
				}
			}

			if (m_Min < 0 && m_ZeroIndexFormat.Visible && m_ZeroIndexFormat.ZOrder == ZOrders.Over)
			{
				float XPos = System.Math.Abs(m_Min) / (m_Max - m_Min) * GraphRect.Width + GraphRect.Left;
				float YPos = GraphRect.Top;
				float Length = GraphRect.Height * m_ZeroIndexFormat.m_LengthPct;
				DrawingPen.Color = m_ZeroIndexFormat.Color;
				DrawingPen.Width = m_ZeroIndexFormat.Thickness;
				if (m_ZeroIndexFormat.Alignment == IndexAlignments.Far)
				{
					g.DrawLine(DrawingPen, XPos, YPos, XPos, YPos + Length);
				}
				else if (m_ZeroIndexFormat.Alignment == IndexAlignments.Near)
				{
					g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height - Length, XPos, YPos + GraphRect.Height);
				}
				else if (m_ZeroIndexFormat.Alignment == IndexAlignments.Center)
				{
					g.DrawLine(DrawingPen, XPos, YPos + GraphRect.Height / 2 - Length / 2, XPos, YPos + GraphRect.Height / 2 + Length / 2);
				}
			}

			// Index numbers go under the gauge area at each major interval, even if the major
			// ticks themselves are hidden. Left alignment ends the text at the tick, Center
			// centers it on the tick and Right starts it at the tick.
			if (m_IndexNumbersTextFormat.Visible)
			{
				float XInterval = m_MajorIndexFormat.Interval / (m_Max - m_Min) * GraphRect.Width;
				float XPos = GraphRect.Left;
				float YPos = GraphRect.Top + GraphRect.Height;
				SolidBrush IndexNumbersBrush = new SolidBrush(m_IndexNumbersTextFormat.Color);
				string IndexNumbersText = "";
				for (float i = m_Min; i <= m_Max; i += m_MajorIndexFormat.Interval)
				{
					// Formatted with the default float ToString, so it follows the current
					// culture.
					IndexNumbersText = i.ToString();
					if (m_IndexNumbersTextFormat.Alignment == TextAlignments.Left)
					{
						g.DrawString(IndexNumbersText, m_IndexNumbersTextFormat.Font, IndexNumbersBrush, XPos - g.MeasureString(IndexNumbersText, m_IndexNumbersTextFormat.Font).Width, YPos);
					}
					else if (m_IndexNumbersTextFormat.Alignment == TextAlignments.Center)
					{
						g.DrawString(IndexNumbersText, m_IndexNumbersTextFormat.Font, IndexNumbersBrush, XPos - g.MeasureString(IndexNumbersText, m_IndexNumbersTextFormat.Font).Width / 2, YPos);
					}
					else if (m_IndexNumbersTextFormat.Alignment == TextAlignments.Right)
					{
						g.DrawString(IndexNumbersText, m_IndexNumbersTextFormat.Font, IndexNumbersBrush, XPos, YPos);
					}
					XPos += XInterval;
				}
				IndexNumbersBrush.Dispose();
			}

			// The header is drawn 3 pixels from the top of the control. Each alignment is tested
			// on its own, and XPos stays 0 when none of them matches.
			if (m_HeaderText != "" && m_HeaderTextFormat.Visible)
			{
				float XPos = 0;
				if (m_HeaderTextFormat.Alignment == TextAlignments.Left)
				{
					XPos = GraphRect.Left;
				}
				if (m_HeaderTextFormat.Alignment == TextAlignments.Right)
				{
					XPos = GraphRect.Left + GraphRect.Width - g.MeasureString(m_HeaderText, m_HeaderTextFormat.Font).Width;
				}
				if (m_HeaderTextFormat.Alignment == TextAlignments.Center)
				{
					XPos = GraphRect.Left + GraphRect.Width / 2 - g.MeasureString(m_HeaderText, m_HeaderTextFormat.Font).Width / 2;
				}
					
				SolidBrush HeaderBrush = new SolidBrush(m_HeaderTextFormat.Color);
				g.DrawString(m_HeaderText, m_HeaderTextFormat.Font, HeaderBrush, XPos, 3);
				HeaderBrush.Dispose();
			}

			if (m_FooterText != "" && m_FooterTextFormat.Visible)
			{
				// The measured height puts the footer's bottom 3 pixels above the control's bottom
				// edge.
				float StringHeight = g.MeasureString(m_FooterText, m_FooterTextFormat.Font).Height;
				float XPos = 0;
				if (m_FooterTextFormat.Alignment == TextAlignments.Left)
				{
					XPos = GraphRect.Left;
				}
				if (m_FooterTextFormat.Alignment == TextAlignments.Right)
				{
					XPos = GraphRect.Left + GraphRect.Width - g.MeasureString(m_FooterText, m_FooterTextFormat.Font).Width;
				}
				if (m_FooterTextFormat.Alignment == TextAlignments.Center)
				{
					XPos = GraphRect.Left + GraphRect.Width / 2 - g.MeasureString(m_FooterText, m_FooterTextFormat.Font).Width / 2;
				}
					
				SolidBrush FooterBrush = new SolidBrush(m_FooterTextFormat.Color);
				g.DrawString(m_FooterText, m_FooterTextFormat.Font, FooterBrush, XPos, this.Height - StringHeight - 3);
				FooterBrush.Dispose();
			}

			// Anti-aliasing is turned off so the border's one-pixel lines come out sharp.
			g.SmoothingMode = SmoothingMode.Default;

			if (m_BorderStyle == BorderStyle.FixedSingle)
			{
				DrawingPen.Color = SystemColors.WindowFrame;
				DrawingPen.Width = 1.0f;
				g.DrawLine(DrawingPen, 0, 0, this.Width, 0);
				g.DrawLine(DrawingPen, 0, 0, 0, this.Height);
				g.DrawLine(DrawingPen, this.Width - 1, 0, this.Width - 1, this.Height);
				g.DrawLine(DrawingPen, 0, this.Height - 1, this.Width, this.Height - 1);
			}
			else if (m_BorderStyle == BorderStyle.Fixed3D)
			{
				DrawingPen.Color = SystemColors.ControlDark;
				DrawingPen.Width = 1.0f;
				g.DrawLine(DrawingPen, 0, 0, this.Width, 0);
				g.DrawLine(DrawingPen, 0, 0, 0, this.Height);
				DrawingPen.Color = SystemColors.WindowFrame;
				g.DrawLine(DrawingPen, 1, 1, this.Width, 1);
				g.DrawLine(DrawingPen, 1, 1, 1, this.Height);
				DrawingPen.Color = SystemColors.ControlLight;
				g.DrawLine(DrawingPen, this.Width - 2, 1, this.Width - 2, this.Height);
				g.DrawLine(DrawingPen, 1, this.Height - 2, this.Width, this.Height - 2);
				DrawingPen.Color = SystemColors.ControlLightLight;
				g.DrawLine(DrawingPen, 0, this.Height - 1, this.Width, this.Height - 1);
				g.DrawLine(DrawingPen, this.Width - 1, 0, this.Width - 1, this.Height);
			}

			DrawingPen.Dispose();
		}

		/// <summary>
		/// Shows an OK/Cancel message box saying the build is unlicensed; choosing OK opens a
		/// purchase web page in the default browser through Process.Start.
		/// </summary>
		private void ShowUnlicensedDialog()
		{
			DialogResult result = MessageBox.Show("This is an unlicensed evaluation version of Prinelix Linear Gauge\n\nTo purchase a license please go to www.prinelix.example", "Prinelix Linear Gauge - Unlicensed", MessageBoxButtons.OKCancel);
			if (result == DialogResult.OK)
				Process.Start("http://www.prinelix.example");
		}

		/// <summary>
		/// Shared handler for Resize and for every format object's change event. It rebuilds the
		/// needle geometry before asking for a full repaint, because painting reads the cached
		/// paths.
		/// </summary>
		private void OnPaintRequired(object sender, EventArgs e)
		{
			CalculateNeedleRect();
			Invalidate();
		}

		private void LinearGauge_Load(object sender, EventArgs e)
		{
		}
	}


}
