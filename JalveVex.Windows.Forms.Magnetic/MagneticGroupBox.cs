/*
 * Paints a group-box frame on top of PanelBase: a horizontal caption line, single or doubled,
 * broken around the caption text, plus side and bottom edges shown only while expanded. Caption
 * text and a collapse box are drawn over it. The DoubleLine flag and the inherited BevelStyle,
 * AllowCollapse, IsCollapsed and GetCaptionHeight settings decide every geometry and pen choice.
 * OnPaint runs the frame first, then the caption, then the base painting, so later layers draw
 * over earlier ones.
 */
using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Drawing;
using System.Drawing.Design;
using System.Drawing.Drawing2D;
using System.Runtime.Remoting;
using System.Windows.Forms;
using System.Windows.Forms.Design;
using JalveVex.Windows.Forms.Magnetic;

namespace JalveVex.Windows.Forms.Magnetic
{
	/// <summary>
	/// MagneticGroupBox is user control derived from PanelBase
	/// It exposes feature useful for group bos which hold controls: collapse/expand, captions, borders...
	/// You cen use it instead of <see cref="System.Windows.Forms.GroupBox"/>
	/// It supports all standard events.
	/// </summary>
	[ToolboxBitmap(typeof(MagneticGroupBox))]
	public class MagneticGroupBox : PanelBase
	{
		/// <summary>
		/// Starts true to agree with the DefaultValue(true) attribute on DoubleLine.
		/// </summary>
		private bool doubleLine = true;

		#region DoubleLine property implementation
		/// <summary>
		/// Occurs when changed DoubleLine property
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the DoubleLine property changed")]
		public event EventHandler DoubleLineChanged;

		/// <summary>
		/// Gets or sets if has double line separator line from bottom
		/// </summary>
		[Category("Appearance")]
		[DefaultValue(true)]
		[Description("Draw double line in caption")]
		public bool DoubleLine
		{
			get
			{
				return doubleLine;
			}
			set
			{
				// Assigning the current value does nothing, so there is no repaint and no
				// DoubleLineChanged event.
				if (doubleLine != value)
				{
					doubleLine = value;
					Invalidate();
					OnDoubleLineChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Fires event DoubleLineChanged
		/// </summary>
		/// <param name="e"></param>
		protected virtual void OnDoubleLineChanged(EventArgs e)
		{
			// With no subscribers the event is null, and the check avoids calling it.
			if (DoubleLineChanged != null)
			{
				DoubleLineChanged(this, e);
			}
		}
		#endregion
		/// <summary>
		/// Fixed x offset where the left part of the caption line stops.
		/// </summary>
		private int GetCaptionLeftMargin()
		{
			return 20;
		}

		private int GetCaptionRightMargin(Graphics g)
		{
			// Where the caption line starts again after the text, for example 20 + 4 + 60 = 84 for
			// text measured 60 px wide.
			return GetCaptionLeftMargin() + 4 + (int)g.MeasureString(Text, Font).Width;
		}

		private void DrawCaption(Graphics g)
		{
			if (Text != string.Empty)
			{
				// Text starts 4 px right of where the line stops, so the line does not touch it.
				int captionLeft = GetCaptionLeftMargin() + 4;
				using (Brush brush = new SolidBrush(ForeColor))
					g.DrawString(Text, Font, brush, captionLeft, 2);
			}
			if (AllowCollapse)
			{
				// The collapse box is centred vertically in the caption and shifted 3 px right; a
				// caption height of 20 gives centre (13,10) and a 10 px box from x=8.
				Point collapseCenter = new Point(GetCaptionHeight() / 2, GetCaptionHeight() / 2);
				collapseCenter.X += 3;
				Rectangle r = new Rectangle(collapseCenter.X - 5, collapseCenter.Y - 5, 10, 10);
				g.FillRectangle(Brushes.White, r);
				g.DrawRectangle(Pens.DarkGray, r);
				g.DrawLine(Pens.Black, collapseCenter.X - 3, collapseCenter.Y, collapseCenter.X + 3, collapseCenter.Y);
				// A minus sign is always drawn; this vertical stroke turns it into a plus while
				// collapsed.
				if (IsCollapsed) g.DrawLine(Pens.Black, collapseCenter.X, collapseCenter.Y - 3, collapseCenter.X, collapseCenter.Y + 3);
			}
		}

		private void DrawBevel(Graphics g)
		{
			Rectangle r = ClientRectangle;
			// Shrinks the rectangle by 1 px so the right and bottom lines land on the last visible
			// pixel column and row.
			r.Size = r.Size - new Size(1, 1);
			if (BevelStyle != BevelStyles.None)
			{
				Point p0 = r.Location;
				Point p1 = r.Location + r.Size;
				int captionLeft = GetCaptionLeftMargin();
				int captionRight = GetCaptionRightMargin(g);
				int captionBottom = GetCaptionHeight();
				int captionLineY;
				// With a double line the caption line drops 2 px and a second line is drawn
				// doubleLineGap (4) px above it, so the pair straddles the caption middle; caption
				// height 20 gives lines at y=12 and y=8 instead of one at y=10.
				int doubleLineGap = 4;
				if (doubleLine)
					captionLineY = captionBottom / 2 + 2;
				else
					captionLineY = captionBottom / 2;
				// The top line sits at the caption line height, and the left edge begins there
				// rather than at the top.
				p0.Y += captionLineY;
				Pen raised = SystemPens.ControlLightLight;
				Pen lowered = SystemPens.ControlDark;
				Pen penl = Pens.Black;
				Pen penr = Pens.Black;
				// penl draws the top and left edges and penr the bottom and right; unequal pens
				// give the raised or lowered look.
				switch (BevelStyle)
				{
					case BevelStyles.Flat:
						penl = lowered;
						penr = lowered;
						break;
					case BevelStyles.Single:
						penl = Pens.Black;
						penr = Pens.Black;
						break;
					case BevelStyles.Double:
						penl = Pens.Black;
						penr = Pens.Black;
						break;
					case BevelStyles.Lowered:
						penl = lowered;
						penr = raised;
						break;
					case BevelStyles.Raised:
						penl = raised;
						penr = lowered;
						break;
					case BevelStyles.DoubleLowered:
						penl = lowered;
						penr = raised;
						break;
					case BevelStyles.DoubleRaised:
						penl = raised;
						penr = lowered;
						break;
					case BevelStyles.FrameLowered:
						penl = lowered;
						penr = raised;
						break;
					case BevelStyles.FrameRaised:
						penl = raised;
						penr = lowered;
						break;
				}
				// The top line is drawn as two pieces, leaving the gap from captionLeft to
				// captionRight for the text.
				g.DrawLine(penl, p0.X, p0.Y, p0.X + captionLeft, p0.Y);
				g.DrawLine(penl, p0.X + captionRight, p0.Y, p1.X, p0.Y);
				if (doubleLine)
				{
					g.DrawLine(penl, p0.X, p0.Y - doubleLineGap, p0.X + captionLeft, p0.Y - doubleLineGap);
					g.DrawLine(penl, p0.X + captionRight, p0.Y - doubleLineGap, p1.X, p0.Y - doubleLineGap);
				}

				// When collapsed, only the caption line or lines remain.
				if (!IsCollapsed)
				{
					g.DrawLine(penl, p0.X, p0.Y, p0.X, p1.Y);
					g.DrawLine(penr, p0.X, p1.Y, p1.X, p1.Y);
					g.DrawLine(penr, p1.X, p0.Y, p1.X, p1.Y);
				}
				// These styles add a second frame 1 px inside the first.
				if (BevelStyle == BevelStyles.Double || BevelStyle == BevelStyles.DoubleRaised || BevelStyle == BevelStyles.DoubleLowered || BevelStyle == BevelStyles.FrameLowered || BevelStyle == BevelStyles.FrameRaised)
				{
					// Frame styles swap the pens so the inner frame has the opposite shading to
					// the outer one.
					if (BevelStyle == BevelStyles.FrameLowered || BevelStyle == BevelStyles.FrameRaised)
					{
						Pen pen = penl;
						penl = penr;
						penr = pen;
					}
					// Moves the corners 1 px inward on every side for the inner frame.
					p0.X += 1;
					p0.Y += 1;
					p1.X -= 1;
					p1.Y -= 1;
					g.DrawLine(penl, p0.X, p0.Y, p0.X + captionLeft, p0.Y);
					g.DrawLine(penl, p0.X + captionRight, p0.Y, p1.X, p0.Y);
					if (!IsCollapsed)
					{
						g.DrawLine(penl, p0.X, p0.Y, p0.X, p1.Y);
						g.DrawLine(penr, p0.X, p1.Y, p1.X, p1.Y);
						g.DrawLine(penr, p1.X, p0.Y, p1.X, p1.Y);
					}
					if (doubleLine)
					{
						g.DrawLine(penl, p0.X, p0.Y - doubleLineGap, p0.X + captionLeft, p0.Y - doubleLineGap);
						g.DrawLine(penl, p0.X + captionRight, p0.Y - doubleLineGap, p1.X, p0.Y - doubleLineGap);
					}
				}
			}
		}

		protected override void OnPaint(PaintEventArgs pe)
		{
			DrawBevel(pe.Graphics);
			DrawCaption(pe.Graphics);
			base.OnPaint(pe);
		}
	}
}
