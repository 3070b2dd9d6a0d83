/*
 * GDI+ drawing helpers for 3D text, bevel borders, and shape outlines and fills. Shape geometry
 * comes from ShapeGenerator.GenerateShape as a GraphicsPath, which every shape method disposes
 * after use. The Color overloads create a pen or brush, pass it to the Pen or Brush overload, and
 * then dispose it. FillShapeButton chooses a flat, linear-gradient or radial 3D fill. Both
 * gradient fills get their darker tones from ScaleColor.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace JalveVex.Windows.Forms.Magnetic
{
	internal class Painter
	{
		public static void PaintText3D(Graphics g, string text, Text3D text3D, Font font, Brush brush, Rectangle txtRect, StringFormat format)
		{
			// Draw order matters. The shadow at offset (2,2) is drawn first, then the highlight at
			// (1,1), and the main text last. Each later layer covers most of the earlier one, so
			// only the offset edges show.
			if (text3D.Shadow)
			{
				Rectangle shRect = new Rectangle(new Point(txtRect.X + 2, txtRect.Y + 2), txtRect.Size);
				using (Brush shadowBrush = new SolidBrush(text3D.ShadowColor))
					g.DrawString(text, font, shadowBrush, shRect, format);
			}
			if (text3D.Highlight)
			{
				Rectangle hlRect = new Rectangle(new Point(txtRect.X + 1, txtRect.Y + 1), txtRect.Size);
				using (Brush highlightBrush = new SolidBrush(text3D.HighlightColor))
					g.DrawString(text, font, highlightBrush, hlRect, format);
			}
			g.DrawString(text, font, brush, txtRect, format);
		}

		#region BevelStyle
		public static void PaintBevel(Graphics g, BevelStyles style, Rectangle rect)
		{
			if (BevelStyles.None != style)
			{
				Point topLeft = rect.Location;
				// Location plus Size is one past the last pixel, so the right and bottom lines
				// land on rect.Right and rect.Bottom. Callers that want the border inside the area
				// shrink the rectangle by one first, as PostCode does.
				Point bottomRight = rect.Location + rect.Size;

				Pen ltPen = SystemPens.ControlLightLight;
				Pen dkPen = SystemPens.ControlDark;

				Pen outerTL = Pens.Black;
				Pen outerBR = Pens.Black;

				switch (style)
				{
				case BevelStyles.Flat:
					outerTL = dkPen;
					outerBR = dkPen;
					break;
				case BevelStyles.Single:
					outerTL = Pens.Black;
					outerBR = Pens.Black;
					break;
				case BevelStyles.Double:
					outerTL = Pens.Black;
					outerBR = Pens.Black;					
					break;
				case BevelStyles.Lowered:
					outerTL = dkPen;
					outerBR = ltPen;
					break;
				case BevelStyles.Raised:
					outerTL = ltPen;
					outerBR = dkPen;
					break;
				case BevelStyles.DoubleLowered:
					outerTL = dkPen;
					outerBR = ltPen;
					break;
				case BevelStyles.DoubleRaised:
					outerTL = ltPen;
					outerBR = dkPen;
					break;
				case BevelStyles.FrameLowered:
					outerTL = dkPen;
					outerBR = ltPen;
					break;
				case BevelStyles.FrameRaised:
					outerTL = ltPen;
					outerBR = dkPen;
					break;
				}

				g.DrawLine(outerTL, topLeft.X, topLeft.Y, topLeft.X, bottomRight.Y);
				g.DrawLine(outerTL, topLeft.X, topLeft.Y, bottomRight.X, topLeft.Y);
				g.DrawLine(outerBR, topLeft.X, bottomRight.Y, bottomRight.X, bottomRight.Y);
				g.DrawLine(outerBR, bottomRight.X, topLeft.Y, bottomRight.X, bottomRight.Y);

				// Only the double and frame styles draw a second ring. Every other style returns
				// after the outer ring.
				switch (style)
				{
				default:
					return;
				case BevelStyles.Double:
				case BevelStyles.DoubleRaised:
				case BevelStyles.DoubleLowered:
				case BevelStyles.FrameLowered:
				case BevelStyles.FrameRaised:
					break;
				}

				// Frame styles swap the pens so the inner ring is shaded opposite to the outer
				// one. Double styles repeat the outer shading.
				if (style == BevelStyles.FrameLowered || style == BevelStyles.FrameRaised)
				{
					Pen t = outerTL;
					outerTL = outerBR;
					outerBR = t;
				}

				// The inner ring is inset by one pixel on each side. For rect (0,0,10,10) the
				// outer lines sit at 0 and 10, and the inner lines at 1 and 9.
				topLeft.X += 1;
				topLeft.Y += 1;
				bottomRight.X -= 1;
				bottomRight.Y -= 1;

				g.DrawLine(outerTL, topLeft.X, topLeft.Y, topLeft.X, bottomRight.Y);
				g.DrawLine(outerTL, topLeft.X, topLeft.Y, bottomRight.X, topLeft.Y);
				g.DrawLine(outerBR, topLeft.X, bottomRight.Y, bottomRight.X, bottomRight.Y);
				g.DrawLine(outerBR, bottomRight.X, topLeft.Y, bottomRight.X, bottomRight.Y);
			}
		} 
		#endregion

		#region DrawShape

		/// <summary>
		/// Each channel is multiplied and truncated, and only the upper bound is clamped. For
		/// example, (200,100,50) at 0.6 gives (120,60,30). Color.FromArgb with three arguments
		/// makes the result fully opaque.
		/// </summary>
		public static Color ScaleColor(Color sourceColor, float scale)
		{
			int r = (int)(sourceColor.R * scale);
			int g = (int)(sourceColor.G * scale);
			int b = (int)(sourceColor.B * scale);
			
			if (r>255) r = 255;
			if (g>255) g = 255;
			if (b>255) b = 255;

			return Color.FromArgb(r, g, b);
		}

		public static void DrawShape(Graphics g, Rectangle rect, ShapeKinds shape, Pen pen)
		{
			using (GraphicsPath path = ShapeGenerator.GenerateShape(shape, rect))
				g.DrawPath(pen, path);
		}

		public static void DrawShape(Graphics g, Rectangle rect, ShapeKinds shape, Color color)
		{
			using (Pen pen = new Pen(color))
				DrawShape(g, rect, shape, pen);
		}

		public static void FillShape(Graphics g, Rectangle rect, ShapeKinds shape, Brush brush)
		{
			using (GraphicsPath path = ShapeGenerator.GenerateShape(shape, rect))
				g.FillPath(brush, path);
		}

		public static void FillShape(Graphics g, Rectangle rect, ShapeKinds shape, Color color)
		{
			using (Brush brush = new SolidBrush(color))
				FillShape(g, rect, shape, brush);
		}

		/// <summary>
		/// Draws a vertical gradient from the colour at the top to 60 percent of it at the bottom.
		/// Invert puts the dark tone at the top.
		/// </summary>
		public static void FillShapeGradient(Graphics g, Rectangle rect, ShapeKinds shape, Color color, bool invert)
		{
			Brush gradientBrush;
			if (invert)
				gradientBrush = new LinearGradientBrush(rect, ScaleColor(color, 0.6f), color, LinearGradientMode.Vertical);
			else
				gradientBrush = new LinearGradientBrush(rect, color, ScaleColor(color, 0.6f), LinearGradientMode.Vertical);
			Painter.FillShape(g, rect, shape, gradientBrush);
			gradientBrush.Dispose();
		}

		public static void FillShape3D(Graphics g, Rectangle rect, ShapeKinds shape, Color color, bool invert)
		{
			// The path-gradient rectangle is enlarged and shifted so that its centre, which
			// carries the full colour, lies off the shape's centre. For a 100x40 rect at (0,0),
			// the normal case gives X -60, Y -24, size 185x74, centre (32.5,13), which is up-left.
			// Invert gives X -20, Y -8, size 200x80, centre (80,32), which is down-right.
			Rectangle gradientRect = rect;
			if (invert)
			{
				gradientRect.X -= (int)(gradientRect.Width * 0.2f);
				gradientRect.Y -= (int)(gradientRect.Height * 0.2f);
				gradientRect.Height = (int)(gradientRect.Height * 2.0f);
				gradientRect.Width = (int)(gradientRect.Width * 2.0f);
			}
			else
			{
				gradientRect.X -= (int)(gradientRect.Width * 0.6f);
				gradientRect.Y -= (int)(gradientRect.Height * 0.6f);
				gradientRect.Height = (int)(gradientRect.Height * 1.85f);
				gradientRect.Width = (int)(gradientRect.Width * 1.85f);
			}
			// Only an ellipse keeps its own outline as the gradient path; every other shape uses a
			// rectangle. The brush is then applied only inside the real shape's path.
			ShapeKinds pathShape = ShapeKinds.Rectangle;
			if (ShapeKinds.Ellipse == shape)
				pathShape = ShapeKinds.Ellipse;
			using (GraphicsPath path = ShapeGenerator.GenerateShape(pathShape, gradientRect))
			using (PathGradientBrush roundBrush = new PathGradientBrush(path))
			{
				roundBrush.CenterColor = color;
				// The edges fade to half the colour's brightness.
				roundBrush.SurroundColors = new Color[] { ScaleColor(color, 0.5f) };
				FillShape(g, rect, shape, roundBrush);
			}
		}

		public static void FillShapeButton(Graphics g, Rectangle rect, ButtonFaceStyle style, ShapeKinds shape, Color color, bool invert)
		{
			// Any other style paints nothing.
			switch (style)
			{
			case ButtonFaceStyle.Flat:
				FillShape(g, rect, shape, color);
				break;
			case ButtonFaceStyle.Gradient:
				FillShapeGradient(g, rect, shape, color, invert);
				break;
			case ButtonFaceStyle.Gradient3D:
				Painter.FillShape3D(g, rect, shape, color, invert);
				break;
			}
		}
		#endregion
	}
}
