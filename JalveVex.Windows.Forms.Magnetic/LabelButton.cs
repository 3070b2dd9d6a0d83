/*
 * Draws a MagneticButtonBase as a left-aligned label rather than a framed button. An optional
 * image sits at the left edge, and the caption follows it in a colour chosen by the current state.
 * HighlightColor and PressedColor follow the base class pattern: a setter acts only on a new
 * value, repaints, then raises the matching Changed event. Painting relies on the base class's
 * Pressed and Highlighted flags, which its mouse and keyboard handlers update, and on its shared
 * 3D text painter and focus rectangle.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.ComponentModel;
using System.Drawing.Drawing2D;

namespace JalveVex.Windows.Forms.Magnetic
{
	/// <summary>
	/// Summary description for LabelButton.
	/// </summary>
	[ToolboxBitmap(typeof(LabelButton))]
	public class LabelButton : MagneticButtonBase
	{
		Color highlightColor=Color.Blue;
		
		[Description("Highlight button color"),
		Category("Appearance"), DefaultValue(typeof(Color), "Blue")]
		public Color HighlightColor
		{
			get
			{
				return highlightColor;
			}
			set
			{
				if(highlightColor!=value)
				{
					highlightColor=value;
					Invalidate();
					OnHighlightColorChanged(new EventArgs());
				}
			}
		}
		[Description("Occurs when the HighlightColor property changed"), Category("Property Changed")]
		public event EventHandler HighlightColorChanged;
		protected virtual void OnHighlightColorChanged(EventArgs e)
		{
			if(HighlightColorChanged!=null)
			{
				HighlightColorChanged(this,e);
			}
		}
		Color pressedColor=Color.Red;
		[Category("Appearance"),Description("Pressed button color"), 
		DefaultValue(typeof(Color), "Red")]
		public Color PressedColor
		{
			get
			{
				return pressedColor;
			}
			set
			{
				if(pressedColor!=value)
				{
					pressedColor=value;
					Invalidate();
					OnPressedColorChanged(new EventArgs());
				}
			}
		}
		[Description("Occurs when the PressedColor property changed"), Category("Property Changed")]
		public event EventHandler PressedColorChanged;
		protected virtual void OnPressedColorChanged(EventArgs e)
		{
			if(PressedColorChanged!=null)
			{
				PressedColorChanged(this,e);
			}
		}
		protected override void OnTextChanged(EventArgs e)
		{
			Invalidate();
			base.OnTextChanged (e);
		}

		protected override System.Drawing.Size DefaultSize
		{
			get
			{
				return new Size(128,24);
			}
		}
		protected override void OnPaint(PaintEventArgs pe)
		{
			base.OnPaint (pe);
			Draw(pe.Graphics,pe.ClipRectangle);
		}
		
		private void Draw(Graphics g, Rectangle r)
		{
			int offset=0;
			StringFormat sf=new StringFormat();
			sf.Alignment=StringAlignment.Near;
			sf.LineAlignment=StringAlignment.Center;
			sf.HotkeyPrefix=System.Drawing.Text.HotkeyPrefix.Show;
			
			SizeF strSize=g.MeasureString(Text,Font,DisplayRectangle.Size,sf);

				
			//Draw Image and Add offset
			if (Image!=null)
			{
				// An explicit Image takes priority over the ImageList. It is centred vertically at
				// x=0, and the caption moves right by the image width plus 2 pixels, e.g. 16 + 2 =
				// 18 for a 16-pixel image.
				int x=0;
				int y=Height/2-Image.Size.Height/2;
				g.DrawImage(Image,x,y);
				offset+=Image.Size.Width+2;
			}
			else
				if ((ImageList!=null) && (ImageIndex>=0) && (ImageIndex<ImageList.Images.Count))
			{
				// The ImageList is drawn only when ImageIndex lies within its range; any other
				// index draws no image and leaves the caption starting at x=0.
				int x=0;
				int y=Height/2-ImageList.ImageSize.Height/2;
				ImageList.Draw(g,x,y,ImageIndex);
				offset+=ImageList.ImageSize.Width+2;
			}			

			//add offset to captionRext and draw text
			Rectangle captionRect=new Rectangle(offset,0,Width-offset,Height);
			Brush brush;
			// Pressed also reads true while Checked is set, so a checked label keeps PressedColor;
			// highlight is tested second, and a disabled control never reports Highlighted.
			if(Pressed)
				brush=new SolidBrush(pressedColor);
			else
				if(Highlighted)
				brush=new SolidBrush(highlightColor);
			else
				brush=new SolidBrush(ForeColor);
			Painter.PaintText3D(g,Text,this.Text3D,Font,brush,captionRect,sf);
			brush.Dispose();
			sf.Dispose();

			//draw select
			DrawSelect(g);
		}
	}
}
