/*
 * Paints a shape button whose face sinks when it is pressed. The outer shape is filled and
 * outlined in Normal style, and also in other styles while the button is pressed or highlighted.
 * While it is pressed, a second face is filled inside a rectangle inset by BorderWidth on every
 * side, and the caption moves 2 pixels right and down. Changing BorderWidth repaints the control
 * and raises BorderWidthChanged.
 */
namespace JalveVex.Windows.Forms.Magnetic
{
	using System;
	using System.Drawing;
	using System.ComponentModel;
	using System.Windows.Forms;
	using System.Drawing.Drawing2D;

	[ToolboxBitmap( typeof( Shape3DButton ) )]
	public class Shape3DButton : ShapeButtonBase
	{
		/// <summary>
		/// Starts at 5 to match the DefaultValue attribute, so the designer writes the property
		/// only when it differs.
		/// </summary>
		int		borderWidth = 5;

		[Category( "Appearance" ), Description( "Width of button's border in pressed state" ), DefaultValue( 5 )]
		public int BorderWidth
		{
			get
			{
				return borderWidth;
			}
			set
			{
				// Assigning the current value neither repaints nor raises the event.
				if ( borderWidth != value )
				{
					borderWidth = value;

					Invalidate();

					OnBorderWidthChanged( EventArgs.Empty );
				}
			}
		}

		[Description( "Occurs when the BorderWidth property changed" ), Category( "Property Changed" )]
		public event EventHandler BorderWidthChanged;
		protected virtual void OnBorderWidthChanged( EventArgs e )
		{
			if ( BorderWidthChanged != null )
				BorderWidthChanged( this, e );
		}

		protected override void OnPaint( PaintEventArgs pe )
		{
			Draw( pe.Graphics, pe.ClipRectangle );

			base.OnPaint (pe);
		}

		protected void Draw( Graphics g, Rectangle r )
		{
			Rectangle	outerRect, innerRect;
			GraphicsContainer	con;

			outerRect = DisplayRectangle;
			// Shrinking by one pixel keeps the outline's right and bottom edges inside the
			// control: a 100x40 control gives a 99x39 outer rectangle.
			outerRect.Width--;
			outerRect.Height--;
			innerRect = outerRect;
			// With the default width of 5, an outer rectangle of 0,0,99,39 becomes an inner
			// rectangle of 5,5,89,29.
			innerRect.X += borderWidth;
			innerRect.Y += borderWidth;
			innerRect.Width -= borderWidth * 2;
			innerRect.Height -= borderWidth * 2;

			// The container scopes the anti-alias setting, so the caption and selection drawing
			// after EndContainer use the caller's smoothing mode.
			con = g.BeginContainer();
			g.SmoothingMode = SmoothingMode.AntiAlias;
			if ( FlatStyle == FlatStyle3D.Normal || Pressed || Highlighted )
			{
				Painter.FillShapeButton( g, outerRect, FaceStyle, Shape, GetColor(), false );
				Painter.DrawShape( g, outerRect, Shape, GetBorderColor() );
			}

			if ( Pressed )
			{
				Painter.FillShapeButton( g, innerRect, FaceStyle, Shape, GetColor(), true );
				Painter.DrawShape( g, outerRect, Shape, GetBorderColor() );
			}

			g.EndContainer( con );

			if ( Pressed )
			{
				// When pressed, the caption is offset from the inset rectangle, for example from
				// 5,5 to 7,7.
				innerRect.X += 2;
				innerRect.Y += 2;
			}

			DrawCaption( g, innerRect );

			if ( FlatStyle == FlatStyle3D.Flat )
				DrawSelect( g );
		}
	}
}
