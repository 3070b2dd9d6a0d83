/*
 * Describes and paints a nine-segment digit display: seven straight segments plus two diagonals.
 * PaintString maps each character to a set of lit segments with GetSegments, and PaintDigit walks
 * the nine bits. For each bit, PaintSegment draws the matching line, solid in the active colour
 * when lit and dotted in the inactive colour when not. Size, spacing, colour and antialias
 * settings are plain fields read at paint time. PostCodeDisplayConverter lets the designer show
 * the object as WidthxHeight, expand its properties and rebuild it from edited values.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace JalveVex.Windows.Forms.Magnetic
{
	[TypeConverter(typeof(PostCodeDisplayConverter))]
	public class PostCodeDisplay
	{
		/// <summary>
		/// Bit n of each flag matches case n in PaintSegment, so the bit value, not the declaration
		/// order, decides which line a flag lights. All sets all nine bits.
		/// </summary>
		[Flags]
		private enum Segments
		{
			None = 0,
			LeftTop = 1 << 2,
			Top = 1 << 0,
			RightTop = 1 << 3,
			LeftBottom = 1 << 4,
			Middle = 1 << 6,
			RightBottom = 1 << 5,
			Bottom = 1 << 1,
			TopSlash = 1 << 7,
			BottomSlash = 1 << 8,
			All = 511
		};

		/// <summary>
		/// Characters other than digits and '-' return None. Spaces or letters therefore still take
		/// a cell, with all nine segments dotted.
		/// </summary>
		private Segments GetSegments(char c)
		{
			switch (c)
			{
				case '0': return Segments.LeftTop | Segments.RightTop | Segments.Top | Segments.Bottom | Segments.LeftBottom | Segments.RightBottom;
				case '1': return Segments.RightTop | Segments.RightBottom | Segments.TopSlash;
				case '2': return Segments.Top | Segments.Bottom | Segments.RightTop | Segments.BottomSlash;
				case '3': return Segments.Top | Segments.Middle | Segments.TopSlash | Segments.BottomSlash;
				case '4': return Segments.LeftTop | Segments.RightTop | Segments.RightBottom | Segments.Middle;
				case '5': return Segments.Top | Segments.Bottom | Segments.LeftTop | Segments.RightBottom | Segments.Middle;
				case '6': return Segments.Bottom | Segments.LeftBottom | Segments.RightBottom | Segments.Middle | Segments.TopSlash;
				case '7': return Segments.Top | Segments.LeftBottom | Segments.TopSlash;
				case '8': return Segments.LeftTop | Segments.RightTop | Segments.Top | Segments.Bottom | Segments.LeftBottom | Segments.RightBottom | Segments.Middle;
				case '9': return Segments.LeftTop | Segments.RightTop | Segments.Top | Segments.Middle | Segments.BottomSlash;
				case '-': return Segments.Middle;
				default: return Segments.None;
			}
		}

		int digitWidth = 12, digitHeight = 24;
		int digitSpace = 3, segmentThickness = 2, segmentSpace = 1;
		bool antiAlias = false;

		Color activeColor = Color.Black, inactiveColor = Color.Black;

		private void PaintSegment(Graphics g, PointF pos, Pen p, int segment)
		{
			// halfHeight is half of DigitHeight, so y + 2 * halfHeight is the bottom edge. Cases 7
			// and 8 are the diagonals in the upper and lower halves.
			float x = pos.X, y = pos.Y, w = digitWidth, halfHeight = digitHeight / 2f;
			// halfHeight uses float division, so an odd DigitHeight such as 25 puts the middle
			// line at 12.5.
			switch (segment) 
			{
				case 0: g.DrawLine(p, x, y, x + w, y); break;
				case 1: g.DrawLine(p, x, y + 2 * halfHeight, x + w, y + 2 * halfHeight); break;
				case 2: g.DrawLine(p, x, y, x, y + halfHeight); break;
				case 3: g.DrawLine(p, x + w, y, x + w, y + halfHeight); break;
				case 4: g.DrawLine(p, x, y + halfHeight, x, y + 2 * halfHeight); break;
				case 5: g.DrawLine(p, x + w, y + halfHeight, x + w, y + 2 * halfHeight); break;
				case 6: g.DrawLine(p, x, y + halfHeight, x + w, y + halfHeight); break;
				case 7: g.DrawLine(p, x + w, y, x, y + halfHeight); break;
				case 8: g.DrawLine(p, x + w, y + halfHeight, x, y + 2 * halfHeight); break;
			}
		}
		
		private void PaintDigit(Graphics g, PointF pos, Segments digit)
		{
			int val = (int)digit;
			using (Pen pen = new Pen(activeColor, 2))
			using (Pen dash = new Pen(inactiveColor))
			{
				pen.LineJoin = LineJoin.Round;
				dash.DashStyle = DashStyle.Dot;
				// Bits are read lowest first and shifted after each pass, so pass i tests bit i.
				// For example, '1' is 8 + 32 + 128 = 168, which lights segments 3, 5 and 7 and
				// dots the other six.
				for (int i = 0; i < 9; i++)
				{
					Pen current = (val & 1) == 1 ? pen : dash;
					PaintSegment(g, pos, current, i);
					val >>= 1;
				}
			}
		}

		public void PaintString(Graphics g, PointF pos, string text)
		{
			// The container confines the SmoothingMode change to this call. EndContainer restores
			// the caller's Graphics settings.
			GraphicsContainer currentState = g.BeginContainer();
			if (antiAlias)
				g.SmoothingMode = SmoothingMode.AntiAlias;
			foreach (char c in text)
			{
				PaintDigit(g, pos, GetSegments(c));
				// pos is a copy, so advancing it does not move the caller's point. Each character
				// advances DigitWidth plus DigitSpace, which is 15 pixels by default.
				pos.X += digitSpace + digitWidth;
			}
			g.EndContainer(currentState);
		}

		[
		Category("Appearance"),
		DefaultValue(12),
		Description("Width of partial digit")
		]
		public int DigitWidth
		{
			get
			{
				return digitWidth;
			}
			// These setters only store the value. They do not repaint a control that uses this
			// object.
			set
			{
				if (digitWidth != value)
					digitWidth = value;
			}
		}

		[
		Category("Appearance"),
		DefaultValue(24),
		Description("Height of partial digit")
		]
		public int DigitHeight
		{
			get
			{
				return digitHeight;
			}
			set
			{
				if (digitHeight != value)
					digitHeight = value;
			}
		}

		[
		Category("Appearance"),
		DefaultValue(3),
		Description("Space behind neightbours digits")
		]
		public int DigitSpace
		{
			get
			{
				return digitSpace;
			}
			set
			{
				if (digitSpace != value)
					digitSpace = value;
			}
		}

		[
		Category("Appearance"),
		DefaultValue(2),
		Description("Led segment thickness")
		]
		public int SegmentThickness
		{
			get
			{
				return segmentThickness;
			}
			set
			{
				if (segmentThickness != value)
					segmentThickness = value;
			}
		}

		[
		Category("Appearance"),
		DefaultValue(1),
		Description("Space behind led segments")
		]
		public int SegmentSpace
		{
			get
			{
				return segmentSpace;
			}
			set
			{
				if (segmentSpace != value)
					segmentSpace = value;
			}
		}

		[
		Category("Appearance"),
		DefaultValue(false),
		Description("Switch antialiasing mode for drawing digits")
		]
		public bool AntiAlias
		{
			get
			{
				return antiAlias;
			}
			set
			{
				if (antiAlias != value)
					antiAlias = value;
			}
		}

		[
		Category("Appearance"),
		DefaultValue(typeof(Color), "Black"),
		Description("Active led color")
		]
		public Color ActiveColor
		{
			get
			{
				return activeColor;
			}
			set
			{
				if (activeColor != value)
					activeColor = value;
			}
		}

		[
		Category("Appearance"),
		DefaultValue(typeof(Color), "Black"),
		Description("Ininactive led color")
		]
		public Color InactiveColor
		{
			get
			{
				return inactiveColor;
			}
			set
			{
				if (inactiveColor != value)
					inactiveColor = value;
			}
		}

	}

	public class PostCodeDisplayConverter : TypeConverter
	{
		public override object ConvertTo(ITypeDescriptorContext context, System.Globalization.CultureInfo culture, object value, Type destinationType)
		{
			// Produces the summary shown in the property grid, for example "12x24" with the
			// defaults.
			if (destinationType == typeof(string))
			{
				PostCodeDisplay display = (PostCodeDisplay)value;
				return display.DigitWidth.ToString() + 'x' + display.DigitHeight.ToString();
			}
			else
				return base.ConvertTo(context, culture, value, destinationType);
		}

		/// <summary>
		/// Returning true makes the property grid rebuild the object through CreateInstance when a
		/// nested property is edited. The new instance then goes through PostCode.Digits, whose
		/// setter repaints.
		/// </summary>
		public override bool GetCreateInstanceSupported(ITypeDescriptorContext context)
		{
			return true;
		}

		public override object CreateInstance(ITypeDescriptorContext context, System.Collections.IDictionary propertyValues)
		{
			PostCodeDisplay display = new PostCodeDisplay();
			
			// Missing keys keep the constructor defaults. Each present value is unboxed to its
			// exact type, so a value of another type throws InvalidCastException.
			if (propertyValues.Contains("DigitWidth"))
				display.DigitWidth = (int)propertyValues["DigitWidth"];
			if (propertyValues.Contains("DigitHeight"))
				display.DigitHeight = (int)propertyValues["DigitHeight"];
			if (propertyValues.Contains("DigitSpace"))
				display.DigitSpace = (int)propertyValues["DigitSpace"];
			if (propertyValues.Contains("SegmentSpace"))
				display.SegmentSpace = (int)propertyValues["SegmentSpace"];
			if (propertyValues.Contains("SegmentThickness"))
				display.SegmentThickness = (int)propertyValues["SegmentThickness"];
			if (propertyValues.Contains("ActiveColor"))
				display.ActiveColor = (Color)propertyValues["ActiveColor"];
			if (propertyValues.Contains("InactiveColor"))
				display.InactiveColor = (Color)propertyValues["InactiveColor"];
			if (propertyValues.Contains("AntiAlias"))
				display.AntiAlias = (bool)propertyValues["AntiAlias"];

			return display;
		}

		public override PropertyDescriptorCollection GetProperties(ITypeDescriptorContext context, object value, Attribute[] attributes)
		{
			// Returning PostCodeDisplay's own properties, filtered by the given attributes, lets
			// the grid expand the object into its fields.
			return TypeDescriptor.GetProperties(typeof(PostCodeDisplay), attributes);
		}

		public override bool GetPropertiesSupported(ITypeDescriptorContext context)
		{
			return true;
		}

	}
}
