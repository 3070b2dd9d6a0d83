using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace JalveVex.Windows.Forms.Magnetic
{
	/// <summary>
	/// Panel with a gradient caption bar that holds its text and a collapse/expand marker.
	/// </summary>
	[ToolboxBitmap(typeof(MagneticPanel))]
	public class MagneticPanel : PanelBase
	{
		Color captionStartColor = Color.SteelBlue;
		Color captionEndColor = Color.AliceBlue;
		Color captionForeColor = Color.White;
		PanelMarkerStyle marker = PanelMarkerStyle.Arrow;

		[Category("Appearance"), DefaultValue(typeof(Color), "SteelBlue"), Description("Left colour of the caption gradient")]
		public Color CaptionStartColor
		{
			get
			{
				return captionStartColor;
			}
			set
			{
				if (captionStartColor != value)
				{
					captionStartColor = value;
					Invalidate();
					OnCaptionStartColorChanged(new EventArgs());
				}
			}
		}

		[Category("Property Changed"), Description("Occurs when the CaptionStartColor property changed")]
		public event EventHandler CaptionStartColorChanged;
		protected virtual void OnCaptionStartColorChanged(EventArgs e)
		{
			if (CaptionStartColorChanged != null)
				CaptionStartColorChanged(this, e);
		}

		[Category("Appearance"), DefaultValue(typeof(Color), "AliceBlue"), Description("Right colour of the caption gradient")]
		public Color CaptionEndColor
		{
			get
			{
				return captionEndColor;
			}
			set
			{
				if (captionEndColor != value)
				{
					captionEndColor = value;
					Invalidate();
					OnCaptionEndColorChanged(new EventArgs());
				}
			}
		}

		[Category("Property Changed"), Description("Occurs when the CaptionEndColor property changed")]
		public event EventHandler CaptionEndColorChanged;
		protected virtual void OnCaptionEndColorChanged(EventArgs e)
		{
			if (CaptionEndColorChanged != null)
				CaptionEndColorChanged(this, e);
		}

		[Category("Appearance"), DefaultValue(typeof(Color), "White"), Description("Colour of the caption text and marker")]
		public Color CaptionForeColor
		{
			get
			{
				return captionForeColor;
			}
			set
			{
				if (captionForeColor != value)
				{
					captionForeColor = value;
					Invalidate();
					OnCaptionForeColorChanged(new EventArgs());
				}
			}
		}

		[Category("Property Changed"), Description("Occurs when the CaptionForeColor property changed")]
		public event EventHandler CaptionForeColorChanged;
		protected virtual void OnCaptionForeColorChanged(EventArgs e)
		{
			if (CaptionForeColorChanged != null)
				CaptionForeColorChanged(this, e);
		}

		[Category("Appearance"), DefaultValue(PanelMarkerStyle.Arrow), Description("Collapse/expand marker in the caption")]
		public PanelMarkerStyle Marker
		{
			get
			{
				return marker;
			}
			set
			{
				if (marker != value)
				{
					marker = value;
					Invalidate();
					OnMarkerChanged(new EventArgs());
				}
			}
		}

		[Category("Property Changed"), Description("Occurs when the Marker property changed")]
		public event EventHandler MarkerChanged;
		protected virtual void OnMarkerChanged(EventArgs e)
		{
			if (MarkerChanged != null)
				MarkerChanged(this, e);
		}

		private void DrawCaption(Graphics g)
		{
			Rectangle bar = new Rectangle(0, 0, Width, GetCaptionHeight());
			if (bar.Width > 0)
			{
				using (Brush b = new LinearGradientBrush(bar, captionStartColor, captionEndColor, LinearGradientMode.Horizontal))
					g.FillRectangle(b, bar);
			}
			using (Brush b = new SolidBrush(captionForeColor))
				g.DrawString(Text, Font, b, 24, (bar.Height - Font.Height) / 2);
			if (AllowCollapse)
				DrawMarker(g);
		}

		/// <summary>
		/// Draws the marker in the 10x10 collapse box at x 8..18, y 5..15.
		/// </summary>
		private void DrawMarker(Graphics g)
		{
			Rectangle r = new Rectangle(8, 5, 10, 10);
			Pen p = new Pen(captionForeColor);
			switch (marker)
			{
			case PanelMarkerStyle.Arrow:
				// Points up while expanded, down while collapsed.
				PointF[] arrow = IsCollapsed
					? new PointF[] { new PointF(r.Left, r.Top + 2), new PointF(r.Right, r.Top + 2), new PointF(r.Left + 5, r.Bottom - 2) }
					: new PointF[] { new PointF(r.Left, r.Bottom - 2), new PointF(r.Right, r.Bottom - 2), new PointF(r.Left + 5, r.Top + 2) };
				g.FillPolygon(new SolidBrush(captionForeColor), arrow);
				break;
			case PanelMarkerStyle.PlusMinus:
				g.DrawRectangle(p, r);
				g.DrawLine(p, r.Left + 2, r.Top + 5, r.Right - 2, r.Top + 5);
				if (IsCollapsed) g.DrawLine(p, r.Left + 5, r.Top + 2, r.Left + 5, r.Bottom - 2);
				break;
			case PanelMarkerStyle.FourCorners:
				g.DrawLines(p, new Point[] { new Point(r.Left, r.Top + 3), new Point(r.Left, r.Top), new Point(r.Left + 3, r.Top) });
				g.DrawLines(p, new Point[] { new Point(r.Right - 3, r.Top), new Point(r.Right, r.Top), new Point(r.Right, r.Top + 3) });
				g.DrawLines(p, new Point[] { new Point(r.Right, r.Bottom - 3), new Point(r.Right, r.Bottom), new Point(r.Right - 3, r.Bottom) });
				g.DrawLines(p, new Point[] { new Point(r.Left + 3, r.Bottom), new Point(r.Left, r.Bottom), new Point(r.Left, r.Bottom - 3) });
				break;
			case PanelMarkerStyle.Center:
				g.FillRectangle(new SolidBrush(captionForeColor), r.Left + 3, r.Top + 3, 4, 4);
				break;
			case PanelMarkerStyle.Round:
				g.DrawEllipse(p, r);
				break;
			}
			p.Dispose();
		}

		protected override void OnPaint(PaintEventArgs pe)
		{
			DrawCaption(pe.Graphics);
			Rectangle r = ClientRectangle;
			// The bevel's far corner is Location plus Size, so shrink by one to stay inside.
			r.Width -= 1;
			r.Height -= 1;
			Painter.PaintBevel(pe.Graphics, BevelStyle, r);
			base.OnPaint(pe);
		}
	}
}
