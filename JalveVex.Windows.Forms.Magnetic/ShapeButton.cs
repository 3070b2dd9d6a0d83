/*
 * Paints a shape button with no pressed inset. The face is filled in Normal style, or when
 * highlighted. The caption shares the same rectangle, and Flat style adds the selection mark.
 */
namespace JalveVex.Windows.Forms.Magnetic
{
	using System.Drawing;
	using System.Drawing.Drawing2D;
	using System.Windows.Forms;

	[ToolboxBitmap( typeof( ShapeButton ) )]
	public class ShapeButton : ShapeButtonBase
	{
		private void DrawFace( Graphics g )
		{
			Rectangle	r;

			r = DisplayRectangle;
			// One pixel less on each axis keeps the right and bottom outline inside the control.
			r.Width--;
			r.Height--;
			if ( FlatStyle == FlatStyle3D.Normal || Highlighted )
				DrawShape( g, r, true );
			DrawCaption( g, r );
			if ( FlatStyle == FlatStyle3D.Flat )
				DrawSelect( g );
		}

		protected override void OnPaint( PaintEventArgs pe )
		{
			DrawFace( pe.Graphics );

			base.OnPaint( pe );
		}
	}
}
